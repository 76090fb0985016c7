' Holds the dsChoices dataset given by the caller and, on Save, passes it with the two checkbox
' states to the main data object's PostChoices, while Exit closes the form without posting.
Option Strict On

Public Class xfrmPostChoices

#Region " Form & Class level declarations "
    ''' <summary>
    ''' Set only in the constructor and read by the Save handler.
    ''' </summary>
    Private ds As dsChoices
#End Region

#Region " Function & Sub New "

    Public Sub New(ByRef choices As dsChoices)

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        ds = choices

    End Sub
#End Region

    Private Sub xfrmExportChioces_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads resource strings into this form's controls when it opens.
        Call modGeneral.varGPMain.LoadResStrings("", Me, Nothing)
    End Sub


    Private Sub xbtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xbtnExit.Click
        Me.Close()
    End Sub

    Private Sub xbtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xbtnSave.Click

        ' The form stays open after posting, so the user must still press Exit.
        Call modGeneral.varGPMain.data.PostChoices(ds, Me.xchkDel.Checked, Me.xchkPregnant.Checked)

    End Sub
End Class
