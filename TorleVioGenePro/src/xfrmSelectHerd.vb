''' <summary>
''' Lists herds with ID above 0, sorted by name, in a lookup, and on save makes the chosen herd's ID
''' the value of varGPMain.ActiveDB. The query runs in the constructor after InitializeComponent, so
''' dsHerds already exists when it is filled.
''' </summary>
Public Class xfrmSelectHerd

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        Dim cmdH As New OleDb.OleDbCommand("SELECT ID, Name FROM Herds WHERE ID>0 ORDER BY Name ASC", varGPMain.GetNewCon)
        varGPMain.LoadDataset(dsHerds, cmdH, 0, True, True, "")

        'Add any initialization after the InitializeComponent() call

    End Sub
    Private Sub xfrmSelectHerd_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        varGPMain.LoadResStrings("", Me, Nothing)
    End Sub
    Private Sub xbtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xbtnExit.Click
        Me.Close()
    End Sub
    Private Sub xbtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xbtnSave.Click
        ' An empty or DBNull selection leaves ActiveDB unchanged, and saving does not close the
        ' form.
        If xluHerd.EditValue IsNot Nothing AndAlso Not IsDBNull(xluHerd.EditValue) Then
            varGPMain.ActiveDB = CInt(xluHerd.EditValue)
        End If
    End Sub
End Class
