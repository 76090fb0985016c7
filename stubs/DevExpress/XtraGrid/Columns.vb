' Stands in for DevExpress.XtraGrid.Columns: a grid column (the field it shows, its caption,
' editor, format, appearance, options and summaries) and the view's sort settings.
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid.Columns

    Public Enum FixedStyle
        None
        Left
        Right
    End Enum

    Public Class OptionsColumn
        Public Property AllowEdit As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property AllowSize As Boolean = True
        Public Property FixedWidth As Boolean
    End Class

    Public Class OptionsColumnFilter
        Public Property AllowFilter As Boolean = True
        Public Property AllowAutoFilter As Boolean = True
    End Class

    Public Class GridColumn
        Private mCaption As String = ""
        Private mVisible As Boolean
        Friend View As GridView
        Public Property Name As String = ""
        Public Property FieldName As String = ""
        Public Property VisibleIndex As Integer = -1
        Public Property GroupIndex As Integer = -1
        Public Property Width As Integer = 75
        Public Property MinWidth As Integer = 20
        Public Property Tag As Object
        Public Property ToolTip As String = ""
        Public Property ColumnEdit As RepositoryItem
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property AppearanceCell As New AppearanceObject
        Public ReadOnly Property AppearanceHeader As New AppearanceObject
        Public ReadOnly Property OptionsColumn As New OptionsColumn
        Public ReadOnly Property OptionsFilter As New OptionsColumnFilter
        Public ReadOnly Property Summary As GridSummaryItemCollection

        Public Sub New()
            Summary = New GridSummaryItemCollection(Me)
        End Sub

        Public Property Caption As String
            Get
                Return mCaption
            End Get
            Set(ByVal value As String)
                mCaption = If(value, "")
                Changed()
            End Set
        End Property

        ''' <summary>
        ''' Visible is stored apart from VisibleIndex in this stub, so setting one leaves the other
        ''' unchanged; in DevExpress a column is visible exactly when its VisibleIndex is not
        ''' negative.
        ''' </summary>
        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(ByVal value As Boolean)
                mVisible = value
                Changed()
            End Set
        End Property

        ''' <summary>The column's footer summary (the first of Summary, made when there is none).</summary>
        Public ReadOnly Property SummaryItem As GridSummaryItem
            Get
                If Summary.Count = 0 Then Summary.Add(New GridColumnSummaryItem)
                Return Summary(0)
            End Get
        End Property

        Protected Sub Changed()
            If View IsNot Nothing Then View.LayoutChanged()
        End Sub
    End Class

    Public Class GridColumnCollection
        Inherits ItemList(Of GridColumn)

        Private ReadOnly mView As GridView

        Friend Sub New(ByVal view As GridView)
            mView = view
        End Sub

        ''' <summary>The column showing this field.</summary>
        Default Public Overloads ReadOnly Property Item(ByVal fieldName As String) As GridColumn
            Get
                Return Me.FirstOrDefault(Function(c) String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property

        Public Function ColumnByName(ByVal name As String) As GridColumn
            Return Me.FirstOrDefault(Function(c) c.Name = name)
        End Function

        ''' <summary>
        ''' Only insertion is handled here, so removing a column neither clears its View nor
        ''' refreshes the grid, unlike DevExpress, which updates the view.
        ''' </summary>
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As GridColumn)
            item.View = mView
            MyBase.InsertItem(index, item)
            mView.LayoutChanged()
        End Sub
    End Class

    Public Class GridColumnSortInfo
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property SortOrder As ColumnSortOrder

        Public Sub New(ByVal column As GridColumn, ByVal sortOrder As ColumnSortOrder)
            Me.Column = column
            Me.SortOrder = sortOrder
        End Sub
    End Class

End Namespace
