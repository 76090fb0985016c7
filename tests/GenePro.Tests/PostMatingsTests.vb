Imports BBCommon
Imports DevExpress.XtraEditors
Imports Mono.Data.Sqlite
Imports TorleVio.GenePro
Imports Xunit

' A calculated run goes back to the herd program: its matings are posted as inseminations, each
' cow's best bulls and chosen bull are exported, and its animals are moved into a host group.
' The herd is registered until two months on (regDate, as a valid registration code leaves it),
' so the dates typed pass the date check.
Public Class PostMatingsTests

    Private Shared ReadOnly Registered As Date = Today.AddMonths(2)

    ''' <summary>
    ''' The test herd and B003 (calc.sql) with the host's objects handed in as the host hands them
    ''' (SetObjRef 0, 1, 2), the host's BBCommon.dll in its folder and a host group "Bred" (ID 20);
    ''' then the run of bulls B001 and B003 on cows C001 and C002, B001 x C002 blocked, calculated
    ''' in the wizard. The policy wants calving ease 2: by B001 the calves are 2.0 and 2.5, by
    ''' B003 1.0 and 1.5.
    ''' </summary>
    Private Shared Function CalculatedRun(ByRef herd As TestHerd) As xfrmPolicyRunSetup
        herd = New TestHerd
        Dim host As New HostMain(herd.HostDB)
        Dim mating As New HostMating(host)
        herd.GPMain.data.SetObjRef(0, mating)
        herd.GPMain.data.SetObjRef(1, mating.Inseminations)
        herd.GPMain.data.SetObjRef(2, host)
        herd.GPMain.regDate = Registered
        IO.File.Copy(GetType(HostMain).Assembly.Location, herd.DataPath & "BBCommon.dll")
        HostRows(herd, "INSERT INTO GroupsPrimary (ID, Code) VALUES (2, 'MG'); INSERT INTO GroupsSecondary (ID, Code, Name, PrimaryGroup, Databank) VALUES (20, 'BRD', 'Bred', 2, 1)")
        TestHerd.Sqlite(herd.HostDB, IO.Path.Combine(TestHerd.GeneProDir, "calc.sql"))
        herd.Sync()

        Dim runID As Integer
        Using con As Common.DbConnection = herd.GPMain.GetNewCon()
            PolicyRunSetupTests.Exec(con, "INSERT INTO BreedPolicies (Name, SourceType, UseEBVIndexes) VALUES (?, ?, ?)", "Calving", CInt(herd.GPMain.SourceType), False)
            Dim policyID = CInt(PolicyRunSetupTests.Exec(con, "SELECT Max(ID) FROM BreedPolicies"))
            PolicyRunSetupTests.Exec(con, "INSERT INTO BreedPolicyTraits (PolicyID, TraitNum, Used, Optimal, MinVal, MaxVal, Priority, MinPropability, Warn) VALUES (?, 1, ?, 2, 0, 6, 1, 0, ?)", policyID, True, False)
            PolicyRunSetupTests.Exec(con, "INSERT INTO PolicyRuns (PolicyID, Name, HerdID) VALUES (?, ?, ?)", policyID, "Spring run", herd.GPMain.ActiveDB)
            runID = CInt(PolicyRunSetupTests.Exec(con, "SELECT Max(ID) FROM PolicyRuns"))
            PolicyRunSetupTests.Exec(con, "INSERT INTO PolicyRunBulls (PolicyRunID, Animal, MaxMatings, UseOnCow, UseOnHeifer) SELECT ?, ID, 10, ?, ? FROM Animals WHERE IDnr IN ('B001', 'B003')", runID, True, True)
            PolicyRunSetupTests.Exec(con, "INSERT INTO PolicyRunCows (PolicyRunID, Animal, BullUsed) SELECT ?, ID, -1 FROM Animals WHERE IDnr IN ('C001', 'C002')", runID)
            PolicyRunSetupTests.Exec(con, "INSERT INTO PolicyRunBlocks (PolicyRunID, Bull, Cow) SELECT ?, B.ID, C.ID FROM Animals B, Animals C WHERE B.IDnr = 'B001' AND C.IDnr = 'C002'", runID)
        End Using

        Dim frm As New xfrmPolicyRunSetup(runID)
        frm.Show()
        CalculateMatingsTests.Page(frm, "xtabCalc")
        DirectCast(frm.Controls.Find("xnumP1", True)(0), SpinEdit).Value = 9
        DirectCast(frm.Controls.Find("xchkApproach1", True)(0), CheckEdit).Checked = True
        Using TestHerd.AnswerDialogs()
            DirectCast(frm.Controls.Find("xbtnCalc", True)(0), Button).PerformClick()
        End Using
        Return frm
    End Function

    ''' <summary>Runs sql on the host database and returns its rows, each as its values joined by "|".</summary>
    Private Shared Function HostRows(herd As TestHerd, sql As String) As List(Of String)
        Dim rows As New List(Of String)
        Using con As SqliteConnection = New HostMain(herd.HostDB).GetNewCon(), cmd As New SqliteCommand(sql, con), rdr = cmd.ExecuteReader()
            While rdr.Read()
                rows.Add(String.Join("|", Enumerable.Range(0, rdr.FieldCount).Select(Function(i) rdr(i).ToString())))
            End While
        End Using
        Return rows
    End Function

    ''' <summary>Types a date into the form's date box and leaves it, as a user does.</summary>
    Private Shared Sub TypeDate(frm As Form, box As String, value As Date)
        Dim dt = DirectCast(frm.Controls.Find(box, True)(0), DateEdit)
        dt.Focus()
        dt.EditValue = value
        frm.Controls.Find("xluMale", True)(0).Focus()
    End Sub

    ''' <summary>
    ''' Until disposed, works each form of the post windows that opens with its job (from its own
    ''' message loop, as the forms are modal), and answers the message boxes, keeping their text.
    ''' </summary>
    Private Shared Function Answer(jobs As Dictionary(Of String, Action(Of Form)), messages As List(Of String)) As IDisposable
        Dim handled As New HashSet(Of Form)
        Return TestHerd.AnswerDialogs(
            Function(f)
                Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                If text IsNot Nothing AndAlso handled.Add(f) Then messages.Add(CStr(text.GetValue(f)))
                If Not jobs.ContainsKey(f.GetType().Name) OrElse Not handled.Add(f) Then Return False
                f.BeginInvoke(New MethodInvoker(Sub() jobs(f.GetType().Name)(f)))
                Return True
            End Function)
    End Function

    <Fact>
    Public Sub ARunsMatingsAndChoicesArePostedAndItsAnimalsMovedToAGroup()
        Dim herd As TestHerd = Nothing
        Dim messages As New List(Of String)
        Dim startDate = Today.AddDays(7), endDate = Today.AddDays(40)
        Dim jobs As New Dictionary(Of String, Action(Of Form)) From {
            {"xfrmPostMatings", Sub(f)
                                    DirectCast(f.Controls.Find("xluCS", True)(0), LookUpEdit).EditValue = 10
                                    TypeDate(f, "xdtStart", startDate)
                                    TypeDate(f, "xdtEnd", endDate)
                                    PolicyRunSetupTests.Press(f, "xbtnMoveToGroup")
                                    PolicyRunSetupTests.Press(f, "xbtnSave")
                                End Sub},
            {"frmMoveToGroup", Sub(f)
                                   f.Controls.OfType(Of ComboBox).Single().SelectedValue = 20L
                                   f.Controls.OfType(Of Button).Single(Function(b) b.Text = "OK").PerformClick()
                               End Sub},
            {"xfrmPostChoices", Sub(f)
                                    PolicyRunSetupTests.Press(f, "xbtnSave")
                                    PolicyRunSetupTests.Press(f, "xbtnExit")
                                End Sub}}
        Using frm = CalculatedRun(herd), answering = Answer(jobs, messages)
            MainWindowTests.Click(frm, "xbbiPostMatings")
            MainWindowTests.Click(frm, "xbtnExportBullSelection")
        End Using

        ' Host IDs: C001 1, C002 2, B001 3, B003 7; season 10 is "Spring". C001's best bull is
        ' B001, then B003; C002 may have B003 only.
        Dim dates = startDate.ToString("yyyy-MM-dd") & "|" & endDate.ToString("yyyy-MM-dd")
        Assert.Equal({"1|3|-2001|10|" & dates, "2|7|-2001|10|" & dates},
                     HostRows(herd, "SELECT Animal, Bull, InsemType, CalfSeason, substr(DateIn, 1, 10), substr(DateOut, 1, 10) FROM Inseminations ORDER BY Animal"))
        Assert.Equal({"1|3|7|-1|3", "2|7|-1|-1|7", "3|-1|-1|-1|-1"},
                     HostRows(herd, "SELECT Animal, GPBull1, GPBull2, GPBull3, GPChoice FROM StudDataExtra WHERE Animal <= 3 ORDER BY Animal"))
        Assert.Equal({"1|20", "2|20", "3|20", "7|20"}, HostRows(herd, "SELECT Animal, SecondaryGroup FROM GroupedAnimals ORDER BY Animal"))
        Dim success = Replace(herd.GPMain.getResString("msg_" & CInt(clGPCommonMain.MessageTypes.ActionSuccessfull)), "[NL]", vbNewLine)
        Assert.Equal({success, success}, messages)
    End Sub

    <Fact>
    Public Sub ForAHandMatingTheEndDateFollowsAnEarlierStart()
        Dim herd As TestHerd = Nothing
        Dim messages As New List(Of String)
        Dim jobs As New Dictionary(Of String, Action(Of Form)) From {
            {"xfrmPostMatings", Sub(f)
                                    DirectCast(f.Controls.Find("xlumatingType", True)(0), LookUpEdit).EditValue = -2002
                                    TypeDate(f, "xdtStart", Today.AddDays(40))
                                    TypeDate(f, "xdtStart", Today.AddDays(7))
                                    PolicyRunSetupTests.Press(f, "xbtnSave")
                                End Sub}}
        Using frm = CalculatedRun(herd), answering = Answer(jobs, messages)
            MainWindowTests.Click(frm, "xbbiPostMatings")
        End Using

        Dim day = Today.AddDays(7).ToString("yyyy-MM-dd")
        Assert.Equal({"-2002|" & day & "|" & day}, HostRows(herd, "SELECT DISTINCT InsemType, substr(DateIn, 1, 10), substr(DateOut, 1, 10) FROM Inseminations"))
    End Sub

    <Fact>
    Public Sub NoChosenMatingAndADateAfterTheRegistrationAreRefused()
        Dim herd As TestHerd = Nothing
        Dim messages As New List(Of String)
        Dim typed As Object = Nothing
        Dim jobs As New Dictionary(Of String, Action(Of Form)) From {
            {"xfrmPostMatings", Sub(f)
                                    PolicyRunSetupTests.Press(f, "xbtnSelectNone")
                                    PolicyRunSetupTests.Press(f, "xbtnMoveToGroup")
                                    TypeDate(f, "xdtStart", Registered.AddDays(1))
                                    typed = DirectCast(f.Controls.Find("xdtStart", True)(0), DateEdit).EditValue
                                    PolicyRunSetupTests.Press(f, "xbtnExit")
                                End Sub}}
        Using frm = CalculatedRun(herd), answering = Answer(jobs, messages)
            MainWindowTests.Click(frm, "xbbiPostMatings")
        End Using

        Dim err = Function(what As clGPCommonMain.ErrMsgTypes) Replace(herd.GPMain.getResString("errmsg_" & CInt(what)), "[NL]", vbNewLine)
        Assert.Equal({err(clGPCommonMain.ErrMsgTypes.NoAnimalsSelected), err(clGPCommonMain.ErrMsgTypes.DateInFuture)}, messages)
        Assert.Equal(Registered, typed)
        Assert.Empty(HostRows(herd, "SELECT * FROM GroupedAnimals"))
        Assert.Empty(HostRows(herd, "SELECT * FROM Inseminations"))
    End Sub

End Class
