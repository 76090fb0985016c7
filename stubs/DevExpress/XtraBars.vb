' Stands in for DevExpress.XtraBars: bars and their items shown as WinForms menus
' (MenuStrip / ContextMenuStrip); a click raises ItemClick.
Imports System.ComponentModel

Namespace DevExpress.XtraBars

    Public Enum BarItemVisibility
        Always
        Never
        OnlyInCustomizing
        OnlyInRuntime
    End Enum

    Public Enum BarDockStyle
        None
        Left
        Top
        Right
        Bottom
        Standalone
    End Enum

    Public Class ItemClickEventArgs
        Inherits EventArgs

        Public ReadOnly Property Item As BarItem

        Public Sub New(ByVal item As BarItem)
            Me.Item = item
        End Sub
    End Class

    Public Delegate Sub ItemClickEventHandler(ByVal sender As Object, ByVal e As ItemClickEventArgs)

    ''' <summary>An item; each place it is shown gets its own menu item, kept in step.</summary>
    Public MustInherit Class BarItem
        Inherits Component

        Private mCaption As String = ""
        Private mHint As String = ""
        Private mEnabled As Boolean = True
        Private mVisibility As BarItemVisibility
        Private mGlyph As Image
        Protected ReadOnly Shown As New List(Of ToolStripItem)
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Event ItemClick As ItemClickEventHandler

        Public Property Caption As String
            Get
                Return mCaption
            End Get
            Set(ByVal value As String)
                mCaption = value : Update()
            End Set
        End Property

        Public Property Hint As String
            Get
                Return mHint
            End Get
            Set(ByVal value As String)
                mHint = value : Update()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return mEnabled
            End Get
            Set(ByVal value As Boolean)
                mEnabled = value : Update()
            End Set
        End Property

        Public Property Visibility As BarItemVisibility
            Get
                Return mVisibility
            End Get
            Set(ByVal value As BarItemVisibility)
                mVisibility = value : Update()
            End Set
        End Property

        Public Property Glyph As Image
            Get
                Return mGlyph
            End Get
            Set(ByVal value As Image)
                mGlyph = value : Update()
            End Set
        End Property

        Friend Overridable Function MakeItem() As ToolStripItem
            Dim t As New ToolStripMenuItem
            AddHandler t.Click, Sub() PerformClick()
            Shown.Add(t)
            Update()
            Return t
        End Function

        Protected Overridable Sub Update()
            For Each t In Shown
                t.Text = mCaption
                t.ToolTipText = mHint
                t.Enabled = mEnabled
                t.Image = mGlyph
                t.Available = mVisibility = BarItemVisibility.Always OrElse mVisibility = BarItemVisibility.OnlyInRuntime
            Next
        End Sub

        Public Overridable Sub PerformClick()
            If mEnabled Then RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem

        Public Sub New()
        End Sub

        Public Sub New(ByVal manager As BarManager, ByVal caption As String)
            Me.Caption = caption
            If manager IsNot Nothing Then manager.Items.Add(Me)
        End Sub
    End Class

    Public Class BarCheckItem
        Inherits BarItem

        Private mChecked As Boolean
        Public Event CheckedChanged As ItemClickEventHandler

        Public Property Checked As Boolean
            Get
                Return mChecked
            End Get
            Set(ByVal value As Boolean)
                If value = mChecked Then Return
                mChecked = value
                Update()
                RaiseEvent CheckedChanged(Me, New ItemClickEventArgs(Me))
            End Set
        End Property

        Protected Overrides Sub Update()
            MyBase.Update()
            For Each t In Shown.OfType(Of ToolStripMenuItem)()
                t.Checked = mChecked
            Next
        End Sub

        Public Overrides Sub PerformClick()
            If Not Enabled Then Return
            Checked = Not Checked
            MyBase.PerformClick()
        End Sub
    End Class

    ''' <summary>Item placed in a bar, sub item or popup menu; BeginGroup puts a separator before it.</summary>
    Public Class LinkPersistInfo
        Public ReadOnly Property Item As BarItem
        Public Property BeginGroup As Boolean

        Public Sub New(ByVal item As BarItem)
            Me.Item = item
        End Sub

        Public Sub New(ByVal item As BarItem, ByVal beginGroup As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub
    End Class

    Public Class LinksInfo
        Inherits System.Collections.ObjectModel.Collection(Of LinkPersistInfo)

        Public Sub AddRange(ByVal links As LinkPersistInfo())
            For Each l In links
                Add(l)
            Next
        End Sub

        Friend Sub FillMenu(ByVal items As ToolStripItemCollection)
            For Each l In Me
                If l.BeginGroup AndAlso items.Count > 0 Then items.Add(New ToolStripSeparator)
                items.Add(l.Item.MakeItem())
            Next
        End Sub
    End Class

    Public Class BarSubItem
        Inherits BarItem

        Public ReadOnly Property LinksPersistInfo As New LinksInfo

        Public Sub AddItem(ByVal item As BarItem)
            LinksPersistInfo.Add(New LinkPersistInfo(item))
        End Sub

        Public Sub AddItems(ByVal items As BarItem())
            For Each i In items
                AddItem(i)
            Next
        End Sub

        Friend Overrides Function MakeItem() As ToolStripItem
            Dim t = DirectCast(MyBase.MakeItem(), ToolStripMenuItem)
            LinksPersistInfo.FillMenu(t.DropDownItems)
            Return t
        End Function

        Public Overrides Sub PerformClick()
        End Sub
    End Class

    ''' <summary>A bar, shown as a menu strip at its DockStyle side of the form.</summary>
    Public Class Bar
        Public Property BarName As String = ""
        Public Property Text As String = ""
        Public Property DockStyle As BarDockStyle = BarDockStyle.Top
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        ''' <summary>
        ''' Visible and Text are copied to the strip only in Build, so later changes leave the shown
        ''' strip as it was, whereas the library shows or hides a bar as soon as Visible changes.
        ''' </summary>
        Public Property Visible As Boolean = True
        Public ReadOnly Property LinksPersistInfo As New LinksInfo
        Friend Strip As MenuStrip

        Public Sub AddItem(ByVal item As BarItem)
            LinksPersistInfo.Add(New LinkPersistInfo(item))
        End Sub

        Public Sub AddItems(ByVal items As BarItem())
            For Each i In items
                AddItem(i)
            Next
        End Sub

        Friend Function Build() As MenuStrip
            Strip = New MenuStrip With {.Text = Text, .Visible = Visible}
            LinksPersistInfo.FillMenu(Strip.Items)
            Return Strip
        End Function
    End Class

    Public Class BarDockControl
        Inherits Panel

        Public Property Manager As BarManager

        Public Sub New()
            CausesValidation = False
        End Sub
    End Class

    ''' <summary>Puts its bars on Form at EndInit (or the first time Form shows).</summary>
    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize

        Public ReadOnly Property Bars As New BarCollection
        Public ReadOnly Property Items As New BarItemCollection
        Public ReadOnly Property DockControls As New List(Of BarDockControl)
        Public Property MainMenu As Bar
        Private mForm As Control
        Private mBuilt As Boolean

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property Form As Control
            Get
                Return mForm
            End Get
            Set(ByVal value As Control)
                mForm = value
                If value IsNot Nothing Then AddHandler value.HandleCreated, Sub() Build()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Build()
        End Sub

        Private Sub Build()
            If mBuilt OrElse mForm Is Nothing Then Return
            mBuilt = True
            For Each b In Bars
                Dim s = b.Build()
                ' None and Standalone fall to the top edge here, and DockCol and DockRow are never
                ' read, so bars stack in the order of Bars; in the library None leaves the bar
                ' floating.
                Dim d = If(b.DockStyle = BarDockStyle.Bottom, DockStyle.Bottom, If(b.DockStyle = BarDockStyle.Left, DockStyle.Left, If(b.DockStyle = BarDockStyle.Right, DockStyle.Right, DockStyle.Top)))
                Dim host = DockControls.FirstOrDefault(Function(c) c.Dock = d)
                s.Dock = d
                If host IsNot Nothing Then
                    host.Controls.Add(s)
                    If d = DockStyle.Top OrElse d = DockStyle.Bottom Then host.Height = host.Controls.Cast(Of Control).Sum(Function(c) c.Height) Else host.Width = s.Width
                Else
                    mForm.Controls.Add(s)
                End If
                If b Is MainMenu AndAlso TypeOf mForm Is Form Then DirectCast(mForm, Form).MainMenuStrip = s
            Next
        End Sub
    End Class

    Public Class BarCollection
        Inherits System.Collections.ObjectModel.Collection(Of Bar)

        Public Sub AddRange(ByVal bars As Bar())
            For Each b In bars
                Add(b)
            Next
        End Sub
    End Class

    Public Class BarItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of BarItem)

        Public Sub AddRange(ByVal items As BarItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    ''' <summary>A context menu of bar items.</summary>
    Public Class PopupMenu
        Inherits Component

        Public Property Manager As BarManager
        Public ReadOnly Property LinksPersistInfo As New LinksInfo

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub AddItem(ByVal item As BarItem)
            LinksPersistInfo.Add(New LinkPersistInfo(item))
        End Sub

        Public Sub AddItems(ByVal items As BarItem())
            For Each i In items
                AddItem(i)
            Next
        End Sub

        ''' <summary>Shows the menu at a screen point.</summary>
        Public Sub ShowPopup(ByVal screenPoint As Point)
            Dim m As New ContextMenuStrip
            LinksPersistInfo.FillMenu(m.Items)
            AddHandler m.Closed, Sub() m.BeginInvoke(New MethodInvoker(AddressOf m.Dispose))
            m.Show(screenPoint)
        End Sub
    End Class

End Namespace
