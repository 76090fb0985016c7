''' <summary>
''' Info form that passes itself to varGPMain.LoadResStrings when loaded, and closes when its exit
''' button is clicked.
''' </summary>
Public Class xfrmMyostatinInfo
    Private Sub xfrmMyostatinInfo_Load(ByVal sender As System.Object, _
                                       ByVal e As System.EventArgs) Handles MyBase.Load
        ' LOAD MULTILANGUAGE RESOURCES STRINGS
        varGPMain.LoadResStrings("", Me, Nothing)

    End Sub

    Private Sub xbtnExit_Click(ByVal sender As System.Object, _
                               ByVal e As System.EventArgs) Handles xbtnExit.Click
        ' Ends the form with no cleanup or confirmation step first.
        Me.Close()

    End Sub

End Class
