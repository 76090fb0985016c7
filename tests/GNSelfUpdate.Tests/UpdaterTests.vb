Imports System.IO
Imports Xunit

' Runs the real updater as its own process on a bundle made here: the updater exe padded to
' EXESize, a 7za segment of EXE7ZSize bytes, then a 7z archive. The install folder is named in
' "\GenePro.ini" of the working folder (Mono has no System folder, so that is where it looks).
' Needs DISPLAY with a window manager (Form.Activated), 7za and xdotool.
Public Class UpdaterTests

    Const EXESize = 34304
    Const EXE7ZSize = 476672

    Private Shared ReadOnly Listed As String() = {"GPLib.dll", "GPNormalDist.dll", "GPResources.dll", "Interop.ADODB.dll", "Interop.JRO.dll", "Interop.Scripting.dll", "lpsolve55.dll", "SimpleMapi.NET.dll", "System.Memory.dll", "System.Numerics.Vectors.dll", "DorriFen [Genetics].exe", "GPRegister.exe",
        "DevExpress.Charts.v24.2.Core.dll", "DevExpress.CodeParser.v24.2.dll", "DevExpress.Data.Desktop.v24.2.dll", "DevExpress.Data.v24.2.dll", "DevExpress.DataAccess.v24.2.dll", "DevExpress.DataVisualization.v24.2.Core.dll", "DevExpress.Drawing.v24.2.dll", "DevExpress.Images.v24.2.dll", "DevExpress.Office.v24.2.Core.dll", "DevExpress.Pdf.v24.2.Core.dll", "DevExpress.Pdf.v24.2.Drawing.dll", "DevExpress.Printing.v24.2.Core.dll", "DevExpress.RichEdit.v24.2.Core.dll", "DevExpress.Sparkline.v24.2.Core.dll", "DevExpress.Utils.v24.2.dll", "DevExpress.Utils.v24.2.UI.dll", "DevExpress.Xpo.v24.2.dll", "DevExpress.XtraBars.v24.2.dll", "DevExpress.XtraCharts.v24.2.dll", "DevExpress.XtraCharts.v24.2.UI.dll", "DevExpress.XtraCharts.v24.2.Wizard.dll", "DevExpress.XtraEditors.v24.2.dll", "DevExpress.XtraGrid.v24.2.dll", "DevExpress.XtraLayout.v24.2.dll", "DevExpress.XtraNavBar.v24.2.dll", "DevExpress.XtraPrinting.v24.2.dll", "DevExpress.XtraRichEdit.v24.2.dll", "DevExpress.XtraTreeList.v24.2.dll", "DevExpress.XtraVerticalGrid.v24.2.dll"}

    Private Shared Sub Run(cmd As String, args As String, dir As String)
        Dim p = Process.Start(New ProcessStartInfo(cmd, args) With {.WorkingDirectory = dir, .UseShellExecute = False, .RedirectStandardOutput = True})
        p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Assert.Equal(0, p.ExitCode)
    End Sub

    ' Makes the bundle from the given files, starts the updater on it and waits for a window
    ' titled windowTitle. Returns the install folder.
    Private Shared Function RunBundle(files As String(), windowTitle As String) As String
        Dim root = Path.Combine(Path.GetTempPath(), "gnsu" & Guid.NewGuid.ToString("N"))
        Dim src = Path.Combine(root, "src"), install = Path.Combine(root, "install") & "/"
        Dim work = Path.Combine(root, "work"), tmp = Path.Combine(root, "tmp")
        For Each d In {src, install, work, tmp}
            Directory.CreateDirectory(d)
        Next
        File.WriteAllText(install & "GPLib.dll", "old")
        For Each f In files
            File.WriteAllText(Path.Combine(src, f), "new " & f)
        Next
        Run("7za", "a -bd ../bundle.7z " & String.Join(" ", files.Select(Function(f) """" & f & """")), src)

        Dim exe = File.ReadAllBytes(Path.Combine(Path.GetDirectoryName(GetType(UpdaterTests).Assembly.Location), "GNSelfUpdate.exe"))
        Assert.True(exe.Length <= EXESize)
        Dim bundle = Path.Combine(work, "GNSelfUpdate.exe")
        Using s = File.Create(bundle)
            s.Write(exe, 0, exe.Length)
            s.Write(New Byte(EXESize - exe.Length + EXE7ZSize - 1) {}, 0, EXESize - exe.Length + EXE7ZSize)
            Dim arc = File.ReadAllBytes(Path.Combine(root, "bundle.7z"))
            s.Write(arc, 0, arc.Length)
        End Using
        ' Written by sh: with MONO_IOMAP this process would turn the backslash into a separator.
        Run("sh", "-c ""printf '%s\n' '" & install & "' > '\GenePro.ini'""", work)

        Dim psi As New ProcessStartInfo("mono", """" & bundle & """") With {.WorkingDirectory = work, .UseShellExecute = False}
        psi.EnvironmentVariables("TMPDIR") = tmp
        psi.EnvironmentVariables.Remove("MONO_IOMAP")
        Using p = Process.Start(psi)
            Try
                Dim found = False
                Dim until = Now.AddSeconds(60)
                While Not found AndAlso Now < until AndAlso Not p.HasExited
                    Threading.Thread.Sleep(500)
                    Dim x = Process.Start(New ProcessStartInfo("xdotool", "search --name """ & windowTitle & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                    found = x.StandardOutput.ReadToEnd().Trim() <> ""
                    x.WaitForExit()
                End While
                Assert.True(found, "no window " & windowTitle)
            Finally
                If Not p.HasExited Then p.Kill()
            End Try
        End Using
        Return install
    End Function

    <Fact>
    Public Sub InstallsEveryListedFileIntoTheFolderNamedInGeneProIni()
        Dim install = RunBundle(Listed, "Confirmation")
        For Each f In Listed
            Assert.Equal("new " & f, File.ReadAllText(install & f))
        Next
    End Sub

    <Fact>
    Public Sub RefusesTheWholeInstallWhenAListedFileIsMissing()
        Dim install = RunBundle(Listed.Where(Function(f) f <> "lpsolve55.dll").ToArray(), "File not Extracted!")
        Assert.Equal("old", File.ReadAllText(install & "GPLib.dll"))
        Assert.Single(Directory.GetFiles(install))
    End Sub

End Class
