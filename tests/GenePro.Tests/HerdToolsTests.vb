Imports System.IO
Imports TorleVio.GenePro
Imports Xunit

' The main window's File and About tools: change herd, empty herd, animals outside the herd,
' compact, backup, registration and about.
Public Class HerdToolsTests

    ''' <summary>
    ''' Find with True searches every nested child, so controls inside panels and tab pages are
    ''' found too. The first match is cast to T, so a missing name fails with an index error and a
    ''' control of another type fails with a cast error.
    ''' </summary>
    Private Shared Function Control(Of T As System.Windows.Forms.Control)(frm As Form, name As String) As T
        Return DirectCast(frm.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>
    ''' Callers wrap this in a TestHerd.AnswerDialogs scope and dispose the window. Single() fails
    ''' if a main window from an earlier step is still open. The wait ends once the grid lists the
    ''' four host animals or after WaitFor's 30 seconds, whichever comes first.
    ''' </summary>
    Private Shared Function OpenMain() As xfrmMain
        Call New Activator().Show(False)
        Dim frm = Application.OpenForms.OfType(Of xfrmMain).Single()
        MainWindowTests.WaitFor(Function() MainWindowTests.Grid(frm, "GridControl1").RowCount = 4)
        Return frm
    End Function

    <Fact>
    Public Sub ChangeHerdListsTheChosenHerdsAnimalsAndLeavesBothHerdsAsTheyWere()
        ' A second herd with one animal of its own is added to the GP database. The counts after
        ' the window closes show whether either herd changed.
        Dim herd As New TestHerd
        herd.Scalar("INSERT INTO Herds (SourceType, Name) VALUES (1, 'Second herd')")
        Dim second = CInt(herd.Scalar("SELECT Max(ID) FROM Herds"))
        ' DBID 900 is positive, like the synced host animals that are counted with DBID>0 at the
        ' end of this test.
        herd.Scalar("INSERT INTO Animals (HerdID, DBID, IDnr, DamID, SireID) VALUES (" & second & ", 900, 'H2A', -1, -1)")
        ' Max(ID) picks the animal just inserted, so its details row is tied to it without knowing
        ' its ID.
        herd.Scalar("INSERT INTO AnimalDetails (Animal, Male, Birthdate, OwnerAnimal, Active) SELECT Max(ID), 0, '2020-01-01', 1, 1 FROM Animals")
        ' There is no WHERE clause, so a1 to a45 are set to 0 on every AnimalDetails row, not only
        ' on the new animal's row. The SET list reads "a1=0,a2=0,…,a45=0".
        herd.Scalar("UPDATE AnimalDetails SET " & String.Join(",", Enumerable.Range(1, 45).Select(Function(i) "a" & i & "=0")))
        ' Returning True tells TestHerd.AnswerDialogs that the form was dealt with here. Returning
        ' False passes the form on to the default handling, which the sync prompts rely on.
        Dim answer = Function(f As Form)
                         If TypeOf f Is xfrmSelectHerd Then
                             ' EditValue takes the herd's ID, the lookup's key, not the herd's
                             ' name.
                             Control(Of DevExpress.XtraEditors.LookUpEdit)(f, "xluHerd").EditValue = second
                             Control(Of Button)(f, "xbtnSave").PerformClick()
                         Else
                             ' Any sync offered is accepted: none may copy the host's herd into the second.
                             Return False
                         End If
                         Return True
                     End Function
        Using TestHerd.AnswerDialogs(answer)
            Using frm = OpenMain()
                MainWindowTests.Click(frm, "xbbiChangeHerd")
                ' ActiveDB holds the ID of the herd now in use.
                Assert.Equal(second, herd.GPMain.ActiveDB)
                Assert.Equal({"H2A"}, MainWindowTests.Listed(frm))
                Assert.EndsWith("Second herd", frm.Text)
            End Using
        End Using
        ' The window is closed by now. The second herd still has exactly its one animal, so the
        ' change did not copy the host's animals into it.
        Assert.Equal(1L, CLng(herd.Scalar("SELECT Count(*) FROM Animals WHERE HerdID=" & second)))
        ' GetHerdID gives the host herd's ID. Its four synced animals must all remain after the
        ' switch.
        Assert.Equal(4L, CLng(herd.Scalar("SELECT Count(*) FROM Animals WHERE DBID>0 AND HerdID=" & herd.GPMain.data.GetHerdID)))
    End Sub

    <Fact>
    Public Sub EmptyHerdLeavesNoAnimalsOfTheHerd()
        Dim herd As New TestHerd
        Using TestHerd.AnswerDialogs()
            Using frm = OpenMain()
                MainWindowTests.Click(frm, "xbbiEmptyHerd")
                ' The join with AnimalDetails, limited to the active herd, must find nothing left.
                Assert.Equal(0L, CLng(herd.Scalar("SELECT Count(*) FROM Animals A, AnimalDetails D WHERE A.ID=D.Animal AND A.HerdID=" & herd.GPMain.ActiveDB)))
                Assert.Empty(MainWindowTests.Listed(frm))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub AnAnimalOutsideTheHerdIsSavedAndListed()
        Dim herd As New TestHerd
        ' Sync first, so that B001 exists in Animals and its ID can be used as the sire.
        herd.Sync()
        Using frm As New xfrmExternalAnimals
            frm.Show()
            ' The grid's DataSource is the DataTable that the form saves. A row added to it stands
            ' in for one typed into the grid.
            Dim animals = DirectCast(Control(Of DevExpress.XtraGrid.GridControl)(frm, "GridControl1").DataSource, DataTable)
            Dim dr = animals.NewRow()
            dr("FarmCode") = "AI-BULL"
            dr("Male") = True
            ' SireID holds B001's ID in the GP database, not its farm code.
            dr("SireID") = herd.Scalar("SELECT ID FROM Animals WHERE IDnr='B001'")
            dr("t35") = 1.5
            dr("t45") = 2.5
            animals.Rows.Add(dr)
            Control(Of Button)(frm, "xbtnSave").PerformClick()
            Assert.Equal(1, animals.Rows.Count)
        End Using
        ' An animal saved from this form gets a DBID below -1. Synced herd animals have a positive
        ' DBID.
        Assert.True(CInt(herd.Scalar("SELECT DBID FROM Animals WHERE IDnr='AI-BULL'")) < -1)
        Assert.Equal(herd.Scalar("SELECT ID FROM Animals WHERE IDnr='B001'"), herd.Scalar("SELECT SireID FROM Animals WHERE IDnr='AI-BULL'"))
        Assert.Equal(1.5, CDbl(herd.Scalar("SELECT D.t35 FROM Animals A, AnimalDetails D WHERE A.ID=D.Animal AND A.IDnr='AI-BULL'")))
        Assert.Equal(2.5, CDbl(herd.Scalar("SELECT D.t45 FROM Animals A, AnimalDetails D WHERE A.ID=D.Animal AND A.IDnr='AI-BULL'")))
        Dim ds As New dsQuickAnimals
        ' The external animal must also come through the quick list that other screens load.
        herd.GPMain.LoadQuickAnimals(ds, False, True, True, True)
        Assert.Contains("AI-BULL", ds.QuickAnimals.Select(Function(r) r("IDnr").ToString()))
    End Sub

    ' An ARC herd has 42 traits, and the form has columns for 40 of them.
    <Fact>
    Public Sub AnimalsOutsideAnARCHerdOpenWithTheTraitsTheFormHasColumnsFor()
        ' hostSql turns Service_BLUP off on every databank. As the comment above says, that makes
        ' this an ARC herd of 42 traits.
        Dim herd As New TestHerd(hostSql:="UPDATE Databanks SET Service_BLUP=0;")
        Using frm As New xfrmExternalAnimals
            frm.Show()
            Dim view = MainWindowTests.Grid(frm, "GridControl1")
            ' colt40 is the form's fortieth trait column. It must be bound to the fortieth trait,
            ' index 39 of the zero-based TraitList. For example, if that trait's DBFieldPos were
            ' 41, the field name would be "t41".
            Assert.Equal("t" & herd.GPMain.TraitList(39).DBFieldPos, view.Columns.ColumnByName("colt40").FieldName)
        End Using
    End Sub

    <Fact>
    Public Sub CompactAndBackupLeaveReadableCopies()
        Dim herd As New TestHerd
        ' Backup reads its target folder from GPSysInfo.BackupFolder, so the folder is made under
        ' the test's DataPath and written there.
        Dim folder = herd.DataPath & "backups"
        Directory.CreateDirectory(folder)
        herd.Scalar("UPDATE GPSysInfo SET BackupFolder='" & folder & "'")
        Using TestHerd.AnswerDialogs()
            Using frm = OpenMain()
                MainWindowTests.Click(frm, "xbbiCompact")
                MainWindowTests.Click(frm, "xbbiBackup")
            End Using
        End Using
        ' Compacting must keep the four host animals.
        Assert.Equal(4L, CLng(herd.Scalar("SELECT Count(*) FROM Animals WHERE DBID>0")))
        ' Single fails if Backup wrote no file matching "BeefPro *.GPD", or more than one.
        Dim copy = Directory.GetFiles(folder, "BeefPro *.GPD").Single()
        ' The sqlite3 command-line tool, which must be on PATH, reads the copy outside the
        ' program. This shows the backup is a complete SQLite database. The path is quoted because
        ' the file name contains a space.
        Dim p = Process.Start(New ProcessStartInfo("sqlite3", """" & copy & """ ""SELECT Count(*) FROM Animals WHERE DBID>0""") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Assert.Equal("4", p.StandardOutput.ReadToEnd().Trim())
    End Sub

    <Fact>
    Public Sub AWrongRegistrationCodeIsRefusedAndNothingIsWritten()
        Dim herd As New TestHerd
        ' The ini file's text is kept before the test, or Nothing if the file is absent, so the
        ' end of the test can check that it is unchanged.
        Dim ini = Environment.GetFolderPath(Environment.SpecialFolder.System) & "\GenePro.ini"
        Dim before = If(File.Exists(ini), File.ReadAllText(ini), Nothing)
        Using TestHerd.AnswerDialogs()
            Using frm As New xfrmRegister
                frm.Show()
                Control(Of DevExpress.XtraEditors.TextEdit)(frm, "xtxtRegUser").Text = "Test Farm"
                Control(Of DevExpress.XtraEditors.TextEdit)(frm, "xtxtRegCode").Text = "AAAAAAA"
                Control(Of DevExpress.XtraEditors.TextEdit)(frm, "xtxtRegDate").Text = "122099"
                Control(Of Button)(frm, "xbtnRegister").PerformClick()
                ' A refused code must not end the dialog with OK.
                Assert.NotEqual(DialogResult.OK, frm.DialogResult)
            End Using
        End Using
        ' regDate stays Date.MinValue when nothing was registered.
        Assert.Equal(Date.MinValue, herd.GPMain.regDate)
        ' The file must hold the same text as before, or still be absent.
        Assert.Equal(before, If(File.Exists(ini), File.ReadAllText(ini), Nothing))
    End Sub

    <Fact>
    Public Sub AboutOpensWithTheVersion()
        Dim herd As New TestHerd
        Dim version As String = Nothing
        ' The callback copies the version label and the window title into one string, closes the
        ' About form itself and reports it as handled.
        Dim answer = Function(f As Form)
                         If Not TypeOf f Is xfrmAbout Then Return False
                         version = Control(Of Label)(f, "lblVer").Text & " / " & f.Text
                         f.Close()
                         Return True
                     End Function
        Using TestHerd.AnswerDialogs(answer)
            Using frm = OpenMain()
                MainWindowTests.Click(frm, "xbbiAbout")
            End Using
        End Using
        Assert.Contains("v12-12-2025", version)
        Assert.EndsWith("Registered to: not registered", version)
    End Sub

    <Fact>
    Public Sub AClickOnViewLicenceShowsTheLicence()
        Dim herd As New TestHerd
        Using frm As New xfrmAbout
            frm.Show()
            Dim link = Control(Of LinkLabel)(frm, "xlnkLicence")
            ' A mouse click on the link's first letters, where it is drawn.
            Dim click As New MouseEventArgs(MouseButtons.Left, 1, 5, link.Height \ 2, 0)
            ' Label-derived controls have no PerformClick. The protected OnMouseDown and OnMouseUp
            ' are invoked through reflection so that LinkLabel hit-tests the point and raises
            ' LinkClicked, as a real click would.
            For Each handler In {"OnMouseDown", "OnMouseUp"}
                GetType(LinkLabel).GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(link, {click})
            Next
            ' The click switches the label and shows the licence text box.
            Assert.Equal("Licence Agreement:", Control(Of Label)(frm, "lbl1").Text)
            Assert.True(Control(Of DevExpress.XtraEditors.MemoEdit)(frm, "txtLicence").Visible)
        End Using
    End Sub

End Class
