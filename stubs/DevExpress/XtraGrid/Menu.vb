' Stands in for DevExpress.XtraGrid.Menu.GridViewMenu: a popup menu over a grid view whose
' items a subclass makes in CreateItems; Show puts it up as a WinForms ContextMenuStrip.
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid.Menu

    Public Class GridViewMenu
        Private mStrip As ContextMenuStrip
        Public ReadOnly Property View As GridView
        Public ReadOnly Property Items As New DXMenuItemCollection

        Public Sub New(ByVal view As GridView)
            Me.View = view
        End Sub

        Protected Overridable Sub CreateItems()
        End Sub

        Protected Function CreateMenuItem(ByVal caption As String, ByVal image As Image, ByVal tag As Object, ByVal beginGroup As Boolean) As DXMenuItem
            Return New DXMenuItem(caption) With {.Image = image, .Tag = tag, .BeginGroup = beginGroup}
        End Function

        ''' <summary>Called when an item of the shown menu is clicked.</summary>
        Protected Overridable Sub OnMenuItemClick(ByVal sender As Object, ByVal e As EventArgs)
            RaiseClickEvent(sender, e)
        End Sub

        ''' <summary>Raises the item's own Click; False when sender is not an enabled item of this menu.</summary>
        Protected Function RaiseClickEvent(ByVal sender As Object, ByVal e As EventArgs) As Boolean
            Dim item = TryCast(sender, DXMenuItem)
            If item Is Nothing OrElse Not item.Enabled OrElse Not Items.Contains(item) Then Return False
            item.OnClick(If(e, EventArgs.Empty))
            Return True
        End Function

        ''' <summary>Makes the items and shows the menu at pt (in the grid's coordinates).</summary>
        Public Sub Show(ByVal pt As Point)
            CreateItems()
            If mStrip IsNot Nothing Then mStrip.Dispose()
            mStrip = New ContextMenuStrip
            For Each it In Items
                If Not it.Visible Then Continue For
                If it.BeginGroup AndAlso mStrip.Items.Count > 0 Then mStrip.Items.Add(New ToolStripSeparator)
                Dim mi As New ToolStripMenuItem(it.Caption, it.Image) With {.Enabled = it.Enabled}
                Dim dx = it
                AddHandler mi.Click, Sub(s, e) OnMenuItemClick(dx, e)
                mStrip.Items.Add(mi)
            Next
            Dim owner As Control = If(View Is Nothing, Nothing, View.GridControl)
            If owner Is Nothing Then mStrip.Show(pt) Else mStrip.Show(owner, pt)
        End Sub
    End Class

End Namespace
