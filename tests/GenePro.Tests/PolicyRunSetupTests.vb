Imports DevExpress.XtraGrid
Imports TorleVio.GenePro
Imports Xunit

' The mating-run wizard opened on a run of the herd: every page shows, and the bull and cow
' pages list the run's animals.
Public Class PolicyRunSetupTests

    Friend Shared Function Exec(con As Common.DbConnection, sql As String, ParamArray values() As Object) As Object
        Dim cmd = con.CreateCommand()
        cmd.CommandText = sql
        For Each v In values
            Dim prm = cmd.CreateParameter()
            prm.Value = v
            cmd.Parameters.Add(prm)
        Next
        Return cmd.ExecuteScalar()
    End Function

    Private Shared Function Rows(frm As Form, grid As String) As List(Of Integer)
        Dim view = DirectCast(DirectCast(frm.Controls.Find(grid, True)(0), GridControl).MainView, Views.Grid.GridView)
        Return Enumerable.Range(0, view.RowCount).Select(Function(h) CInt(view.GetDataRow(h)("Animal"))).ToList()
    End Function

    <Fact>
    Public Sub OpensARunWithItsBullsAndCowsOnEveryPage()
        Dim herd As New TestHerd
        herd.Sync()
        Dim runID As Integer
        Dim bull, cow1, cow2 As Integer
        Using con As Common.DbConnection = herd.GPMain.GetNewCon()
            Dim animal = Function(code As String) CInt(Exec(con, "SELECT ID FROM Animals WHERE IDnr = ?", code))
            bull = animal("B001") : cow1 = animal("C001") : cow2 = animal("C002")
            Exec(con, "INSERT INTO BreedPolicies (Name, SourceType, UseEBVIndexes) VALUES (?, ?, ?)", "Easy calving", CInt(herd.GPMain.SourceType), False)
            Dim policyID = CInt(Exec(con, "SELECT Max(ID) FROM BreedPolicies"))
            Exec(con, "INSERT INTO PolicyRuns (PolicyID, Name, HerdID) VALUES (?, ?, ?)", policyID, "Spring run", herd.GPMain.ActiveDB)
            runID = CInt(Exec(con, "SELECT Max(ID) FROM PolicyRuns"))
            Exec(con, "INSERT INTO PolicyRunBulls (PolicyRunID, Animal, MaxMatings, UseOnCow, UseOnHeifer) VALUES (?, ?, ?, ?, ?)", runID, bull, 10, True, True)
            For Each c In {cow1, cow2}
                Exec(con, "INSERT INTO PolicyRunCows (PolicyRunID, Animal, BullUsed) VALUES (?, ?, ?)", runID, c, -1)
            Next
        End Using

        Using frm As New xfrmPolicyRunSetup(runID)
            frm.Show()
            Dim tabs = DirectCast(frm.Controls.Find("xtabMain", True)(0), DevExpress.XtraTab.XtraTabControl)
            For Each page As DevExpress.XtraTab.XtraTabPage In tabs.TabPages
                tabs.SelectedTabPage = page
                Application.DoEvents()
                Assert.True(page.Visible, page.Name)
            Next
            Assert.Equal("Spring run", frm.Controls.Find("xtxtName", True)(0).Text)
            Assert.Equal({bull}, Rows(frm, "xGCBulls"))
            Assert.Equal({cow1, cow2}, Rows(frm, "xGCCows").OrderBy(Function(a) a))
        End Using
    End Sub

End Class
