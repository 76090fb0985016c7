' Stands in for DevExpress.XtraGrid: the GridControl (a WinForms DataGridView showing its main
' view's columns over the bound rows, with a summary footer), summary items and format conditions.
Imports System.ComponentModel
Imports DevExpress.Data
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid

    Public Enum FormatConditionEnum
        None
        Equal
        NotEqual
        Between
        NotBetween
        Less
        Greater
        GreaterOrEqual
        LessOrEqual
    End Enum

    Public Class GridControl
        Inherits UserControl
        Implements ISupportInitialize

        Public Const InvalidRowHandle As Integer = Integer.MinValue
        ''' <summary>
        ''' A WinForms DataGridView shows and edits the rows here, so its behaviour decides what the
        ''' user sees, not DevExpress's own drawing and editing.
        ''' </summary>
        Friend ReadOnly Grid As New DataGridView
        Friend ReadOnly Footer As New Panel
        ''' <summary>The rows shown: a BindingSource given as DataSource itself (a BindingSource over
        ''' it would reset its rows at each change of the current row), else OwnList over the source.</summary>
        Private ReadOnly OwnList As New BindingSource
        Friend List As BindingSource = OwnList
        Private mSource As Object
        Private mView As BaseView
        Private mDataMember As String = ""
        Private mInit As Integer
        Private mPending As Boolean
        Public ReadOnly Property RepositoryItems As New ItemList(Of RepositoryItem)
        Public ReadOnly Property ViewCollection As New ItemList(Of BaseView)

        Public Sub New()
            Grid.AutoGenerateColumns = False
            Grid.AllowUserToAddRows = False
            Grid.AllowUserToDeleteRows = False
            Grid.AllowUserToResizeRows = False
            Grid.RowHeadersWidth = 24
            Grid.BackgroundColor = SystemColors.Window
            Grid.Dock = DockStyle.Fill
            Grid.DataSource = List
            Footer.Dock = DockStyle.Bottom
            Footer.Height = 20
            Footer.Visible = False
            Controls.Add(Grid)
            Controls.Add(Footer)
            AddHandler Grid.CellFormatting, Sub(s, e) If View IsNot Nothing Then View.FormatCell(e)
            AddHandler Grid.CellPainting, Sub(s, e) If View IsNot Nothing Then View.PaintHeaderCell(e)
            AddHandler Grid.Paint, Sub(s, e) If View IsNot Nothing Then View.PaintBands(e.Graphics)
            AddHandler Footer.Paint, Sub(s, e) If View IsNot Nothing Then View.PaintFooter(e.Graphics)
            AddHandler Grid.CurrentCellDirtyStateChanged, Sub(s, e) If View IsNot Nothing Then View.OnCheckEdited()
            AddHandler Grid.CellContentClick, Sub(s, e) If View IsNot Nothing Then View.OnCheckEdited()
            AddHandler Grid.ColumnWidthChanged, Sub(s, e) If View IsNot Nothing Then View.OnWidthChanged(e.Column)
            AddHandler Grid.Scroll, Sub(s, e)
                                        Grid.Invalidate()
                                        Footer.Invalidate()
                                    End Sub
            AddHandler Grid.DataError, Sub(s, e) e.ThrowException = False
            AddHandler Grid.MouseUp, Sub(s, e) OnMouseUp(New MouseEventArgs(e.Button, e.Clicks, e.X + Grid.Left, e.Y + Grid.Top, e.Delta))
            AddHandler Grid.MouseDown, Sub(s, e) OnMouseDown(New MouseEventArgs(e.Button, e.Clicks, e.X + Grid.Left, e.Y + Grid.Top, e.Delta))
            AddHandler List.ListChanged, AddressOf OnListChanged
            AddHandler Grid.CurrentCellChanged, Sub(s, e) If View IsNot Nothing Then View.OnFocusedRowChanged()
            ' A click on a row's indicator focuses the row.
            AddHandler Grid.MouseDown, Sub(s, e)
                                           Dim hit = Grid.HitTest(e.X, e.Y)
                                           If hit.Type = DataGridViewHitTestType.RowHeader AndAlso View IsNot Nothing Then View.FocusedRowHandle = hit.RowIndex
                                       End Sub
        End Sub

        Private Sub OnListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            If View IsNot Nothing Then View.OnListChanged(e)
        End Sub

        Private ReadOnly Property View As GridView
            Get
                Return TryCast(mView, GridView)
            End Get
        End Property

        Public Property DataSource As Object
            Get
                Return mSource
            End Get
            Set(ByVal value As Object)
                mSource = value
                RemoveHandler List.ListChanged, AddressOf OnListChanged
                List = If(mDataMember = "", TryCast(value, BindingSource), Nothing)
                If List Is Nothing Then
                    List = OwnList
                    List.DataMember = ""
                    List.DataSource = value
                    If mDataMember <> "" Then List.DataMember = mDataMember
                End If
                AddHandler List.ListChanged, AddressOf OnListChanged
                Grid.DataSource = List
                If View IsNot Nothing Then View.OnDataSourceChanged()
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return mDataMember
            End Get
            Set(ByVal value As String)
                mDataMember = If(value, "")
                If mSource IsNot Nothing Then DataSource = mSource
            End Set
        End Property

        Public Property MainView As BaseView
            Get
                Return mView
            End Get
            Set(ByVal value As BaseView)
                mView = value
                If value IsNot Nothing Then
                    value.GridControl = Me
                    If Not ViewCollection.Contains(value) Then ViewCollection.Add(value)
                    If View IsNot Nothing Then View.OnDataSourceChanged()
                End If
                LayoutChanged()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            mInit += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            mInit -= 1
            LayoutChanged()
        End Sub

        ''' <summary>Rebuilds the grid's columns from the main view once the current work is done.</summary>
        Friend Sub LayoutChanged()
            If mInit > 0 OrElse Not IsHandleCreated Then Return
            If mPending Then Return
            mPending = True
            BeginInvoke(New MethodInvoker(AddressOf ApplyLayout))
        End Sub

        Friend Sub ApplyLayout()
            mPending = False
            If View IsNot Nothing Then View.ApplyLayout()
        End Sub

        Friend Sub EnsureLayout()
            If mPending OrElse Grid.Columns.Count = 0 Then ApplyLayout()
        End Sub

        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            If mInit <= 0 Then ApplyLayout()
        End Sub
    End Class

    Public Class ItemList(Of T)
        Inherits System.Collections.ObjectModel.Collection(Of T)

        Public Sub AddRange(ByVal items As T())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    ''' <summary>A total over the view's rows (a column footer) or over each group's rows.</summary>
    Public Class GridSummaryItem
        Private mFieldName As String = ""
        Friend Column As DevExpress.XtraGrid.Columns.GridColumn
        Friend Value As Object
        Public Property SummaryType As SummaryItemType = SummaryItemType.None
        Public Property DisplayFormat As String = ""
        Public Property Tag As Object

        Public Sub New()
        End Sub

        Public Sub New(ByVal summaryType As SummaryItemType)
            Me.SummaryType = summaryType
        End Sub

        Public Sub New(ByVal summaryType As SummaryItemType, ByVal fieldName As String, ByVal displayFormat As String)
            Me.SummaryType = summaryType
            Me.FieldName = fieldName
            Me.DisplayFormat = If(displayFormat, "")
        End Sub

        Public Property FieldName As String
            Get
                If mFieldName = "" AndAlso Column IsNot Nothing Then Return Column.FieldName
                Return mFieldName
            End Get
            Set(ByVal value As String)
                mFieldName = If(value, "")
            End Set
        End Property

        Public ReadOnly Property SummaryValue As Object
            Get
                If Column IsNot Nothing AndAlso Column.View IsNot Nothing Then Column.View.EnsureSummaries()
                Return Value
            End Get
        End Property

        Friend Function GetDisplayText() As String
            Dim v = SummaryValue
            If v Is Nothing Then Return ""
            Try
                Return String.Format(If(DisplayFormat = "", "{0}", DisplayFormat), v)
            Catch ex As FormatException
                Return v.ToString
            End Try
        End Function
    End Class

    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem

        Public Sub New()
        End Sub

        Public Sub New(ByVal summaryType As SummaryItemType)
            MyBase.New(summaryType)
        End Sub

        Public Sub New(ByVal summaryType As SummaryItemType, ByVal fieldName As String, ByVal displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
        End Sub
    End Class

    Public Class GridGroupSummaryItem
        Inherits GridSummaryItem

        Public Sub New()
        End Sub

        ''' <summary>
        ''' The showInColumn argument is ignored in this stub, so the group total is never placed
        ''' under that column; DevExpress keeps it as ShowInGroupColumnFooter.
        ''' </summary>
        Public Sub New(ByVal summaryType As SummaryItemType, ByVal fieldName As String, ByVal showInColumn As DevExpress.XtraGrid.Columns.GridColumn, ByVal displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
        End Sub
    End Class

    Public Class GridSummaryItemCollection
        Inherits ItemList(Of GridSummaryItem)

        Private ReadOnly mColumn As DevExpress.XtraGrid.Columns.GridColumn

        Friend Sub New(ByVal column As DevExpress.XtraGrid.Columns.GridColumn)
            mColumn = column
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As GridSummaryItem)
            item.Column = mColumn
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    ''' <summary>Colours the cells of Column (all columns when Nothing) whose value meets Condition.</summary>
    Public Class StyleFormatCondition
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        Public Property Condition As FormatConditionEnum
        Public Property Value1 As Object
        Public Property Value2 As Object
        Public Property Column As DevExpress.XtraGrid.Columns.GridColumn

        Friend Function Matches(ByVal v As Object) As Boolean
            Dim c1 = Compare(v, Value1)
            If c1 Is Nothing Then Return False
            Select Case Condition
                Case FormatConditionEnum.Equal : Return c1 = 0
                Case FormatConditionEnum.NotEqual : Return c1 <> 0
                Case FormatConditionEnum.Greater : Return c1 > 0
                Case FormatConditionEnum.GreaterOrEqual : Return c1 >= 0
                Case FormatConditionEnum.Less : Return c1 < 0
                Case FormatConditionEnum.LessOrEqual : Return c1 <= 0
                Case FormatConditionEnum.Between, FormatConditionEnum.NotBetween
                    Dim c2 = Compare(v, Value2)
                    If c2 Is Nothing Then Return False
                    Return (c1 >= 0 AndAlso c2 <= 0) = (Condition = FormatConditionEnum.Between)
            End Select
            Return False
        End Function

        Private Shared Function Compare(ByVal a As Object, ByVal b As Object) As Integer?
            If a Is Nothing OrElse IsDBNull(a) OrElse b Is Nothing OrElse IsDBNull(b) Then Return Nothing
            If TypeOf a Is Boolean Then a = If(CBool(a), 1, 0)
            If IsNumeric(a) AndAlso IsNumeric(b) Then Return CDbl(a).CompareTo(CDbl(b))
            Return String.Compare(a.ToString, b.ToString, StringComparison.CurrentCulture)
        End Function
    End Class

    Public Class StyleFormatConditionCollection
        Inherits ItemList(Of StyleFormatCondition)
    End Class

End Namespace
