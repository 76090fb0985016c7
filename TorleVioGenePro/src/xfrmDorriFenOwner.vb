Public Class xfrmDorriFenOwner

    ''' <summary>
    ''' cmd is open on the host database and stays the provider's: it is used again after this
    ''' form closes. UseEBVIndexes tells whether the databank has index values (ARC BLUP).
    ''' </summary>
    Public Sub New(ByRef cmd As OleDb.OleDbCommand, ByVal UseEBVIndexes As Boolean)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        varGPMain.LoadResStrings("", Me)

        cmd.CommandText = "SELECT ID, Name FROM Owners ORDER BY Name"
        varGPMain.LoadDataset(dsOwners, cmd, 0, False, True, "")
        varGPMain.SelectFirstxLU(xluOwner, dsOwners)
        ' The providers put the owner ID into their SQL, so it is never left empty; -1 matches
        ' no owner.
        If xluOwner.EditValue Is Nothing Then xluOwner.EditValue = -1

        xchkUseEBVIndexes.Enabled = UseEBVIndexes
        xchkUseEBVIndexes.Checked = UseEBVIndexes And varGPMain.data.UseEBVIndexes
    End Sub

End Class
