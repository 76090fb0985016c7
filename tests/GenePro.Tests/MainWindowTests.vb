Imports System.Threading
Imports DevExpress.XtraGrid
Imports TorleVio.GenePro
Imports Xunit

' The main window as Activator.Show opens it on a new herd: it syncs the herd from the host
' database, lists the animals with their breeding values and averages, and charts the traits
' by year of birth.
Public Class MainWindowTests

    ''' <summary>
    ''' The control is found by name at any depth. Its MainView is cast to GridView, so a grid with
    ''' another kind of view fails with a cast error.
    ''' </summary>
    Friend Shared Function Grid(frm As Form, name As String) As Views.Grid.GridView
        Return DirectCast(DirectCast(frm.Controls.Find(name, True)(0), GridControl).MainView, Views.Grid.GridView)
    End Function

    ''' <summary>
    ''' DoEvents pumps the message loop on this thread, so the form's loading and timers make
    ''' progress while the test polls every 20 ms. On timeout it returns quietly, so callers assert
    ''' the condition themselves afterwards.
    ''' </summary>
    Friend Shared Sub WaitFor(done As Func(Of Boolean))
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
                ' Single fails unless C002 is listed exactly once.
                Dim c002 = Enumerable.Range(0, 4).Select(Function(h) animals.GetDataRow(h)).Single(Function(r) r("FarmCode").ToString() = "C002")
                Assert.Equal(2.0F, c002("t1"))
                ' The average counts only animals with an accuracy: (1 + 2 + 3) / 3.
                Assert.Equal(2.0F, Grid(frm, "xGCAvgs").GetDataRow(0)("t1"))

                Dim tabs = DirectCast(frm.Controls.Find("xtabMain", True)(0), DevExpress.XtraTab.XtraTabControl)
                tabs.SelectedTabPage = DirectCast(frm.Controls.Find("xtabTraitsByYear", True)(0), DevExpress.XtraTab.XtraTabPage)
                Dim byYear = Grid(frm, "xGCTraitByYear")
                WaitFor(Function() byYear.RowCount > 0)
                ' The 2019 point of series 0 holds two animals. As an example, values 1 and 2 give
                ' a mean of 1.5 and, with the n−1 divisor, a standard deviation of √((0.5² + 0.5²)
                ' / 1) = √0.5.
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
            ' The second trait in the list (index 1) is unchecked. Saving must report DidSave.
            DirectCast(frm.Controls.Find("xclTraits", True)(0), CheckedListBox).SetItemChecked(1, False)
            DirectCast(frm.Controls.Find("xbtnSave", True)(0), Button).PerformClick()
            Assert.True(frm.DidSave)
        End Using
        Dim ds As New dsLists
        herd.GPMain.LoadQuickTraitList(ds)
        ' The list reloaded from the database leaves out trait ID 2, the one unchecked. SavedStuff
        ' holds one row for the saved options.
        Assert.Equal(19, ds.Lists.Count)
        Assert.DoesNotContain(2, ds.Lists.Select(Function(r) CInt(r("ID"))))
        Assert.Equal(1L, CLng(herd.Scalar("SELECT Count(*) FROM SavedStuff")))
    End Sub

    ''' <summary>
    ''' Opens the main window as Activator.Show does on the test herd with two more generations
    ''' (generations.sql), once its six animals are listed; beforeShow runs on the host data first.
    ''' </summary>
    Private Shared Function OpenOnGenerations(herd As TestHerd, Optional beforeShow As Action = Nothing) As xfrmMain
        ' generations.sql runs on the host database before Activator.Show. The startup sync then
        ' brings in all six animals, and the wait below depends on that.
        TestHerd.Sqlite(herd.HostDB, IO.Path.Combine(TestHerd.GeneProDir, "generations.sql"))
        If beforeShow IsNot Nothing Then beforeShow()
        Call New Activator().Show(False)
        Dim frm = Application.OpenForms.OfType(Of xfrmMain).Single()
        WaitFor(Function() Grid(frm, "GridControl1").RowCount = 6)
        Return frm
    End Function

    ''' <summary>
    ''' The codes are sorted, so asserts do not depend on the grid's row order.
    ''' </summary>
    Friend Shared Function Listed(frm As Form) As String()
        Dim animals = Grid(frm, "GridControl1")
        Return Enumerable.Range(0, animals.RowCount).Select(Function(h) animals.GetDataRow(h)("FarmCode").ToString()).OrderBy(Function(s) s).ToArray()
    End Function

    ''' <summary>
    ''' Setting Checked raises the CheckEdit's change event, which applies the filter just as a
    ''' user's tick would.
    ''' </summary>
    Private Shared Sub Tick(frm As Form, name As String)
        DirectCast(frm.Controls.Find(name, True)(0), DevExpress.XtraEditors.CheckEdit).Checked = True
    End Sub

    Friend Shared Sub Click(frm As Form, item As String)
        BarItem(frm, item).PerformClick()
    End Sub

    ''' <summary>
    ''' The bar items are looked up as properties because VB exposes WithEvents fields as
    ''' properties. NonPublic is included for designer items declared Friend.
    ''' </summary>
    Friend Shared Function BarItem(frm As Form, item As String) As DevExpress.XtraBars.BarItem
        Return DirectCast(frm.GetType().GetProperty(item, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).GetValue(frm), DevExpress.XtraBars.BarItem)
    End Function

    <Fact>
    Public Sub MalesOnlyListsOnlyTheMales()
        Dim herd As New TestHerd
        Using TestHerd.AnswerDialogs()
            Using frm = OpenOnGenerations(herd)
                Tick(frm, "xchkMales")
                Assert.Equal({"B001", "B002"}, Listed(frm))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub PolicyRunFilterListsOnlyTheRunsAnimals()
        Dim herd As New TestHerd
        ' This runs before Show. Sync comes first so that Animals holds the host animals with
        ' their GP IDs. Then a policy, a run for the active herd, bull B002 and cows C001 and C003
        ' are added.
        Dim makeRun = Sub()
                          herd.Sync()
                          herd.Scalar("INSERT INTO BreedPolicies (Name, SourceType) VALUES ('Ease', 1)")
                          herd.Scalar("INSERT INTO PolicyRuns (PolicyID, Name, HerdID) SELECT Max(ID), 'Spring run', " & herd.GPMain.ActiveDB & " FROM BreedPolicies")
                          ' The cross join with PolicyRuns adds one row for each run in the table.
                          herd.Scalar("INSERT INTO PolicyRunBulls (PolicyRunID, Animal) SELECT R.ID, A.ID FROM PolicyRuns R, Animals A WHERE A.IDnr='B002'")
                          herd.Scalar("INSERT INTO PolicyRunCows (PolicyRunID, Animal) SELECT R.ID, A.ID FROM PolicyRuns R, Animals A WHERE A.IDnr IN ('C001', 'C003')")
                      End Sub
        Using TestHerd.AnswerDialogs()
            Using frm = OpenOnGenerations(herd, makeRun)
                Tick(frm, "xchkPolicyRunFilter")
                Assert.Equal({"B002", "C001", "C003"}, Listed(frm))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub CalculateInbreedingStoresAnEighthForTheCalfOfHalfSibs()
        Dim herd As New TestHerd
        Using TestHerd.AnswerDialogs()
            Using frm = OpenOnGenerations(herd)
                Click(frm, "xbbiCalcInbreeding")
                ' Percent, as the host's InbreedPers: C005's parents B002 and C003 share their sire.
                Assert.Equal(12.5, CDbl(herd.Scalar("SELECT D.Inbreed FROM Animals A, AnimalDetails D WHERE A.ID=D.Animal AND A.IDnr='C005'")))
                ' C003's parents are not related, so it is not inbred.
                Assert.Equal(0.0, CDbl(herd.Scalar("SELECT D.Inbreed FROM Animals A, AnimalDetails D WHERE A.ID=D.Animal AND A.IDnr='C003'")))
                Dim animals = Grid(frm, "GridControl1")
                Dim c005 = Enumerable.Range(0, animals.RowCount).Select(Function(h) animals.GetDataRow(h)).Single(Function(r) r("FarmCode").ToString() = "C005")
                Assert.Equal(12.5, CDbl(c005("Inbreed")))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub AnAncestorReachedAtTwoDepthsKeepsItsParents()
        ' X (104) is inbred by 1/8 (its parents are half-sibs by R) and sires S; through D4 it is
        ' also D's ancestor five generations back, where its parents are not read. The calf of S
        ' and D is inbred by (1 + 1/8) / 128.
        Dim herd As New TestHerd
        ' Ten animals with fixed IDs 101 to 110 are added to herd 1 and never synced. -1 fills the
        ' parent fields of founders. D goes back through D1, D2, D3 and D4 to X, five steps. S is
        ' one step from X. The calf's inbreeding is (1/2)^(1+5+1) × (1 + 1/8) = 1.125 / 128 =
        ' 0.0087890625, that is 0.8789 percent.
        herd.Scalar("INSERT INTO Animals (ID, HerdID, DBID, IDnr, DamID, SireID) VALUES (101, 1, -1, 'R', -1, -1), (102, 1, -1, 'P', -1, 101), " &
                    "(103, 1, -1, 'Q', -1, 101), (104, 1, -1, 'X', 103, 102), (105, 1, -1, 'S', -1, 104), (106, 1, -1, 'D4', -1, 104), " &
                    "(107, 1, -1, 'D3', 106, -1), (108, 1, -1, 'D2', 107, -1), (109, 1, -1, 'D1', 108, -1), (110, 1, -1, 'D', 109, -1)")
        Using con = herd.GPMain.GetNewCon
            ' Comparing with the exact Double 0.88 means the percentage comes back rounded to two
            ' decimals.
            Assert.Equal(0.88, New clInbreed().CalcNewInbreedPerc(con.CreateCommand(), 110, 105, False))
        End Using
    End Sub

    <Fact>
    Public Sub RelationshipsFillAnimalRelationshipsForEveryBullAndCow()
        Dim herd As New TestHerd
        Using TestHerd.AnswerDialogs()
            Using frm = OpenOnGenerations(herd)
                Click(frm, "xbbiRecalcRelations")
                ' The six animals include two bulls, B001 and B002, and four cows, so every
                ' bull–cow pair gives 2 × 4 = 8 rows.
                Assert.Equal(8L, CLng(herd.Scalar("SELECT Count(*) FROM AnimalRelationships")))
                ' The value is stored in percent, like Inbreed.
                Assert.Equal(12.5, CDbl(herd.Scalar("SELECT R.Relationship FROM AnimalRelationships R, Animals B, Animals C WHERE R.BullID=B.ID AND R.CowID=C.ID AND B.IDnr='B002' AND C.IDnr='C003'")))
                ' Calculate adds only the pairs that are missing.
                Click(frm, "xbbiCalcRelationsships")
                Assert.Equal(8L, CLng(herd.Scalar("SELECT Count(*) FROM AnimalRelationships")))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub WithoutGeneralInformationEachRowStillShowsItsAnimal()
        Dim herd As New TestHerd
        Using TestHerd.AnswerDialogs()
            Using frm = OpenOnGenerations(herd)
                ' Unchecking the box hides the general columns. DoEvents lets the change reach the
                ' grid before its columns are read.
                DirectCast(frm.Controls.Find("xchkGShowGeneral", True)(0), DevExpress.XtraEditors.CheckEdit).Checked = False
                Application.DoEvents()
                ' The shown columns are read from the DataGridView that the GridControl hosts. The
                ' first column must still be FarmCode.
                Dim shown = frm.Controls.Find("GridControl1", True)(0).Controls.OfType(Of DataGridView).Single().Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.DataPropertyName).ToArray()
                Assert.Equal("FarmCode", shown(0))
                Assert.DoesNotContain("Male", shown)
                Assert.DoesNotContain("Birthdate", shown)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub TraitsByYearAfterTheInbreedingTabPaintsWithoutEndingTheProcess()
        Dim herd As New TestHerd
        Using TestHerd.AnswerDialogs()
            Using frm = OpenOnGenerations(herd)
                Dim tabs = DirectCast(frm.Controls.Find("xtabMain", True)(0), DevExpress.XtraTab.XtraTabControl)
                ' Forty switches: the crash needed a collection in the middle of a paint.
                For i = 1 To 40
                    ' Refresh paints at once, so each switch paints both tab pages before the next
                    ' one.
                    tabs.SelectedTabPage = DirectCast(frm.Controls.Find("xtabInbreeding", True)(0), DevExpress.XtraTab.XtraTabPage)
                    frm.Refresh()
                    tabs.SelectedTabPage = DirectCast(frm.Controls.Find("xtabTraitsByYear", True)(0), DevExpress.XtraTab.XtraTabPage)
                    frm.Refresh()
                Next
                ' The paint sets the top of the Y axis: C003's 4.
                Assert.Equal("4", frm.Controls.Find("y5", True)(0).Text)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindowOnceConfirmed()
        Dim herd As New TestHerd
        Using TestHerd.AnswerDialogs()
            Using frm = OpenOnGenerations(herd)
                ' The exit confirmation is answered by the AnswerDialogs scope, so the window must
                ' be closed once the click returns.
                DirectCast(frm.Controls.Find("xbtnExit", True)(0), Button).PerformClick()
                Assert.True(frm.IsDisposed OrElse Not frm.Visible)
                Assert.Empty(Application.OpenForms.OfType(Of xfrmMain))
            End Using
        End Using
    End Sub


End Class
