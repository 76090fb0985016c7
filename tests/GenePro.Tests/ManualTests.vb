Imports System.IO
Imports System.Net
Imports System.Reflection
Imports TorleVio.GenePro
Imports Xunit

' About › Manual: the manual's download through clDorriFenWebClient from the stand-in for the
' maker's server (stubs/ManualServer, reached through the hosts entry and the certificate that its
' setup.sh makes), and the check on the file name the server answers.
Public Class ManualTests

    <Fact>
    Public Sub TheManualIsDownloadedFromTheServer()
        Dim herd As New TestHerd
        ' Never the real server: its name must lead to this machine.
        Dim addresses = Dns.GetHostAddresses(New Uri(clDorriFenWebClient.WebUrl).Host)
        Assert.NotEmpty(addresses)
        Assert.All(addresses, Sub(a) Assert.True(IPAddress.IsLoopback(a)))

        Dim manuals = herd.DataPath & "manuals/"
        Directory.CreateDirectory(manuals & "gn/eng")
        File.Copy(Path.Combine(TestHerd.RepoRoot, "stubs/ManualServer/manuals/gn/eng/GeneticsManual.pdf"), manuals & "gn/eng/GeneticsManual.pdf")
        Dim server As New ManualServer.ManualServer(manuals, Path.Combine(TestHerd.RepoRoot, "stubs/ManualServer/bin/Release/net48/manualserver.pfx"))
        server.Start()
        ' A failed request shows its message box: closed, so the test fails rather than waits.
        Try
            Using TestHerd.AnswerDialogs()
                Dim wb As New clDorriFenWebClient(Nothing)
                Dim answer = wb.ExecuteHTTPFunction("getmanualname&module=gn&lang=eng")
                Assert.Equal({"ok", "GeneticsManual.pdf"}, answer)
                Assert.True(wb.DownloadFile("getmanual&module=gn&lang=eng", herd.DataPath & answer(1), "Manual"))
            End Using
        Finally
            server.Stop()
        End Try
        Assert.Equal(File.ReadAllBytes(manuals & "gn/eng/GeneticsManual.pdf"), File.ReadAllBytes(herd.DataPath & "GeneticsManual.pdf"))
    End Sub

    <Fact>
    Public Sub AManualNameOutsideTheProgramFolderIsRefused()
        Dim isManualFileName = GetType(xfrmMain).GetMethod("IsManualFileName", BindingFlags.NonPublic Or BindingFlags.Static)
        Assert.False(CBool(isManualFileName.Invoke(Nothing, {"../x.pdf"})))
        Assert.False(CBool(isManualFileName.Invoke(Nothing, {"..\x.pdf"})))
        Assert.True(CBool(isManualFileName.Invoke(Nothing, {"GeneticsManual.pdf"})))
    End Sub

End Class
