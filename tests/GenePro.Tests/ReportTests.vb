Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports TorleVio.GenePro
Imports Xunit

' The reports of a mating run, shown from the run wizard, exported to a file and mailed.
Public Class ReportTests

    ''' <summary>
    ''' Makes the policy "Easy calving" (calving ease 3.5) and its run "Spring run" of B001 on C001
    ''' and C002.
    ''' </summary>
    Private Shared Function MakeRun(herd As TestHerd) As Integer
        Dim policyID As Integer
        Using con As Common.DbConnection = herd.GPMain.GetNewCon()
            ' Each statement runs on this one open connection, with values bound in order to the ?
            ' placeholders.
            Dim exec = Function(sql As String, values() As Object) PolicyRunSetupTests.Exec(con, sql, values)
            Dim animal = Function(code As String) CInt(exec("SELECT ID FROM Animals WHERE IDnr = ?", {code}))
            exec("INSERT INTO BreedPolicies (Name, SourceType, UseEBVIndexes) VALUES (?, ?, ?)", {"Easy calving", CInt(herd.GPMain.SourceType), False})
            ' Max(ID) straight after the insert is taken as the new policy's ID; the test assembly
            ' turns off parallel runs, so no other test can insert in between.
            policyID = CInt(exec("SELECT Max(ID) FROM BreedPolicies", {}))
            exec("INSERT INTO BreedPolicyTraits (PolicyID, TraitNum, Used, Optimal, MinVal, MaxVal, Priority, MinPropability, Warn) VALUES (?, 1, ?, 3.5, 0, 6, 1, 0, ?)", {policyID, True, False})
            exec("INSERT INTO PolicyRuns (PolicyID, Name, HerdID) VALUES (?, ?, ?)", {policyID, "Spring run", herd.GPMain.ActiveDB})
            Dim runID = CInt(exec("SELECT Max(ID) FROM PolicyRuns", {}))
            ' B001 is the run's only bull, with up to 10 matings on both cows and heifers, so the
            ' calculation can pair it with both C001 and C002.
            exec("INSERT INTO PolicyRunBulls (PolicyRunID, Animal, MaxMatings, UseOnCow, UseOnHeifer) VALUES (?, ?, ?, ?, ?)", {runID, animal("B001"), 10, True, True})
            For Each c In {"C001", "C002"}
                exec("INSERT INTO PolicyRunCows (PolicyRunID, Animal, BullUsed) VALUES (?, ?, ?)", {runID, animal(c), -1})
            Next
        End Using
        ' The policy's ID is returned, not the run's, and callers hand it to xfrmPolicyRunSetup.
        Return policyID
    End Function

    ''' <summary>
    ''' Answers the report viewer with its Export button and the export dialog with the settings
    ''' that fill asks for, then closes both.
    ''' </summary>
    Private Shared Function ExportReport(fill As Action(Of Form)) As Func(Of Form, Boolean)
        ' The 200 ms timer in AnswerDialogs sees the same open form on every tick, so this set
        ' gives each form its job once; later ticks still return True and keep the default answers
        ' off it.
        Dim handled As New HashSet(Of Form)
        Return Function(f As Form)
                   ' Returning False leaves owner dialogs and message boxes to the default
                   ' answers.
                   If Not (TypeOf f Is frmShowCrystal OrElse TypeOf f Is xfrmReportExport) Then Return False
                   If Not handled.Add(f) Then Return True
                   ' The presses are queued on the form's own message loop instead of running
                   ' inside the timer's Tick handler.
                   f.BeginInvoke(New MethodInvoker(
                       Sub()
                           ' The viewer gets xbtnEmail and then xbtnClose; the export dialog that
                           ' follows is met on a later tick by the other branch.
                           If TypeOf f Is frmShowCrystal Then
                               PolicyRunSetupTests.Press(f, "xbtnEmail")
                               PolicyRunSetupTests.Press(f, "xbtnClose")
                           Else
                               ' fill sets the file name, format and mail fields before Export is
                               ' pressed; Exit then closes the dialog.
                               fill(f)
                               PolicyRunSetupTests.Press(f, "xbtnExport")
                               PolicyRunSetupTests.Press(f, "xbtnExit")
                           End If
                       End Sub))
                   Return True
               End Function
    End Function

    ''' <summary>Calculates the run of the policy in its wizard, then opens Print › Mating List.</summary>
    Private Shared Sub PrintMatingList(policyID As Integer, answer As Func(Of Form, Boolean))
        Using frm As New xfrmPolicyRunSetup(policyID)
            frm.Show()
            CalculateMatingsTests.Page(frm, "xtabCalc")
            ' Calculating runs under default answers only, so its message boxes get Yes and answer
            ' sees nothing before printing starts.
            Using TestHerd.AnswerDialogs()
                PolicyRunSetupTests.Press(frm, "xbtnCalc")
            End Using
            Using TestHerd.AnswerDialogs(answer)
                MainWindowTests.Click(frm, "xbbiPrintMatingList")
            End Using
        End Using
    End Sub

    ''' <summary>Accepts one message, speaking just enough SMTP, and returns its text.</summary>
    Private Shared Function ReceiveOneMail(listener As TcpListener) As String
        Dim data As New Text.StringBuilder
        Using client = listener.AcceptTcpClient(), stream = client.GetStream(),
              reader As New StreamReader(stream), writer As New StreamWriter(stream) With {.AutoFlush = True, .NewLine = vbCrLf}
            ' A 30 s read timeout makes a stalled client raise an error instead of leaving the
            ' task hanging; the test also gives up after 30 s.
            client.ReceiveTimeout = 30000
            ' In SMTP the server speaks first, so the 220 greeting goes out before any line is
            ' read.
            writer.WriteLine("220 localhost")
            Do
                Dim line = reader.ReadLine()
                If line Is Nothing Then Exit Do
                ' Only the first word of a command matters; EHLO, MAIL, RCPT and anything else
                ' simply get 250.
                Select Case line.Split(" "c)(0).ToUpperInvariant()
                    Case "DATA"
                        writer.WriteLine("354 go on")
                        line = reader.ReadLine()
                        ' The message ends at a line holding only "."; lines before it are kept as
                        ' sent.
                        While line IsNot Nothing AndAlso line <> "."
                            data.AppendLine(line)
                            line = reader.ReadLine()
                        End While
                        writer.WriteLine("250 queued")
                    Case "QUIT"
                        writer.WriteLine("221 bye")
                        ' One QUIT ends the exchange, so only a single mail is accepted per
                        ' listener.
                        Exit Do
                    Case Else
                        writer.WriteLine("250 ok")
                End Select
            Loop
        End Using
        Return data.ToString()
    End Function

    ''' <summary>The decoded content of the mail's base64 attachment named fileName.</summary>
    Private Shared Function Attachment(mail As String, fileName As String) As String
        ' Splitting on both CRLF and LF handles either line ending in the received text.
        Dim lines = mail.Split({vbCrLf, vbLf}, StringSplitOptions.None).ToList()
        Dim i = lines.FindIndex(Function(l) l.Contains("filename") AndAlso l.Contains(fileName))
        Assert.True(i >= 0, "no attachment " & fileName & " in" & vbLf & mail)
        ' The attachment's base64 body starts after the first blank line following its filename
        ' header, which ends that part's headers.
        i = lines.FindIndex(i, Function(l) l = "") + 1
        ' The base64 lines are joined until a blank line or a MIME boundary line starting with
        ' "--".
        Dim body = String.Concat(lines.Skip(i).TakeWhile(Function(l) l <> "" AndAlso Not l.StartsWith("--")))
        ' Code page 28591 maps each byte to one character, so the PDF bytes survive as text for
        ' StartsWith and Matches.
        Return Text.Encoding.GetEncoding(28591).GetString(Convert.FromBase64String(body))
    End Function

    <Fact>
    Public Sub ThePolicyReportIsMailedOverSmtpWithTheReportAttached()
        ' Port 0 lets the system pick a free port, which is read back from LocalEndpoint for the
        ' host settings.
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Try
            ' AcceptTcpClient blocks, so the server waits on a task while the program sends.
            Dim received = Threading.Tasks.Task.Run(Function() ReceiveOneMail(listener))
            Dim herd As New TestHerd(hostSql:="UPDATE BBSysInfo SET Use_SMTP_Mail=1, SMTP_Host='127.0.0.1', SMTP_Port=" &
                                              DirectCast(listener.LocalEndpoint, IPEndPoint).Port & ";")
            herd.Sync()
            Dim policyID = MakeRun(herd)
            Dim file = herd.DataPath & "policy.pdf"
            Using TestHerd.AnswerDialogs(ExportReport(
                Sub(f)
                    ' With xchkEMail checked, the export is mailed to xtxtAddr under the subject
                    ' typed.
                    DirectCast(f.Controls.Find("xchkEMail", True)(0), DevExpress.XtraEditors.CheckEdit).Checked = True
                    f.Controls.Find("xtxtFileName", True)(0).Text = file
                    f.Controls.Find("xtxtAddr", True)(0).Text = "owner@localhost"
                    f.Controls.Find("xtxtSubject", True)(0).Text = "Spring policy"
                End Sub))
                Using frm As New xfrmPolicyRunSetup(policyID)
                    frm.Show()
                    PolicyRunSetupTests.Press(frm, "xbtnPrint")
                End Using
            End Using
            Assert.True(received.Wait(TimeSpan.FromSeconds(30)), "no mail arrived")
            Assert.Contains("Spring policy", received.Result)
            Dim pdf = Attachment(received.Result, "policy.pdf")
            Assert.StartsWith("%PDF", pdf)
            ' The policy name from MakeRun must appear in a parenthesised PDF string after
            ' pPolicyName and one or more spaces.
            Assert.Matches("\(pPolicyName +Easy calving\)", pdf)
        Finally
            ' Stopping the listener in Finally frees the port even when an assertion fails.
            listener.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub TheMatingListOfACalculatedRunIsExportedWithTheRunsPairs()
        Dim herd As New TestHerd
        herd.Sync()
        Dim policyID = MakeRun(herd)
        Dim file = herd.DataPath & "matings.xls"
        PrintMatingList(policyID, ExportReport(
            Sub(f)
                f.Controls.Find("xtxtFileName", True)(0).Text = file
                ' Excel is chosen, and the saved file is then read below as tab-separated text
                ' lines.
                DirectCast(f.Controls.Find("rdoExcel", True)(0), RadioButton).Checked = True
            End Sub))

        ' The mating list's rows, tab-separated under the column names: each calf's row names its
        ' dam (FarmCode) and its sire (SireID, the bull's Animal).
        Dim lines = IO.File.ReadAllLines(file)
        ' The column names sit on the line after "AnimalDetails"; if that line were missing,
        ' IndexOf's -1 would make head 0.
        Dim head = Array.IndexOf(lines, "AnimalDetails") + 1
        Dim cols = lines(head).Split(ControlChars.Tab).ToList()
        ' The data rows run from below the header up to the first empty line.
        Dim rows = lines.Skip(head + 1).TakeWhile(Function(l) l <> "").Select(Function(l) l.Split(ControlChars.Tab)).ToList()
        ' Rows with a FarmCode map Animal to FarmCode, so a SireID can be named by its code; a
        ' repeated Animal would make ToDictionary throw.
        Dim code = rows.Where(Function(c) c(cols.IndexOf("FarmCode")) <> "").ToDictionary(Function(c) c(cols.IndexOf("Animal")), Function(c) c(cols.IndexOf("FarmCode")))
        ' Rows with sortPos "5" each give "sire code x dam code", for example "B001 x C001".
        Dim pairs = rows.Where(Function(c) c(cols.IndexOf("sortPos")) = "5").Select(Function(c) code(c(cols.IndexOf("SireID"))) & " x " & c(cols.IndexOf("FarmCode")))
        ' Sorting makes the check ignore the order of the rows in the file.
        Assert.Equal({"B001 x C001", "B001 x C002"}, pairs.OrderBy(Function(p) p))
    End Sub

    <Fact>
    Public Sub TheMatingListViewerFillsItsPageWithTheRunsLines()
        Dim herd As New TestHerd
        herd.Sync()
        Dim viewer As Control = Nothing, page As TextBox = Nothing
        ' The viewer is looked at once it is active, after its first activation zoomed it.
        PrintMatingList(MakeRun(herd),
            Function(f As Form)
                If Not TypeOf f Is frmShowCrystal Then Return False
                ' Earlier ticks only return True, which keeps the default answers off the viewer
                ' until it is the active form.
                If Form.ActiveForm Is f Then
                    viewer = f.Controls.Find("crMain", True)(0)
                    page = viewer.Controls.OfType(Of TextBox).Single()
                    ' Closing the viewer ends its modal loop, so the Print click returns.
                    f.Close()
                End If
                Return True
            End Function)
        ' The page text box must fill the viewer's client area.
        Assert.Equal(viewer.ClientSize, page.Size)
        Assert.Contains("B001", page.Text)
    End Sub

End Class
