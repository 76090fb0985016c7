Imports DevExpress.XtraGrid
Imports TorleVio.GenePro
Imports Xunit

' The mating-run wizard opened on a run of the herd: every page shows, and the bull and cow
' pages list the run's animals.
Public Class PolicyRunSetupTests

    ''' <summary>
    ''' Parameters are added in argument order and so fill the "?" placeholders by position.
    ''' ExecuteScalar returns the first column of the first row. Inserts also go through here, and
    ''' their result is ignored.
    ''' </summary>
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

    ''' <summary>
    ''' Returns the Animal ID of each row in the named grid, in the view's order.
    ''' </summary>
    Private Shared Function Rows(frm As Form, grid As String) As List(Of Integer)
        Dim view = DirectCast(DirectCast(frm.Controls.Find(grid, True)(0), GridControl).MainView, Views.Grid.GridView)
        Return Enumerable.Range(0, view.RowCount).Select(Function(h) CInt(view.GetDataRow(h)("Animal"))).ToList()
    End Function

    <Fact>
    Public Sub OpensARunWithItsBullsAndCowsOnEveryPage()
        Dim herd As New TestHerd
        herd.Sync()
        Dim runID, policyID As Integer
        Dim bull, cow1, cow2 As Integer
        Using con As Common.DbConnection = herd.GPMain.GetNewCon()
            ' Returns an animal's ID in the GP database from its code. It works only because
            ' herd.Sync ran above.
            Dim animal = Function(code As String) CInt(Exec(con, "SELECT ID FROM Animals WHERE IDnr = ?", code))
            bull = animal("B001") : cow1 = animal("C001") : cow2 = animal("C002")
            Exec(con, "INSERT INTO BreedPolicies (Name, SourceType, UseEBVIndexes) VALUES (?, ?, ?)", "Easy calving", CInt(herd.GPMain.SourceType), False)
            ' Max(ID) gives the policy just inserted. Each run ID below is found the same way.
            policyID = CInt(Exec(con, "SELECT Max(ID) FROM BreedPolicies"))
            Exec(con, "INSERT INTO PolicyRuns (PolicyID, Name, HerdID) VALUES (?, ?, ?)", policyID, "Spring run", herd.GPMain.ActiveDB)
            runID = CInt(Exec(con, "SELECT Max(ID) FROM PolicyRuns"))
            ' The bull may serve up to 10 matings, on both cows and heifers.
            Exec(con, "INSERT INTO PolicyRunBulls (PolicyRunID, Animal, MaxMatings, UseOnCow, UseOnHeifer) VALUES (?, ?, ?, ?, ?)", runID, bull, 10, True, True)
            For Each c In {cow1, cow2}
                ' Each cow starts with BullUsed = -1.
                Exec(con, "INSERT INTO PolicyRunCows (PolicyRunID, Animal, BullUsed) VALUES (?, ?, ?)", runID, c, -1)
            Next
        End Using

        ' The form is opened with the policy's ID, not the run's, and must show that policy's run.
        Using frm As New xfrmPolicyRunSetup(policyID)
            frm.Show()
            Dim tabs = DirectCast(frm.Controls.Find("xtabMain", True)(0), DevExpress.XtraTab.XtraTabControl)
            ' Each page is selected in turn, with messages pumped, so every page's loading code
            ' runs and the page must end up visible.
            For Each page As DevExpress.XtraTab.XtraTabPage In tabs.TabPages
                tabs.SelectedTabPage = page
                Application.DoEvents()
                Assert.True(page.Visible, page.Name)
            Next
            Assert.Equal("Spring run", frm.Controls.Find("xtxtName", True)(0).Text)
            Assert.Equal({bull}, Rows(frm, "xGCBulls"))
            ' The cows are sorted because the grid's order is not fixed.
            Assert.Equal({cow1, cow2}, Rows(frm, "xGCCows").OrderBy(Function(a) a))
        End Using
    End Sub

    Friend Shared Sub Press(frm As Form, button As String)
        DirectCast(frm.Controls.Find(button, True)(0), Button).PerformClick()
    End Sub

    Private Shared Sub Pick(frm As Form, lookUp As String, value As Object)
        ' EditValue takes the lookup's key value.
        DirectCast(frm.Controls.Find(lookUp, True)(0), DevExpress.XtraEditors.LookUpEdit).EditValue = value
    End Sub

    Private Shared Function RunRows(herd As TestHerd, table As String, name As String) As Long
        ' Counts the rows of a child table that belong to the run with this name.
        Return CLng(herd.Scalar("SELECT Count(*) FROM " & table & " T, PolicyRuns R WHERE T.PolicyRunID=R.ID AND R.Name='" & name & "'"))
    End Function

    <Fact>
    Public Sub ARunMadeFromTheMainWindowIsSavedReopenedAndDeletedWithItsRows()
        Dim herd As New TestHerd
        Using con As Common.DbConnection = herd.GPMain.GetNewCon()
            Exec(con, "INSERT INTO BreedPolicies (Name, SourceType, UseEBVIndexes) VALUES (?, ?, ?)", "Easy calving", CInt(herd.GPMain.SourceType), False)
        End Using
        Dim animal = Function(code As String) CInt(herd.Scalar("SELECT ID FROM Animals WHERE IDnr='" & code & "'"))
        ' Each dialog is scripted only once. Later ticks for the same form report it as handled
        ' without queuing the steps again.
        Dim handled As New HashSet(Of Form)
        ' The wizard is worked from its own message loop; its dialogs are answered by later ticks.
        Dim answer = Function(f As Form)
                         ' Only modal instances of the three wizard forms are handled here. Any
                         ' other form, and these forms shown modelessly, go to the default
                         ' answering.
                         If Not (f.Modal AndAlso (TypeOf f Is xfrmPolicyRunSetup OrElse TypeOf f Is xfrmNewPolicyRun OrElse TypeOf f Is xfrmSelectGroup)) Then Return False
                         If Not handled.Add(f) Then Return True
                         ' BeginInvoke queues the steps on the form's message loop. They run once
                         ' ShowDialog is pumping, not inside this callback.
                         f.BeginInvoke(New MethodInvoker(
                             Sub()
                                 If TypeOf f Is xfrmNewPolicyRun Then
                                     f.Controls.Find("xtxtName", True)(0).Text = "Spring run"
                                     Press(f, "xbtnOK")
                                 ElseIf TypeOf f Is xfrmSelectGroup Then
                                     Press(f, "xbtnSave")
                                 Else
                                     Press(f, "xbtnAddPolicyRun")
                                     Pick(f, "xluAvailBull", animal("B001"))
                                     Press(f, "xbtnAddBulls")
                                     ' A button clicks only on the page shown.
                                     Press(f, "xbtnNext")
                                     Pick(f, "xluAvailCow", animal("C001"))
                                     Press(f, "xbtnAddCows")
                                     ' This opens xfrmSelectGroup, which is answered by Save. The
                                     ' run ends with three cows, C001 to C003, so the group adds
                                     ' C002 and C003 beside C001.
                                     Press(f, "xbtnAddGroupCows")
                                     Press(f, "xbtnNext")
                                     ' A block pairs B001 with C002. It is listed later as "B001 x
                                     ' C002".
                                     Pick(f, "xluBlockBull", animal("B001"))
                                     Pick(f, "xluBlockCow", animal("C002"))
                                     Press(f, "xbtnAddBlocks")
                                     Press(f, "xbtnSave")
                                     Press(f, "xbtnExit")
                                 End If
                             End Sub))
                         Return True
                     End Function
        Using TestHerd.AnswerDialogs(answer)
            Call New Activator().Show(False)
            Using main = Application.OpenForms.OfType(Of xfrmMain).Single()
                MainWindowTests.WaitFor(Function() MainWindowTests.Grid(main, "GridControl1").RowCount = 4)
                ' The button opens the wizard. The queued steps create, fill and save "Spring run"
                ' before the lookup is read.
                Press(main, "xbtnBreedPolicyRuns")
                Dim runs = DirectCast(DirectCast(main.Controls.Find("xluPolicyRun", True)(0), DevExpress.XtraEditors.LookUpEdit).Properties.DataSource, DataTable)
                Assert.Equal({"Spring run"}, runs.Rows.Cast(Of DataRow).Select(Function(r) r("Name").ToString()))
            End Using
            ' One bull, three cows and one block are saved for the run.
            Assert.Equal({1L, 3L, 1L}, {RunRows(herd, "PolicyRunBulls", "Spring run"), RunRows(herd, "PolicyRunCows", "Spring run"), RunRows(herd, "PolicyRunBlocks", "Spring run")})

            ' PolicyRuns holds only this run, so its PolicyID reopens it.
            Using frm As New xfrmPolicyRunSetup(CInt(herd.Scalar("SELECT PolicyID FROM PolicyRuns")))
                frm.Show()
                Assert.Equal("Spring run", frm.Controls.Find("xtxtName", True)(0).Text)
                Assert.Equal({animal("B001")}, Rows(frm, "xGCBulls"))
                Assert.Equal({animal("C001"), animal("C002"), animal("C003")}, Rows(frm, "xGCCows").OrderBy(Function(a) a))
                Assert.Equal({"B001 x C002"}, DirectCast(frm.Controls.Find("xlstBlock", True)(0), ListBox).Items.Cast(Of DataRowView).Select(Function(r) r("Description").ToString()))
                Using con As Common.DbConnection = herd.GPMain.GetNewCon()
                    ' A details row is added so that the delete must clear PolicyRunDetails too.
                    Exec(con, "INSERT INTO PolicyRunDetails (PolicyRunID, Cow, Bull) SELECT ID, 1, 3 FROM PolicyRuns")
                End Using
                Press(frm, "xbtnDelPolicyRun")
            End Using
        End Using
        ' Deleting the run must remove it together with its rows in every child table.
        For Each table In {"PolicyRuns", "PolicyRunBulls", "PolicyRunCows", "PolicyRunBlocks", "PolicyRunDetails"}
            Assert.Equal(0L, CLng(herd.Scalar("SELECT Count(*) FROM " & table)))
        Next
    End Sub

    <Fact>
    Public Sub DefaultSettingsAreSavedAndLoaded()
        Dim herd As New TestHerd
        Using TestHerd.AnswerDialogs()
            Using frm As New xfrmPolicyRunSetup(0)
                frm.Show()
                Dim veryHigh = DirectCast(frm.Controls.Find("xnumP1", True)(0), DevExpress.XtraEditors.SpinEdit)
                Dim inbreed = DirectCast(frm.Controls.Find("xchkInbreed", True)(0), DevExpress.XtraEditors.CheckEdit)
                veryHigh.Value = 8
                inbreed.Checked = False
                ' Save Default writes the settings to GPSysInfo. The values are then changed, and
                ' Load Default must bring back 8 and the unticked box.
                MainWindowTests.Click(frm, "xbbiSaveDefault")
                Assert.Equal(8.0, CDbl(herd.Scalar("SELECT PriorityVeryHigh FROM GPSysInfo")))
                veryHigh.Value = 2
                inbreed.Checked = True
                MainWindowTests.Click(frm, "xbbiLoadDefault")
                ' 8D is a Decimal because SpinEdit.Value is a Decimal.
                Assert.Equal(8D, veryHigh.Value)
                Assert.False(inbreed.Checked)
            End Using
        End Using
    End Sub

End Class
