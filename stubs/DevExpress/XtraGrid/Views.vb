' Stands in for DevExpress.XtraGrid.Views (Base, Grid, BandedGrid): the views that say which
' columns a GridControl shows and how, map row handles to rows and compute the summaries.
Imports System.ComponentModel
Imports DevExpress.Data
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns

Namespace DevExpress.XtraGrid.Views.Base

    Public Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Private mGrid As GridControl
        Protected UpdateLock As Integer
        Public Property Name As String = ""
        Public Property ViewCaption As String = ""
        Public Property Tag As Object

        Public Property GridControl As GridControl
            Get
                Return mGrid
            End Get
            Set(ByVal value As GridControl)
                mGrid = value
                LayoutChanged()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            UpdateLock += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            EndUpdate()
        End Sub

        Public Sub BeginUpdate()
            UpdateLock += 1
        End Sub

        Public Sub EndUpdate()
            UpdateLock = Math.Max(0, UpdateLock - 1)
            LayoutChanged()
        End Sub

        Public Sub BeginDataUpdate()
            BeginUpdate()
        End Sub

        Public Overridable Sub EndDataUpdate()
            EndUpdate()
        End Sub

        Friend Overridable Sub LayoutChanged()
            If UpdateLock = 0 AndAlso mGrid IsNot Nothing AndAlso mGrid.MainView Is Me Then mGrid.LayoutChanged()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Class GridOptionsView
        Public Property ShowFooter As Boolean
        Public Property ShowGroupPanel As Boolean = True
    End Class

    Public Class GridOptionsCustomization
        Public Property AllowColumnMoving As Boolean = True
        Public Property AllowGroup As Boolean = True
        Public Property ShowBandsInCustomizationForm As Boolean = True
    End Class

    Public Class GridOptionsNavigation
        Public Property AutoFocusNewRow As Boolean
    End Class

    Public Class GridOptionsSelection
        Public Property EnableAppearanceFocusedRow As Boolean = True
    End Class

    ''' <summary>Shows Columns over the GridControl's rows. Row handle = position in the shown (sorted)
    ''' order; with grouped columns (GroupIndex) group k has handle -(k + 1).</summary>
    Public Class GridView
        Inherits DevExpress.XtraGrid.Views.Base.BaseView

        Private Const Invalid As Integer = Global.DevExpress.XtraGrid.GridControl.InvalidRowHandle
        Private mSummaryDirty As Boolean = True
        Private mComputing As Boolean
        Private mSort As String
        Private mFilter As String = ""
        Private mGroups As List(Of List(Of Integer))
        Private mGroupOf As List(Of Integer)
        Public ReadOnly Property Columns As GridColumnCollection
        Public ReadOnly Property SortInfo As New ItemList(Of GridColumnSortInfo)
        Public ReadOnly Property GroupSummary As New GridSummaryItemCollection(Nothing)
        Public ReadOnly Property FormatConditions As New StyleFormatConditionCollection
        Public ReadOnly Property OptionsView As New GridOptionsView
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization
        Public ReadOnly Property OptionsNavigation As New GridOptionsNavigation
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection
        Public Event CustomSummaryCalculate As CustomSummaryEventHandler
        Public Event ColumnFilterChanged As EventHandler
        ''' <summary>
        ''' This is a plain EventHandler raised with EventArgs.Empty, unlike DevExpress, whose
        ''' FocusedRowChanged hands handlers FocusedRowChangedEventArgs carrying the previous and
        ''' the new row handle.
        ''' </summary>
        Public Event FocusedRowChanged As EventHandler
        Private mFocused As Integer = Invalid

        Public Sub New()
            Columns = New GridColumnCollection(Me)
        End Sub

        Private ReadOnly Property List As BindingSource
            Get
                Return If(GridControl Is Nothing, Nothing, GridControl.List)
            End Get
        End Property

        Private ReadOnly Property Grid As DataGridView
            Get
                Return GridControl.Grid
            End Get
        End Property

#Region "Rows"

        Public ReadOnly Property RowCount As Integer
            Get
                Return If(List Is Nothing, 0, List.Count)
            End Get
        End Property

        Public Function GetDataRow(ByVal rowHandle As Integer) As DataRow
            If rowHandle < 0 OrElse rowHandle >= RowCount Then Return Nothing
            Dim rv = TryCast(List(rowHandle), DataRowView)
            Return If(rv Is Nothing, Nothing, rv.Row)
        End Function

        Private Function CellValue(ByVal rowHandle As Integer, ByVal fieldName As String) As Object
            Dim r = GetDataRow(rowHandle)
            If r Is Nothing OrElse Not r.Table.Columns.Contains(fieldName) Then Return Nothing
            Dim v = r(fieldName)
            Return If(IsDBNull(v), Nothing, v)
        End Function

        Public Property FocusedRowHandle As Integer
            Get
                If GridControl Is Nothing OrElse Grid.CurrentCell Is Nothing Then Return Invalid
                Return Grid.CurrentCell.RowIndex
            End Get
            Set(ByVal value As Integer)
                If GridControl Is Nothing OrElse value < 0 OrElse value >= Grid.Rows.Count Then Return
                Dim c = If(Grid.CurrentCell Is Nothing, Grid.FirstDisplayedCell, Grid.CurrentCell)
                If c IsNot Nothing Then Grid.CurrentCell = Grid.Rows(value).Cells(c.ColumnIndex)
            End Set
        End Property

        Public ReadOnly Property FocusedColumn As GridColumn
            Get
                If GridControl Is Nothing OrElse Grid.CurrentCell Is Nothing Then Return Nothing
                Return TryCast(Grid.CurrentCell.OwningColumn.Tag, GridColumn)
            End Get
        End Property

        Friend Sub OnFocusedRowChanged()
            If FocusedRowHandle = mFocused Then Return
            mFocused = FocusedRowHandle
            RaiseEvent FocusedRowChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Writes the edited cell and row to the data source.</summary>
        Public Sub UpdateCurrentRow()
            If GridControl Is Nothing Then Return
            Grid.EndEdit()
            List.EndEdit()
        End Sub

        Public Overrides Sub EndDataUpdate()
            mSummaryDirty = True
            mGroups = Nothing
            MyBase.EndDataUpdate()
            If GridControl IsNot Nothing Then
                Grid.Invalidate()
                GridControl.Footer.Invalidate()
            End If
        End Sub

        Friend Overrides Sub LayoutChanged()
            ApplySort()
            MyBase.LayoutChanged()
        End Sub

        Friend Sub OnDataSourceChanged()
            mSort = Nothing
            mSummaryDirty = True
            mGroups = Nothing
            ApplySort()
        End Sub

        Private Sub ApplySort()
            If List Is Nothing OrElse List.DataSource Is Nothing Then Return
            Dim parts As New List(Of String)
            For Each c In GroupedColumns()
                parts.Add(c.FieldName & " ASC")
            Next
            For Each s In SortInfo
                If s.SortOrder <> ColumnSortOrder.None Then parts.Add(s.Column.FieldName & If(s.SortOrder = ColumnSortOrder.Descending, " DESC", " ASC"))
            Next
            Dim sort = String.Join(", ", parts)
            If sort = mSort Then Return
            mSort = sort
            Try
                If sort <> "" Then List.Sort = sort
            Catch ex As Exception
            End Try
        End Sub

        Friend Sub OnListChanged(ByVal e As ListChangedEventArgs)
            mSummaryDirty = True
            mGroups = Nothing
            If UpdateLock = 0 Then GridControl.Footer.Invalidate()
            If e.ListChangedType = ListChangedType.Reset Then
                Dim dv = TryCast(List.List, DataView)
                Dim f = If(dv Is Nothing, If(List.Filter, ""), dv.RowFilter)
                If f <> mFilter Then
                    mFilter = f
                    RaiseEvent ColumnFilterChanged(Me, EventArgs.Empty)
                End If
            End If
        End Sub

#End Region

#Region "Groups and summaries"

        Private Function GroupedColumns() As List(Of GridColumn)
            Return Columns.Where(Function(c) c.GroupIndex >= 0).OrderBy(Function(c) c.GroupIndex).ToList
        End Function

        ''' <summary>
        ''' Builds only one flat level of groups, each keyed on all grouped columns at once, whereas
        ''' DevExpress nests a separate level of group rows for each grouped column.
        ''' </summary>
        Private Sub EnsureGroups()
            If mGroups IsNot Nothing Then Return
            mGroups = New List(Of List(Of Integer))
            mGroupOf = New List(Of Integer)
            Dim cols = GroupedColumns()
            If cols.Count = 0 Then Return
            Dim last As String = Nothing
            For h = 0 To RowCount - 1
                Dim key = String.Join(ChrW(1), cols.Select(Function(c) Convert.ToString(CellValue(h, c.FieldName))))
                If mGroups.Count = 0 OrElse key <> last Then mGroups.Add(New List(Of Integer))
                last = key
                mGroups(mGroups.Count - 1).Add(h)
                mGroupOf.Add(mGroups.Count - 1)
            Next
        End Sub

        Public Function IsGroupRow(ByVal rowHandle As Integer) As Boolean
            EnsureGroups()
            Return rowHandle < 0 AndAlso rowHandle <> Invalid AndAlso -rowHandle - 1 < mGroups.Count
        End Function

        Public Function GetParentRowHandle(ByVal rowHandle As Integer) As Integer
            EnsureGroups()
            If rowHandle < 0 OrElse rowHandle >= mGroupOf.Count Then Return Invalid
            Return -mGroupOf(rowHandle) - 1
        End Function

        ''' <summary>GroupSummary item -> its value over the rows of this group.</summary>
        Public Function GetGroupSummaryValues(ByVal rowHandle As Integer) As Hashtable
            Dim result As New Hashtable
            If Not IsGroupRow(rowHandle) Then Return result
            For Each s In GroupSummary
                result(s) = Compute(s, mGroups(-rowHandle - 1))
            Next
            Return result
        End Function

        ''' <summary>
        ''' This stub does nothing here, unlike DevExpress, where ExpandAllGroups expands every
        ''' group row of the view.
        ''' </summary>
        Public Sub ExpandAllGroups()
        End Sub

        ''' <summary>
        ''' This stub does nothing here, unlike DevExpress, where CollapseAllGroups collapses every
        ''' group row of the view.
        ''' </summary>
        Public Sub CollapseAllGroups()
        End Sub

        Public Sub UpdateSummary()
            mSummaryDirty = True
            If GridControl IsNot Nothing Then GridControl.Footer.Invalidate()
        End Sub

        Friend Sub EnsureSummaries()
            If Not mSummaryDirty OrElse mComputing Then Return
            mComputing = True
            mSummaryDirty = False
            Try
                Dim all = Enumerable.Range(0, RowCount).ToList
                For Each c In Columns
                    For Each s In c.Summary
                        s.Value = Compute(s, all)
                    Next
                Next
            Finally
                mComputing = False
            End Try
        End Sub

        Private Function Compute(ByVal s As GridSummaryItem, ByVal rows As List(Of Integer)) As Object
            Select Case s.SummaryType
                Case SummaryItemType.Count
                    Return rows.Count
                Case SummaryItemType.Custom
                    Dim e As New CustomSummaryEventArgs(s) With {.SummaryProcess = CustomSummaryProcess.Start, .RowHandle = Invalid}
                    RaiseEvent CustomSummaryCalculate(Me, e)
                    e.SummaryProcess = CustomSummaryProcess.Calculate
                    For Each h In rows
                        e.RowHandle = h
                        e.FieldValue = CellValue(h, s.FieldName)
                        RaiseEvent CustomSummaryCalculate(Me, e)
                    Next
                    e.SummaryProcess = CustomSummaryProcess.Finalize
                    e.RowHandle = Invalid
                    e.FieldValue = Nothing
                    RaiseEvent CustomSummaryCalculate(Me, e)
                    Return e.TotalValue
                Case SummaryItemType.Sum, SummaryItemType.Average, SummaryItemType.Min, SummaryItemType.Max
                    Dim vals = rows.Select(Function(h) CellValue(h, s.FieldName)).Where(Function(v) v IsNot Nothing AndAlso IsNumeric(v)).Select(Function(v) CDbl(v)).ToList
                    If s.SummaryType = SummaryItemType.Sum Then Return vals.Sum
                    If vals.Count = 0 Then Return Nothing
                    If s.SummaryType = SummaryItemType.Average Then Return vals.Average
                    Return If(s.SummaryType = SummaryItemType.Min, vals.Min, vals.Max)
            End Select
            Return Nothing
        End Function

#End Region

#Region "Layout and drawing"

        Friend Spans As New List(Of Tuple(Of DevExpress.XtraGrid.Views.BandedGrid.GridBand, Integer, Integer))

        ''' <summary>The shown columns in order (and, for banded views, the bands over them in Spans).</summary>
        Friend Overridable Function VisibleColumns() As List(Of GridColumn)
            Spans.Clear()
            Return Columns.Where(Function(c) c.Visible OrElse c.VisibleIndex >= 0).OrderBy(Function(c) If(c.VisibleIndex >= 0, c.VisibleIndex, Integer.MaxValue)).ToList
        End Function

        Friend Sub ApplyLayout()
            If GridControl Is Nothing Then Return
            ApplySort()
            mSummaryDirty = True
            Dim g = Grid
            g.CurrentCell = Nothing
            g.Columns.Clear()
            For Each c In VisibleColumns()
                g.Columns.Add(MakeColumn(c))
                Dim band = TryCast(c, DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn)?.OwnerBand
                If band IsNot Nothing AndAlso band.Fixed = FixedStyle.Left Then g.Columns(g.Columns.Count - 1).Frozen = True
            Next
            g.AllowUserToOrderColumns = OptionsCustomization.AllowColumnMoving AndAlso Spans.Count = 0
            If Spans.Count > 0 Then
                g.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
                g.ColumnHeadersHeight = 2 * (g.Font.Height + 9)
            Else
                g.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
            End If
            GridControl.Footer.Visible = OptionsView.ShowFooter
            g.Invalidate()
            GridControl.Footer.Invalidate()
        End Sub

        Private Function MakeColumn(ByVal c As GridColumn) As DataGridViewColumn
            Dim dc As DataGridViewColumn
            Dim lu = TryCast(c.ColumnEdit, RepositoryItemLookUpEdit)
            Dim ro = c.OptionsColumn.ReadOnly OrElse Not c.OptionsColumn.AllowEdit OrElse (c.ColumnEdit IsNot Nothing AndAlso c.ColumnEdit.ReadOnly)
            If TypeOf c.ColumnEdit Is RepositoryItemCheckEdit Then
                dc = New DataGridViewCheckBoxColumn
            ElseIf lu IsNot Nothing AndAlso lu.DataSource IsNot Nothing Then
                Dim cb As New DataGridViewComboBoxColumn
                cb.DataSource = lu.DataSource
                cb.ValueMember = lu.ValueMember
                cb.DisplayMember = lu.DisplayMember
                cb.DisplayStyle = If(ro, DataGridViewComboBoxDisplayStyle.Nothing, DataGridViewComboBoxDisplayStyle.DropDownButton)
                dc = cb
            Else
                dc = New DataGridViewTextBoxColumn
            End If
            dc.DataPropertyName = c.FieldName
            dc.Name = c.Name
            dc.HeaderText = If(c.Caption = "", c.FieldName, c.Caption)
            dc.ToolTipText = c.ToolTip
            dc.Tag = c
            dc.MinimumWidth = Math.Max(2, c.MinWidth)
            dc.Width = Math.Max(dc.MinimumWidth, c.Width)
            dc.ReadOnly = ro
            dc.Resizable = If(c.OptionsColumn.AllowSize, DataGridViewTriState.True, DataGridViewTriState.False)
            dc.SortMode = DataGridViewColumnSortMode.Automatic
            Dim a = c.AppearanceCell
            If a.Options.UseFont Then dc.DefaultCellStyle.Font = a.Font
            If a.Options.UseBackColor Then dc.DefaultCellStyle.BackColor = a.BackColor
            If a.Options.UseForeColor Then dc.DefaultCellStyle.ForeColor = a.ForeColor
            If a.Options.UseTextOptions Then dc.DefaultCellStyle.Alignment = Align(a.TextOptions)
            If c.AppearanceHeader.Options.UseTextOptions Then dc.HeaderCell.Style.Alignment = Align(c.AppearanceHeader.TextOptions)
            Return dc
        End Function

        Private Shared Function Align(ByVal t As DevExpress.Utils.TextOptions) As DataGridViewContentAlignment
            Return CType(t.ToContentAlignment(ContentAlignment.MiddleLeft), DataGridViewContentAlignment)
        End Function

        Friend Sub FormatCell(ByVal e As DataGridViewCellFormattingEventArgs)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim dc = Grid.Columns(e.ColumnIndex)
            Dim c = TryCast(dc.Tag, GridColumn)
            If c Is Nothing Then Return
            Dim v = e.Value
            If Not TypeOf dc Is DataGridViewCheckBoxColumn AndAlso v IsNot Nothing AndAlso Not IsDBNull(v) Then
                If c.DisplayFormat.FormatString <> "" Then
                    e.Value = c.DisplayFormat.GetDisplayText(v)
                    e.FormattingApplied = True
                ElseIf c.ColumnEdit IsNot Nothing Then
                    e.Value = c.ColumnEdit.GetDisplayText(v)
                    e.FormattingApplied = True
                End If
            End If
            For Each fc In FormatConditions
                If (fc.Column Is Nothing OrElse fc.Column Is c) AndAlso fc.Matches(v) Then
                    Dim a = fc.Appearance
                    If a.Options.UseBackColor Then e.CellStyle.BackColor = a.BackColor
                    If a.Options.UseForeColor Then e.CellStyle.ForeColor = a.ForeColor
                    If a.Options.UseTextOptions Then e.CellStyle.Alignment = Align(a.TextOptions)
                End If
            Next
            If Not OptionsSelection.EnableAppearanceFocusedRow Then
                e.CellStyle.SelectionBackColor = e.CellStyle.BackColor
                e.CellStyle.SelectionForeColor = e.CellStyle.ForeColor
            End If
        End Sub

        ''' <summary>With bands the header is two rows high: the column caption goes in the lower half.</summary>
        Friend Sub PaintHeaderCell(ByVal e As DataGridViewCellPaintingEventArgs)
            If e.RowIndex <> -1 OrElse e.ColumnIndex < 0 OrElse Spans.Count = 0 Then Return
            Dim r = e.CellBounds
            Dim lower As New Rectangle(r.X + 2, r.Y + r.Height \ 2, r.Width - 4, r.Height - r.Height \ 2)
            e.PaintBackground(r, False)
            Dim flags = TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis
            Dim al = e.CellStyle.Alignment.ToString
            If al.EndsWith("Center") Then flags = flags Or TextFormatFlags.HorizontalCenter
            If al.EndsWith("Right") Then flags = flags Or TextFormatFlags.Right
            TextRenderer.DrawText(e.Graphics, CStr(e.FormattedValue), e.CellStyle.Font, lower, e.CellStyle.ForeColor, flags)
            e.Handled = True
        End Sub

        Friend Sub PaintBands(ByVal gr As Graphics)
            If Spans.Count = 0 OrElse Not Grid.ColumnHeadersVisible Then Return
            For Each sp In Spans
                Dim rect = Rectangle.Empty
                For i = sp.Item2 To sp.Item3
                    If i >= Grid.Columns.Count Then Exit For
                    Dim cr = Grid.GetColumnDisplayRectangle(i, False)
                    If cr.Width > 0 Then rect = If(rect.IsEmpty, cr, Rectangle.Union(rect, cr))
                Next
                If rect.IsEmpty Then Continue For
                Dim br As New Rectangle(rect.X, rect.Y, rect.Width - 1, Grid.ColumnHeadersHeight \ 2 - 1)
                Dim a = sp.Item1.AppearanceHeader
                Using b As New SolidBrush(If(a.Options.UseBackColor, a.BackColor, SystemColors.Control))
                    gr.FillRectangle(b, br)
                End Using
                gr.DrawRectangle(SystemPens.ControlDark, br)
                TextRenderer.DrawText(gr, sp.Item1.Caption, If(a.Options.UseFont, a.Font, Grid.ColumnHeadersDefaultCellStyle.Font), br,
                                      If(a.Options.UseForeColor, a.ForeColor, SystemColors.ControlText),
                                      TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
            Next
        End Sub

        Friend Sub PaintFooter(ByVal gr As Graphics)
            Dim f = GridControl.Footer
            For Each dc As DataGridViewColumn In Grid.Columns
                Dim c = TryCast(dc.Tag, GridColumn)
                If c Is Nothing OrElse c.Summary.Count = 0 OrElse c.Summary(0).SummaryType = SummaryItemType.None Then Continue For
                Dim r = Grid.GetColumnDisplayRectangle(dc.Index, False)
                If r.Width = 0 Then Continue For
                Dim text As String
                Try
                    text = c.Summary(0).GetDisplayText()
                Catch ex As Exception
                    text = ""
                End Try
                Dim cell As New Rectangle(r.X, 1, r.Width - 1, f.Height - 3)
                gr.DrawRectangle(SystemPens.ControlDark, cell)
                TextRenderer.DrawText(gr, text, f.Font, cell, SystemColors.ControlText, TextFormatFlags.Right Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
            Next
        End Sub

        ''' <summary>A ticked check box is committed at once, after the editor's EditValueChanging.</summary>
        Friend Sub OnCheckEdited()
            Dim cell = Grid.CurrentCell
            If cell Is Nothing OrElse cell.ReadOnly OrElse Not TypeOf cell.OwningColumn Is DataGridViewCheckBoxColumn Then Return
            Dim nv = cell.EditedFormattedValue
            If CBool(If(IsDBNull(cell.Value), False, cell.Value)) = CBool(nv) Then Return
            Dim c = TryCast(cell.OwningColumn.Tag, GridColumn)
            If c IsNot Nothing AndAlso c.ColumnEdit IsNot Nothing AndAlso Not c.ColumnEdit.RaiseEditValueChanging(New ChangingEventArgs(cell.Value, nv)) Then
                Grid.CancelEdit()
                Return
            End If
            Grid.EndEdit()
            List.EndEdit()
        End Sub

        Friend Sub OnWidthChanged(ByVal dc As DataGridViewColumn)
            Dim c = TryCast(dc.Tag, GridColumn)
            If c IsNot Nothing Then c.Width = dc.Width
            Grid.Invalidate()
            GridControl.Footer.Invalidate()
        End Sub

        ''' <summary>Widens each column to its caption and the text of its first 500 rows.</summary>
        Public Sub BestFitColumns()
            If GridControl Is Nothing Then Return
            GridControl.EnsureLayout()
            For Each dc As DataGridViewColumn In Grid.Columns
                Dim c = TryCast(dc.Tag, GridColumn)
                If c Is Nothing OrElse c.OptionsColumn.FixedWidth Then Continue For
                Dim w = TextRenderer.MeasureText(dc.HeaderText, Grid.ColumnHeadersDefaultCellStyle.Font).Width + 16
                For r = 0 To Math.Min(Grid.Rows.Count, 500) - 1
                    w = Math.Max(w, TextRenderer.MeasureText(Convert.ToString(Grid.Rows(r).Cells(dc.Index).FormattedValue), If(dc.DefaultCellStyle.Font, Grid.Font)).Width + 8)
                Next
                dc.Width = Math.Max(dc.MinimumWidth, w)
            Next
        End Sub

#End Region

    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.BandedGrid

    Public Class BandedGridColumn
        Inherits GridColumn

        Public Property OwnerBand As GridBand
    End Class

    ''' <summary>A caption over a group of columns.</summary>
    Public Class GridBand
        Private mCaption As String = ""
        Private mVisible As Boolean = True
        Friend View As BandedGridView
        Public Property Name As String = ""
        Public Property VisibleIndex As Integer = -1
        Public Property Width As Integer
        Public Property Fixed As FixedStyle
        Public Property Tag As Object
        Public ReadOnly Property AppearanceHeader As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property Columns As GridBandColumnCollection

        Public Sub New()
            Columns = New GridBandColumnCollection(Me)
        End Sub

        Public Property Caption As String
            Get
                Return mCaption
            End Get
            Set(ByVal value As String)
                mCaption = If(value, "")
                If View IsNot Nothing Then View.LayoutChanged()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(ByVal value As Boolean)
                mVisible = value
                If View IsNot Nothing Then View.LayoutChanged()
            End Set
        End Property
    End Class

    Public Class GridBandColumnCollection
        Inherits ItemList(Of BandedGridColumn)

        Private ReadOnly mBand As GridBand

        Friend Sub New(ByVal band As GridBand)
            mBand = band
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As BandedGridColumn)
            item.OwnerBand = mBand
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class GridBandCollection
        Inherits ItemList(Of GridBand)

        Private ReadOnly mView As BandedGridView

        Friend Sub New(ByVal view As BandedGridView)
            mView = view
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As GridBand
            Get
                Return Me.FirstOrDefault(Function(b) b.Name = name)
            End Get
        End Property

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As GridBand)
            item.View = mView
            MyBase.InsertItem(index, item)
            mView.LayoutChanged()
        End Sub
    End Class

    Public Class BandedGridView
        Inherits DevExpress.XtraGrid.Views.Grid.GridView

        Public ReadOnly Property Bands As GridBandCollection

        Public Sub New()
            Bands = New GridBandCollection(Me)
        End Sub

        ''' <summary>Visible bands in order, and in each its visible columns in band order.</summary>
        Friend Overrides Function VisibleColumns() As List(Of GridColumn)
            Spans.Clear()
            Dim result As New List(Of GridColumn)
            For Each b In Bands
                If Not b.Visible Then Continue For
                Dim first = result.Count
                result.AddRange(b.Columns.Where(Function(c) c.Visible))
                If result.Count > first Then Spans.Add(Tuple.Create(b, first, result.Count - 1))
            Next
            Return result
        End Function
    End Class

    ''' <summary>
    ''' This stub adds nothing to BandedGridView, unlike DevExpress, where this view can place the
    ''' columns of a band on several rows.
    ''' </summary>
    Public Class AdvBandedGridView
        Inherits BandedGridView
    End Class

End Namespace
