Imports System.Threading
Imports DevExpress.XtraGrid
Imports TorleVio.GenePro
Imports Xunit

' The main window as Activator.Show opens it on a new herd: it syncs the herd from the host
' database, lists the animals with their breeding values and averages, and charts the traits
' by year of birth.
Public Class MainWindowTests

    Private Shared Function Grid(frm As Form, name As String) As Views.Grid.GridView
        Return DirectCast(DirectCast(frm.Controls.Find(name, True)(0), GridControl).MainView, Views.Grid.GridView)
    End Function

    Private Shared Sub WaitFor(done As Func(Of Boolean))
        Dim until = Now.AddSeconds(30)
        While Not done() AndAlso Now < until
            Application.DoEvents()
            Thread.Sleep(20)
        End While
    End Sub

    <Fact>
    Public Sub ShowListsTheHerdWithBreedingValuesAveragesAndTraitsByYear()
        Dim herd As New TestHerd
        Using TestHerd.AnswerDialogs()
            Call New Activator().Show(False)
            Dim frm = Application.OpenForms.OfType(Of xfrmMain).Single()
            Try
                Dim animals = Grid(frm, "GridControl1")
                WaitFor(Function() animals.RowCount = 4)
                Assert.Equal(4, animals.RowCount)
                Dim c002 = Enumerable.Range(0, 4).Select(Function(h) animals.GetDataRow(h)).Single(Function(r) r("FarmCode").ToString() = "C002")
                Assert.Equal(2.0F, c002("t1"))
                ' The average counts only animals with an accuracy: (1 + 2 + 3) / 3.
                Assert.Equal(2.0F, Grid(frm, "xGCAvgs").GetDataRow(0)("t1"))

                Dim tabs = DirectCast(frm.Controls.Find("xtabMain", True)(0), DevExpress.XtraTab.XtraTabControl)
                tabs.SelectedTabPage = DirectCast(frm.Controls.Find("xtabTraitsByYear", True)(0), DevExpress.XtraTab.XtraTabPage)
                Dim byYear = Grid(frm, "xGCTraitByYear")
                WaitFor(Function() byYear.RowCount > 0)
                Dim y2019 = Enumerable.Range(0, byYear.RowCount).Select(Function(h) byYear.GetDataRow(h)).First(Function(r) CInt(r("Series")) = 0 AndAlso CInt(r("X")) = 2019)
                Assert.Equal(2, CInt(y2019("NumAnimals")))
                Assert.Equal(1.5, CDbl(y2019("YMid")), 5)
                Assert.Equal(Math.Sqrt(0.5), CDbl(y2019("StdDev")), 5)
            Finally
                frm.Close()
                frm.Dispose()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub TraitOptionsSavedForTheHerdHideATrait()
        Dim herd As New TestHerd
        Using frm As New xfrmEBVFilterOptions
            frm.Show()
            DirectCast(frm.Controls.Find("xclTraits", True)(0), CheckedListBox).SetItemChecked(1, False)
            DirectCast(frm.Controls.Find("xbtnSave", True)(0), Button).PerformClick()
            Assert.True(frm.DidSave)
        End Using
        Dim ds As New dsLists
        herd.GPMain.LoadQuickTraitList(ds)
        Assert.Equal(19, ds.Lists.Count)
        Assert.DoesNotContain(2, ds.Lists.Select(Function(r) CInt(r("ID"))))
        Assert.Equal(1L, CLng(herd.Scalar("SELECT Count(*) FROM SavedStuff")))
    End Sub

End Class
