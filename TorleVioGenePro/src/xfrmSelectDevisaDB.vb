Public Class xfrmSelectDevisaDB

    Public Sub New(ByRef cmd As OleDb.OleDbCommand, ByVal DBID As Integer)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        cmd.CommandText = "SELECT ID, Name FROM Databanke ORDER BY Name"
        varGPMain.LoadDataset(dsDBs, cmd, 0, False, True, "")

        ' This is set after the dataset is loaded, so the lookup can match DBID against the ID
        ' column.
        xluDB.EditValue = DBID

    End Sub

    Private Sub xfrmSelectDevisaDB_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        varGPMain.LoadResStrings("", Me, Nothing)
    End Sub

End Class
