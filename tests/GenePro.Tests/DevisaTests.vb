Imports System.IO
Imports TorleVio.GenePro
Imports Xunit

' GenePro on a Devisa milk-recording database (DB type 3), built as Activator.Init builds it once
' the activation key matched: a Devisa database made from stubs/host/devisadb.sql and devisa.sql,
' the Devisa provider on it and clGPCommonMain on a copy of the template database.
Public Class DevisaTests

    Private Shared Function NewDevisaHerd() As clGPCommonMain
        Dim dataPath = Path.Combine(Path.GetTempPath(), "gp" & Guid.NewGuid.ToString("N")) & "/"
        Directory.CreateDirectory(dataPath & "GenePro/Data")
        Dim db = dataPath & "devisa.db"
        TestHerd.Sqlite(db, Path.Combine(TestHerd.RepoRoot, "stubs/host/devisadb.sql"))
        TestHerd.Sqlite(db, Path.Combine(TestHerd.GeneProDir, "devisa.sql"))
        Dim gpd = dataPath & "GenePro/Data/Devisa.GPD"
        File.Copy(Path.Combine(TestHerd.RepoRoot, "TorleVioGenePro/src/bin/Release/net48/templates/template1.GPD"), gpd)
        Return New clGPCommonMain(xfrmMain.Provider.DevisaMilk, clGPCommonMain.LangTypes.English, TestHerd.GeneProDir,
                                  "Provider=Microsoft.Jet.OLEDB.4.0;Password='';User ID=Admin;Data Source=" & gpd & "; Mode=ReadWrite",
                                  New clDevisaDataProvider(db, "", 1), gpd)
    End Function

    ''' <summary>
    ''' Accepts the databank dialog as it stands and closes every message box, keeping its text
    ''' (Mono's message box form holds it in msgbox_text).
    ''' </summary>
    Private Shared Function AnswerDialogs(messages As List(Of String)) As IDisposable
        Return TestHerd.AnswerDialogs(Function(f)
                                          Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                          If text IsNot Nothing Then messages.Add(CStr(text.GetValue(f)))
                                          If text Is Nothing AndAlso Not TypeOf f Is xfrmSelectDevisaDB Then Return False
                                          f.DialogResult = DialogResult.OK
                                          Return True
                                      End Function)
    End Function

    <Fact>
    Public Sub MainWindowListsTheDevisaHerdWithBreedingValues()
        NewDevisaHerd()
        Using AnswerDialogs(New List(Of String))
            Call New Activator().Show(False)
            Dim frm = Application.OpenForms.OfType(Of xfrmMain).Single()
            Try
                Dim animals = MainWindowTests.Grid(frm, "GridControl1")
                MainWindowTests.WaitFor(Function() animals.RowCount = 4)
                Dim rows = Enumerable.Range(0, animals.RowCount).Select(Function(h) animals.GetDataRow(h)).ToDictionary(Function(r) r("FarmCode").ToString())
                Assert.Equal({"B001", "K001", "K002", "K003"}, rows.Keys.OrderBy(Function(k) k))
                Assert.Equal(250.0F, rows("K003")("t1"))
                Assert.Equal(30.0F, rows("K003")("a1"))
                ' The calf's dam is linked by its code.
                Assert.Equal(rows("K001")("Animal"), rows("K003")("DamID"))
            Finally
                frm.Close()
                frm.Dispose()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub PostingMatingsIsRefused()
        Dim gp = NewDevisaHerd()
        Dim messages As New List(Of String)
        Using AnswerDialogs(messages)
            Assert.False(gp.data.PostMatings(New dsMatings, False))
        End Using
        Assert.Equal({"Posting matings to DevisaMilk is not supported."}, messages)
    End Sub

End Class
