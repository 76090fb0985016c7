Imports System.IO
Imports TorleVio.GenePro

' GenePro keeps one clGPCommonMain in a global (modGeneral.varGPMain), so tests run one at a time.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

' Builds what Activator.Init builds once the activation key matched: the folders, the BEEF
' provider on a host database made from stubs/host/hostdb.sql and herd.sql, a copy of the
' template database, and clGPCommonMain on it. Also answers the dialogs the program shows.
Public Class TestHerd

    Public Shared ReadOnly RepoRoot As String = FindRepoRoot()
    Public Shared ReadOnly GeneProDir As String = Path.GetDirectoryName(GetType(Activator).Assembly.Location)

    Public ReadOnly DataPath As String
    Public ReadOnly HostDB As String
    Public ReadOnly GPMain As clGPCommonMain

    ''' <param name="hostSql">SQL run on the host database after the herd is made.</param>
    Public Sub New(Optional lang As clGPCommonMain.LangTypes = clGPCommonMain.LangTypes.English, Optional hostSql As String = Nothing)
        DataPath = Path.Combine(Path.GetTempPath(), "gp" & Guid.NewGuid.ToString("N")) & "/"
        Directory.CreateDirectory(DataPath & "GenePro/Data")
        HostDB = DataPath & "host.db"
        Sqlite(HostDB, Path.Combine(RepoRoot, "stubs/host/hostdb.sql"))
        Sqlite(HostDB, Path.Combine(GeneProDir, "herd.sql"))
        If hostSql IsNot Nothing Then
            File.WriteAllText(DataPath & "host.sql", hostSql)
            Sqlite(HostDB, DataPath & "host.sql")
        End If

        Dim gpd = DataPath & "GenePro/Data/BeefPro.GPD"
        File.Copy(Path.Combine(RepoRoot, "TorleVioGenePro/src/bin/Release/net48/templates/template1.GPD"), gpd)
        Dim provider As New clDorriFenBEEFDataProvider(DataPath, HostDB, "", 1)
        GPMain = New clGPCommonMain(xfrmMain.Provider.DorriFenBEEF, lang, GeneProDir,
                                    "Provider=Microsoft.Jet.OLEDB.4.0;Password='';User ID=Admin;Data Source=" & gpd & "; Mode=ReadWrite", provider, gpd)
    End Sub

    Public Shared Sub Sqlite(db As String, sqlFile As String)
        Dim p = Process.Start(New ProcessStartInfo("sh", "-c ""sqlite3 -bail '" & db & "' < '" & sqlFile & "'""") With {.UseShellExecute = False})
        p.WaitForExit()
        If p.ExitCode <> 0 Then Throw New Exception("sqlite3 failed on " & sqlFile)
    End Sub

    ''' <summary>Runs the herd sync dialog, choosing owner 1 in the owner dialog it opens.</summary>
    Public Sub Sync()
        Using AnswerDialogs()
            Using frm As New xfrmSync
                frm.ShowDialog()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Until disposed, accepts every owner dialog (OK, first owner) and message box (Yes) that the
    ''' program opens; a form that answer handles (returns True for) is left to it.
    ''' </summary>
    Public Shared Function AnswerDialogs(Optional answer As Func(Of Form, Boolean) = Nothing) As IDisposable
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                   If Not f.Visible OrElse (answer IsNot Nothing AndAlso answer(f)) Then Continue For
                                   If TypeOf f Is xfrmDorriFenOwner Then f.DialogResult = DialogResult.OK
                                   ' Mono's message box is a form of its own.
                                   If f.GetType().Name = "MessageBoxForm" Then f.DialogResult = DialogResult.Yes
                               Next
                           End Sub
        t.Start()
        Return t
    End Function

    Public Function Scalar(sql As String) As Object
        Using con As Common.DbConnection = GPMain.GetNewCon
            Dim cmd = con.CreateCommand()
            cmd.CommandText = sql
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Private Shared Function FindRepoRoot() As String
        Dim d = Path.GetDirectoryName(GetType(TestHerd).Assembly.Location)
        While Not File.Exists(Path.Combine(d, "GenePro.sln"))
            d = Path.GetDirectoryName(d)
        End While
        Return d
    End Function

End Class
