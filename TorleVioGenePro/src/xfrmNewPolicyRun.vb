''' <summary>
''' Collects settings for a new policy run, with the constructor handing dsPolicyRuns to varGPMain
''' before Load passes it to xluPolicyRun.
''' </summary>
Public Class xfrmNewPolicyRun

    Public Sub New()

        InitializeComponent()

        Call varGPMain.LoadQuickPolicyRuns(Me.dsPolicyRuns)

    End Sub

    Private Sub xfrmNewPolicyRun_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Call varGPMain.SelectFirstxLU(Me.xluPolicyRun, Me.dsPolicyRuns, "ID", 0, -999, Nothing)

        Call varGPMain.LoadResStrings("", Me, Nothing)

    End Sub

    Private Sub xchkDuplicate_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles xchkDuplicate.CheckedChanged

        ' The policy-run lookup is editable only while duplicate is checked.
        Me.xluPolicyRun.Enabled = (Me.xchkDuplicate.Checked = True)

    End Sub


    Private Sub xtxtName_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles xtxtName.EditValueChanged

        ' A blank or spaces-only name keeps OK disabled.
        Me.xbtnOK.Enabled = Trim(Me.xtxtName.Text) <> ""

    End Sub
End Class
