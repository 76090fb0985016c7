' Stands in for DevExpress.Data (sort order, summary types, custom summary arguments) and
' DevExpress.Utils.Menu (the items of the grid's popup menu).

Namespace DevExpress.Data

    Public Enum ColumnSortOrder
        None
        Ascending
        Descending
    End Enum

    Public Enum SummaryItemType
        Sum
        Min
        Max
        Count
        Average
        [Custom]
        None
    End Enum

    Public Enum CustomSummaryProcess
        Start
        Calculate
        Finalize
    End Enum

    ''' <summary>One step of a custom summary: Start, then Calculate for each row, then Finalize.</summary>
    Public Class CustomSummaryEventArgs
        Inherits EventArgs

        Public Property SummaryProcess As CustomSummaryProcess
        Public Property RowHandle As Integer
        Public Property FieldValue As Object
        Public Property TotalValue As Object
        ''' <summary>
        ''' Unlike DevExpress, these arguments carry no IsTotalSummary, IsGroupSummary or
        ''' GroupRowHandle, so a handler using this stub cannot tell a group total from a footer
        ''' total.
        ''' </summary>
        Public ReadOnly Property Item As DevExpress.XtraGrid.GridSummaryItem

        Public Sub New(ByVal item As DevExpress.XtraGrid.GridSummaryItem)
            Me.Item = item
        End Sub
    End Class

    Public Delegate Sub CustomSummaryEventHandler(ByVal sender As Object, ByVal e As CustomSummaryEventArgs)

End Namespace

Namespace DevExpress.Utils.Menu

    Public Class DXMenuItem
        Public Property Caption As String
        Public Property Image As Image
        Public Property Tag As Object
        Public Property BeginGroup As Boolean
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Public Event Click As EventHandler

        Public Sub New(ByVal caption As String)
            Me.Caption = caption
        End Sub

        Friend Sub OnClick(ByVal e As EventArgs)
            RaiseEvent Click(Me, e)
        End Sub
    End Class

    Public Class DXMenuItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of DXMenuItem)
    End Class

End Namespace
