Imports System.Reflection
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes
Imports TorleVio.GenePro
Imports Xunit

' Calculate on a run of bulls B001 and B003 (calc.sql) and cows C001, C002, C003, each bull at
' most one cow, B001 x C002 blocked, C003 B001's daughter (25% over the 6.25% limit). The policy
' wants calving ease 3.5: the progeny by B001 are 2.0, 2.5, 3.5 and by B003 1.0, 1.5, 2.5.
' Without the block B001 would take C002, without the limit C003, without the maximum B003
' would take two cows; so B001 gets C001 and B003 its best-scoring cow C003.
Public Class CalculateMatingsTests

    Private Shared Function Animal(con As Common.DbConnection, code As String) As Integer
        Return CInt(PolicyRunSetupTests.Exec(con, "SELECT ID FROM Animals WHERE IDnr = ?", code))
    End Function

    ''' <summary>Makes the run on the herd with calc.sql, then runs runSql on GenePro's database; ids are the animals' GenePro IDs.</summary>
    Private Shared Function MakeRun(herd As TestHerd, ByRef ids As Dictionary(Of String, Integer), runSql() As String) As Integer
        TestHerd.Sqlite(herd.HostDB, IO.Path.Combine(TestHerd.GeneProDir, "calc.sql"))
        herd.Sync()
        Dim runID As Integer
        ids = New Dictionary(Of String, Integer)
        Using con As Common.DbConnection = herd.GPMain.GetNewCon()
            For Each code In {"B001", "B003", "C001", "C002", "C003"}
                ids(code) = Animal(con, code)
            Next
            PolicyRunSetupTests.Exec(con, "INSERT INTO BreedPolicies (Name, SourceType, UseEBVIndexes) VALUES (?, ?, ?)", "Calving", CInt(herd.GPMain.SourceType), False)
            Dim policyID = CInt(PolicyRunSetupTests.Exec(con, "SELECT Max(ID) FROM BreedPolicies"))
            PolicyRunSetupTests.Exec(con, "INSERT INTO BreedPolicyTraits (PolicyID, TraitNum, Used, Optimal, MinVal, MaxVal, Priority, MinPropability, Warn) VALUES (?, 1, ?, 3.5, 0, 6, 1, 0, ?)", policyID, True, False)
            PolicyRunSetupTests.Exec(con, "INSERT INTO PolicyRuns (PolicyID, Name, HerdID) VALUES (?, ?, ?)", policyID, "Spring run", herd.GPMain.ActiveDB)
            runID = CInt(PolicyRunSetupTests.Exec(con, "SELECT Max(ID) FROM PolicyRuns"))
            For Each b In {"B001", "B003"}
                PolicyRunSetupTests.Exec(con, "INSERT INTO PolicyRunBulls (PolicyRunID, Animal, MaxMatings, UseOnCow, UseOnHeifer) VALUES (?, ?, 1, ?, ?)", runID, ids(b), True, True)
            Next
            For Each c In {"C001", "C002", "C003"}
                PolicyRunSetupTests.Exec(con, "INSERT INTO PolicyRunCows (PolicyRunID, Animal, BullUsed) VALUES (?, ?, -1)", runID, ids(c))
            Next
            PolicyRunSetupTests.Exec(con, "INSERT INTO PolicyRunBlocks (PolicyRunID, Bull, Cow) VALUES (?, ?, ?)", runID, ids("B001"), ids("C002"))
            For Each statement In runSql
                PolicyRunSetupTests.Exec(con, statement)
            Next
        End Using
        Return runID
    End Function

    ''' <summary>Opens the wizard on the run and clicks Calculate; the LP dialog closes by itself.</summary>
    Private Shared Function Calculate(herd As TestHerd, ByRef ids As Dictionary(Of String, Integer), ParamArray runSql() As String) As xfrmPolicyRunSetup
        Dim frm = Open(herd, ids, "xtabCalc", runSql)
        DirectCast(frm.Controls.Find("xnumP1", True)(0), SpinEdit).Value = 9
        DirectCast(frm.Controls.Find("xchkApproach1", True)(0), CheckEdit).Checked = True
        DirectCast(frm.Controls.Find("xchkInbreed", True)(0), CheckEdit).Checked = True
        DirectCast(frm.Controls.Find("xnumInbreeding", True)(0), SpinEdit).Value = 6.25D
        Click(frm, "xbtnCalc")
        Return frm
    End Function

    ''' <summary>Makes the run and opens the wizard on its page; the wizard starts on a policy and opens its first run.</summary>
    Private Shared Function Open(herd As TestHerd, ByRef ids As Dictionary(Of String, Integer), page As String, ParamArray runSql() As String) As xfrmPolicyRunSetup
        Dim runID = MakeRun(herd, ids, runSql)
        Dim frm As New xfrmPolicyRunSetup(CInt(herd.Scalar("SELECT PolicyID FROM PolicyRuns WHERE ID=" & runID)))
        frm.Show()
        CalculateMatingsTests.Page(frm, page)
        Return frm
    End Function

    Friend Shared Sub Page(frm As Form, name As String)
        Dim tabs = DirectCast(frm.Controls.Find("xtabMain", True)(0), DevExpress.XtraTab.XtraTabControl)
        tabs.SelectedTabPage = DirectCast(frm.Controls.Find(name, True)(0), DevExpress.XtraTab.XtraTabPage)
        Application.DoEvents()
    End Sub

    ''' <summary>The bulls tree's used bulls, each with its cows.</summary>
    Private Shared Function Matings(frm As Form) As Dictionary(Of Integer, Integer())
        Dim tree = DirectCast(frm.Controls.Find("xtlBulls", True)(0), TreeList)
        Return tree.Nodes(0).Nodes.Cast(Of TreeListNode).ToDictionary(
            Function(n) CInt(n.GetValue("ID")), Function(n) n.Nodes.Cast(Of TreeListNode).Select(Function(c) CInt(c.GetValue("ID"))).ToArray())
    End Function

    <Fact>
    Public Sub CalculateKeepsTheBlockTheMaximumAndTheInbreedingLimitAndTakesTheBestPair()
        Dim ids As Dictionary(Of String, Integer) = Nothing
        Using frm = Calculate(New TestHerd, ids)
            Dim pairs = Matings(frm)
            Assert.Equal({ids("C001")}, pairs(ids("B001")))
            Assert.Equal({ids("C003")}, pairs(ids("B003")))
            Assert.Equal("1", frm.Controls.Find("lblFemaleNotUsed", True)(0).Text)

            ' The raw table marks the blocked pair and the related one.
            Dim errs = Errors(frm, ids)
            Assert.Equal(256, errs("C002B001"))
            Assert.Equal(1, errs("C003B001"))
        End Using
    End Sub

    <Fact>
    Public Sub MovingACowOntoAnotherBullChangesTheBullsCounts()
        Dim ids As Dictionary(Of String, Integer) = Nothing
        Using frm = Calculate(New TestHerd, ids)
            MoveCow(frm, ids("C003"), ids("B001"))
            Assert.Equal({ids("C001"), ids("C003")}, Matings(frm)(ids("B001")).OrderBy(Function(a) a))
            Assert.False(Matings(frm).ContainsKey(ids("B003")))
            Assert.Equal("1", frm.Controls.Find("lblMaleUsed", True)(0).Text)
            Assert.Equal("1", frm.Controls.Find("lblMaleNotUsed", True)(0).Text)
        End Using
    End Sub

    ''' <summary>The error bits of each pair of the raw table, by cow and bull code.</summary>
    Private Shared Function Errors(frm As Form, ids As Dictionary(Of String, Integer)) As Dictionary(Of String, Integer)
        Return InTable(Sub() PolicyRunSetupTests.Press(frm, "xbtnShowRawData"),
                       Function(table)
                           Dim errs As New Dictionary(Of String, Integer)
                           Dim calc = MainWindowTests.Grid(table, "GridControl1")
                           For h = 0 To calc.RowCount - 1
                               Dim cow = ids.Single(Function(k) k.Value = CInt(calc.GetDataRow(h)("Cow"))).Key
                               errs(cow & "B001") = calc.GetDataRow(h)("b1err")
                               errs(cow & "B003") = calc.GetDataRow(h)("b2err")
                           Next
                           Return errs
                       End Function)
    End Function

    ''' <summary>Opens the raw table, a dialog, through open; reads it with read from the dialog's loop, then presses its Exit.</summary>
    Private Shared Function InTable(Of T)(open As Action, read As Func(Of xfrmPolicyRunTable, T)) As T
        Dim result As T, err As Exception = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim table = Application.OpenForms.OfType(Of xfrmPolicyRunTable).FirstOrDefault()
                                   If table Is Nothing OrElse Not table.Visible Then Return
                                   timer.Stop()
                                   Try
                                       result = read(table)
                                   Catch ex As Exception
                                       err = ex
                                   End Try
                                   PolicyRunSetupTests.Press(table, "xbtnExit")
                               End Sub
        timer.Start()
        open()
        timer.Dispose()
        If err IsNot Nothing Then Throw err
        Return result
    End Function

    ' B003 carries myostatin; at 50% its calves by the clean cows (50%
    ' carriers) are blocked, so it is left unused.
    <Fact>
    Public Sub TheMyostatinLimitBlocksPairsAtTheChosenShare()
        Dim ids As Dictionary(Of String, Integer) = Nothing
        Using frm = Calculate(New TestHerd, ids, "UPDATE PolicyRuns SET BlockMyostatin=True, BlockMyostatinPerc=50",
                              "UPDATE AnimalDetails SET GenomMyostatin=1 WHERE Animal IN (SELECT ID FROM Animals WHERE IDnr='B003')")
            Dim errs = Errors(frm, ids)
            Assert.False(Matings(frm).ContainsKey(ids("B003")))
            Assert.Equal(16384, errs("C001B003") And 16384)
            Assert.Equal(0, errs("C001B001") And 16384)
        End Using
    End Sub

    ' C003 is of section C (rank 22), both bulls of A (20): no bull may have her.
    <Fact>
    Public Sub TheSectionRuleBlocksABullOfALowerSection()
        Dim ids As Dictionary(Of String, Integer) = Nothing
        Using frm = Calculate(New TestHerd, ids, "UPDATE PolicyRuns SET BlockSection=True",
                              "UPDATE AnimalDetails SET PriSection='C' WHERE Animal IN (SELECT ID FROM Animals WHERE IDnr='C003')")
            Dim errs = Errors(frm, ids)
            Assert.Equal(8192, errs("C003B003"))
            Assert.Equal(0, errs("C001B003") And 8192)
            Assert.False(Matings(frm).Values.Any(Function(c) c.Contains(ids("C003"))))
        End Using
    End Sub

    ' With calving ease's own Block low and a minimum of 1.2, B003 x C001 (1.0) is below it; Block
    ' high with a maximum of 3.0 blocks B001 x C003 (3.5).
    <Fact>
    Public Sub ATraitsOwnBlocksStopProgenyBelowItsMinimumAndAboveItsMaximum()
        Dim ids As Dictionary(Of String, Integer) = Nothing
        Using frm = Calculate(New TestHerd, ids, "UPDATE PolicyRuns SET HighLowBlocks='1:L;1:H'", "UPDATE BreedPolicyTraits SET MinVal=1.2, MaxVal=3")
            Dim errs = Errors(frm, ids)
            Assert.Equal(64, errs("C001B003") And 64)
            Assert.Equal(128, errs("C003B001") And 128)
            Assert.Equal(0, errs("C002B003") And 192)
        End Using
    End Sub

    ' Low, then High, ticked with the mouse on the Settings page's trait grid: both are saved with the run.
    <Fact>
    Public Sub LowThenHighTickedWithTheMouseAreSavedWithTheRun()
        Dim herd As New TestHerd
        Dim ids As Dictionary(Of String, Integer) = Nothing
        Using frm = Open(herd, ids, "xtabCalc")
            ClickCell(frm, "xGCBlockHighLow", "colBlockLow", 0)
            ClickCell(frm, "xGCBlockHighLow", "colBlockHigh", 0)
            Click(frm, "xbtnSave")
        End Using
        Assert.Equal("1:L;1:H", herd.Scalar("SELECT HighLowBlocks FROM PolicyRuns"))
    End Sub

    ''' <summary>A left click in the middle of the grid's cell (of the row's indicator for column Nothing), through the grid's own mouse handling.</summary>
    Friend Shared Sub ClickCell(frm As Form, grid As String, column As String, row As Integer)
        Dim dgv = frm.Controls.Find(grid, True)(0).Controls.OfType(Of DataGridView).Single()
        Dim r = dgv.GetCellDisplayRectangle(If(column Is Nothing, -1, dgv.Columns(column).Index), row, False)
        Dim at As New MouseEventArgs(MouseButtons.Left, 1, r.X + r.Width \ 2, r.Y + r.Height \ 2, 0)
        dgv.Focus()
        For Each handler In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
            GetType(DataGridView).GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(dgv, {at})
            Application.DoEvents()
        Next
    End Sub

    ' The wizard with the mouse: Remove after a click on the third cow's row indicator takes her out.
    <Fact>
    Public Sub RemoveAfterARowIndicatorClickRemovesThatRow()
        Dim ids As Dictionary(Of String, Integer) = Nothing
        Using frm = Open(New TestHerd, ids, "xtabFemales")
            Dim cows = MainWindowTests.Grid(frm, "xGCCows")
            Dim third = cows.GetDataRow(2)("Animal")
            ClickCell(frm, "xGCCows", Nothing, 2)
            PolicyRunSetupTests.Press(frm, "xbtnRemoveCows")
            Assert.Equal(2, cows.RowCount)
            Assert.DoesNotContain(third, Enumerable.Range(0, 2).Select(Function(h) cows.GetDataRow(h)("Animal")))
        End Using
    End Sub

    ' A click on a bull's expand button, with C003 picked up in the matings grid, moves her nowhere.
    <Fact>
    Public Sub AClickOnATreesExpandButtonMovesNoCow()
        Dim ids As Dictionary(Of String, Integer) = Nothing
        Using frm = Calculate(New TestHerd, ids)
            MoveCow(frm, ids("C003"), ids("B001"), onButton:=True)
            Assert.Equal({ids("C001")}, Matings(frm)(ids("B001")))
            Assert.Equal({ids("C003")}, Matings(frm)(ids("B003")))
        End Using
    End Sub

    ' A new run made after a calculation shows no results, and the items that work on results are
    ' disabled until it is calculated.
    <Fact>
    Public Sub ANewRunShowsNoResultsOfTheRunBefore()
        Dim ids As Dictionary(Of String, Integer) = Nothing
        Using frm = Calculate(New TestHerd, ids)
            Dim named = False
            Using TestHerd.AnswerDialogs(Function(f)
                                             If Not TypeOf f Is xfrmNewPolicyRun OrElse named Then Return False
                                             named = True
                                             f.BeginInvoke(New MethodInvoker(Sub()
                                                                                 f.Controls.Find("xtxtName", True)(0).Text = "Winter"
                                                                                 PolicyRunSetupTests.Press(f, "xbtnOK")
                                                                             End Sub))
                                             Return True
                                         End Function)
                PolicyRunSetupTests.Press(frm, "xbtnAddPolicyRun")
            End Using
            Assert.Equal("Winter", frm.Controls.Find("xtxtName", True)(0).Text)
            Assert.Equal(0, MainWindowTests.Grid(frm, "xGCMain").RowCount)
            Assert.Equal("0", frm.Controls.Find("lblMaleUsed", True)(0).Text)
            For Each item In {"xbbiPostMatings", "xbtnExportBullSelection", "xbbiShowResults", "xbbiPolicyRunTable", "xbbiPrintSummary"}
                Assert.False(MainWindowTests.BarItem(frm, item).Enabled, item)
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Picks the cow's calf up in the matings grid and lets go of it on the bull in the bulls tree
    ''' (with onButton, on the bull's expand button).
    ''' </summary>
    Private Shared Sub MoveCow(frm As Form, cow As Integer, bull As Integer, Optional onButton As Boolean = False)
        Page(frm, "xtabMatings")
        Dim mouseUp = GetType(Control).GetMethod("OnMouseUp", BindingFlags.Instance Or BindingFlags.NonPublic)
        Dim calves = MainWindowTests.Grid(frm, "xGVMatings")
        calves.FocusedRowHandle = Enumerable.Range(0, calves.RowCount).Single(Function(h) Not calves.GetDataRow(h)("Male") AndAlso CInt(calves.GetDataRow(h)("Animal")) = cow)
        mouseUp.Invoke(frm.Controls.Find("xGVMatings", True)(0), {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
        Dim tree = DirectCast(frm.Controls.Find("xtlBulls", True)(0), TreeList)
        Dim node = tree.Nodes(0).Nodes.Cast(Of TreeListNode).Single(Function(n) CInt(n.GetValue("ID")) = bull)
        Dim y = node.Bounds.Y + node.Bounds.Height \ 2
        Dim x = If(onButton, Enumerable.Range(0, node.Bounds.X).First(Function(px) tree.HitTest(px, y).Location = TreeViewHitTestLocations.PlusMinus), node.Bounds.X + 2)
        mouseUp.Invoke(tree, {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
    End Sub

    ''' <summary>Clicks the button, answering any dialog.</summary>
    Private Shared Sub Click(frm As Form, button As String)
        Using TestHerd.AnswerDialogs()
            PolicyRunSetupTests.Press(frm, button)
        End Using
    End Sub

    <Fact>
    Public Sub ARunSavesAgainAfterAHandMoveAndACalculation()
        Dim herd As New TestHerd
        Dim ids As Dictionary(Of String, Integer) = Nothing
        Using frm = Calculate(herd, ids)
            Click(frm, "xbtnSave")
            MoveCow(frm, ids("C003"), ids("B001"))
            Click(frm, "xbtnSave")
            Assert.Equal(2L, CLng(herd.Scalar("SELECT Count(*) FROM PolicyRunDetails WHERE Bull=" & ids("B001"))))
            Page(frm, "xtabCalc")
            Click(frm, "xbtnCalc")
            Click(frm, "xbtnSave")
        End Using
        Assert.Equal(1L, CLng(herd.Scalar("SELECT Count(*) FROM PolicyRunDetails WHERE Bull=" & ids("B001") & " AND Cow=" & ids("C001"))))
        Assert.Equal(1L, CLng(herd.Scalar("SELECT Count(*) FROM PolicyRunDetails WHERE Bull=" & ids("B003") & " AND Cow=" & ids("C003"))))
        Assert.Equal(2L, CLng(herd.Scalar("SELECT Count(*) FROM PolicyRunDetails")))
    End Sub

    <Fact>
    Public Sub ReloadShowsTheSavedMatingsAndTheCommandsItemsOpenTheResults()
        Dim ids As Dictionary(Of String, Integer) = Nothing
        Using frm = Calculate(New TestHerd, ids)
            Click(frm, "xbtnSave")
            MoveCow(frm, ids("C003"), ids("B001"))
            Page(frm, "xtabResults")
            Click(frm, "xbtnReload")
            Assert.Equal({ids("C003")}, Matings(frm)(ids("B003")))

            Page(frm, "xtabCalc")
            MainWindowTests.Click(frm, "xbbiShowResults")
            Assert.Equal("xtabResults", DirectCast(frm.Controls.Find("xtabMain", True)(0), DevExpress.XtraTab.XtraTabControl).SelectedTabPage.Name)
            Assert.Equal(3, InTable(Sub() MainWindowTests.Click(frm, "xbbiPolicyRunTable"), Function(table) MainWindowTests.Grid(table, "GridControl1").RowCount))
            ' Exit closed the table.
            Assert.Empty(Application.OpenForms.OfType(Of xfrmPolicyRunTable))
        End Using
    End Sub

    <Fact>
    Public Sub SavedResultsShowAgainWhenTheRunIsReopened()
        Dim herd As New TestHerd
        Dim ids As Dictionary(Of String, Integer) = Nothing
        Using frm = Calculate(herd, ids)
            Click(frm, "xbtnSave")
        End Using
        Assert.Equal(CLng(ids("B003")), CLng(herd.Scalar("SELECT C.BullUsed FROM PolicyRunCows C, Animals A WHERE C.Animal=A.ID AND A.IDnr='C003'")))
        Using frm As New xfrmPolicyRunSetup(CInt(herd.Scalar("SELECT Max(ID) FROM BreedPolicies")))
            frm.Show()
            Assert.Equal({ids("C001")}, Matings(frm)(ids("B001")))
            Assert.Equal({ids("C003")}, Matings(frm)(ids("B003")))
            Assert.Equal("1", frm.Controls.Find("lblFemaleNotUsed", True)(0).Text)
        End Using
    End Sub

End Class
