' Stands in for DevExpress.XtraTab: a tab control and its pages on WinForms' TabControl.
Imports System.ComponentModel

Namespace DevExpress.XtraTab

    Public Class XtraTabPage
        Inherits TabPage
    End Class

    Public Class TabPageChangedEventArgs
        Inherits EventArgs

        Public ReadOnly Property PrevPage As XtraTabPage
        Public ReadOnly Property Page As XtraTabPage

        Public Sub New(ByVal prevPage As XtraTabPage, ByVal page As XtraTabPage)
            Me.PrevPage = prevPage
            Me.Page = page
        End Sub
    End Class

    Public Delegate Sub TabPageChangedEventHandler(ByVal sender As Object, ByVal e As TabPageChangedEventArgs)

    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Public Event SelectedPageChanged As TabPageChangedEventHandler
        Private mPrev As XtraTabPage

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(ByVal value As XtraTabPage)
                SelectedTab = value
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            Dim p = SelectedTabPage
            If p Is mPrev Then Return
            Dim prev = mPrev
            mPrev = p
            RaiseEvent SelectedPageChanged(Me, New TabPageChangedEventArgs(prev, p))
        End Sub

        ''' <summary>
        ''' BeginInit is empty in this stub, whereas DevExpress's XtraTabControl holds back its
        ''' layout and updates until the matching EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            mPrev = SelectedTabPage
        End Sub
    End Class

End Namespace
