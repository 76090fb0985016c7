Imports System.Globalization
Imports System.IO
Imports System.Resources
Imports TorleVio.GenePro
Imports Xunit

' GenePro started in Afrikaans (Activator's language 1) reads its texts from the
' "GPResources.Afrikaans" set of GPResources.dll.
Public Class LanguageTests

    ''' <summary>
    ''' The resource set is read for the invariant culture with tryParents False, so only the named
    ''' neutral set "GPResources.&lt;lang&gt;" is read. Keys are sorted ordinally, so two lists
    ''' compare element by element whatever their enumeration order.
    ''' </summary>
    Private Shared Function Keys(lang As String) As List(Of String)
        Dim dll = Reflection.Assembly.LoadFile(Path.Combine(TestHerd.GeneProDir, "GPResources.dll"))
        Dim rs = New ResourceManager("GPResources." & lang, dll).GetResourceSet(CultureInfo.InvariantCulture, True, False)
        Return rs.Cast(Of DictionaryEntry).Select(Function(e) CStr(e.Key)).OrderBy(Function(k) k, StringComparer.Ordinal).ToList()
    End Function

    <Fact>
    Public Sub AfrikaansHoldsEveryEnglishKeyAndTranslatesAForm()
        ' Equal lists mean Afrikaans has no missing and no extra keys.
        Assert.Equal(Keys("English"), Keys("Afrikaans"))

        ' The herd is built in Afrikaans, so forms created after this read the Afrikaans set.
        Dim herd As New TestHerd(clGPCommonMain.LangTypes.Afrikaans)
        Using frm As New xfrmMyostatinInfo
            frm.Show()
            Assert.Equal("Dubbelbespiering", frm.Text)
            Assert.Equal("Verlaat", frm.Controls.Find("xbtnExit", True)(0).Text)
        End Using
        Using TestHerd.AnswerDialogs()
            Call New Activator().Show(False)
            Using main = Application.OpenForms.OfType(Of xfrmMain).Single()
                ' The "&" marks the menu's mnemonic letter and is part of the stored text.
                Assert.Equal("&Lêer", main.MainMenuStrip.Items(0).Text)
                Assert.Equal("Teeltbeleide", main.Controls.Find("xbtnEditBreedingPolicies", True)(0).Text)
                main.Close()
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub AfrikaansReachesTheOwnerDialogTheTraitOptionsAndTheChartSeries()
        Dim herd As New TestHerd(clGPCommonMain.LangTypes.Afrikaans)
        Using frm As New xfrmEBVFilterOptions
            Assert.Equal("Eienskappe wat gewys word", frm.Text)
            Assert.Equal("Op", frm.Controls.Find("xbtnUp", True)(0).Text)
        End Using
        Dim owner As String = Nothing
        ' The owner dialog's title is recorded. Returning False still leaves the dialog to the
        ' default answering.
        Using TestHerd.AnswerDialogs(Function(f)
                                         If TypeOf f Is xfrmDorriFenOwner Then owner = f.Text
                                         Return False
                                     End Function)
            Call New Activator().Show(False)
            Using main = Application.OpenForms.OfType(Of xfrmMain).Single()
                ' The owner dialog appears during startup, so the test pumps messages until it has
                ' been seen.
                MainWindowTests.WaitFor(Function() owner IsNot Nothing)
                Assert.Equal("Kies eienaar", owner)
                Assert.Equal("Bul-koei-pare", DirectCast(main.Controls.Find("xcRel", True)(0), DevExpress.XtraCharts.ChartControl).Series(0).Name)
                main.Close()
            End Using
        End Using
    End Sub

End Class
