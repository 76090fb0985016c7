Imports TorleVio.GenePro
Imports Xunit

' Breeding policies: the editor (xfrmTraits) opened from the main window.
Public Class BreedPolicyTests

    <Fact>
    Public Sub APolicyMadeInTheEditorIsSavedAndListedInTheMainWindow()
        Dim herd As New TestHerd
        Dim traitNum As Integer = -1
        ' The editor is worked from its own message loop, where the timer answers its message boxes.
        Dim answer = Function(f As Form)
                         If Not TypeOf f Is xfrmTraits OrElse traitNum <> -1 Then Return False
                         traitNum = 0
                         f.BeginInvoke(New MethodInvoker(
                             Sub()
                                 f.Controls.Find("xtxtName", True)(0).Text = "Calving ease"
                                 DirectCast(f.Controls.Find("xbtnAdd", True)(0), Button).PerformClick()
                                 Dim traits = MainWindowTests.Grid(f, "xGCTraits")
                                 traitNum = CInt(traits.GetDataRow(traits.FocusedRowHandle)("TraitNum"))
                                 DirectCast(f.Controls.Find("xnumMax", True)(0), DevExpress.XtraEditors.SpinEdit).Value = 3
                                 DirectCast(f.Controls.Find("xbtnSave", True)(0), Button).PerformClick()
                                 DirectCast(f.Controls.Find("xbtnExit", True)(0), Button).PerformClick()
                             End Sub))
                         Return True
                     End Function
        Using TestHerd.AnswerDialogs(answer)
            Call New Activator().Show(False)
            Using frm = Application.OpenForms.OfType(Of xfrmMain).Single()
                MainWindowTests.WaitFor(Function() MainWindowTests.Grid(frm, "GridControl1").RowCount = 4)
                DirectCast(frm.Controls.Find("xbtnEditBreedingPolicies", True)(0), Button).PerformClick()
                Dim policies = DirectCast(DirectCast(frm.Controls.Find("xluPolicies", True)(0), DevExpress.XtraEditors.LookUpEdit).Properties.DataSource, DataTable)
                Assert.Equal({"Calving ease"}, policies.Rows.Cast(Of DataRow).Select(Function(r) r("Name").ToString()))
            End Using
        End Using
        Assert.Equal(3.0, CDbl(herd.Scalar("SELECT T.MaxVal FROM BreedPolicies P, BreedPolicyTraits T WHERE P.ID=T.PolicyID AND P.Name='Calving ease' AND T.TraitNum=" & traitNum)))
        Assert.Equal(20L, CLng(herd.Scalar("SELECT Count(*) FROM BreedPolicyTraits")))
    End Sub

    ''' <summary>Opens the editor on a new policy of that name.</summary>
    Private Shared Function NewPolicy(name As String) As xfrmTraits
        Dim frm As New xfrmTraits(Nothing)
        frm.Show()
        frm.Controls.Find("xtxtName", True)(0).Text = name
        DirectCast(frm.Controls.Find("xbtnAdd", True)(0), Button).PerformClick()
        Application.DoEvents()
        Return frm
    End Function

    ' Include ticked with the mouse in the trait grid stays when a weight is then chosen in the side panel.
    <Fact>
    Public Sub IncludeTickedInTheGridStaysWhenAWeightIsChosenInThePanel()
        Dim herd As New TestHerd
        Using frm = NewPolicy("Panel")
            CalculateMatingsTests.ClickCell(frm, "xGCTraits", "colUsed", 1)
            Dim weight = DirectCast(frm.Controls.Find("xluPriority", True)(0), ComboBox)
            weight.SelectedIndex = weight.FindStringExact("High")
            Dim row = MainWindowTests.Grid(frm, "xGCTraits").GetDataRow(1)
            Assert.True(CBool(row("Used")))
            Assert.Equal(2, CInt(row("Priority")))
        End Using
    End Sub

    ' Numbers typed into the side panel's boxes and left with Tab reach the trait's row: a one-key
    ' maximum; then 70 in the maximum's "% <" box, which sets the maximum aim to the value that
    ' 30% of the cows reach (1.0 of CE Dir's 1.0, 2.0, 4.0) and leaves the minimum alone.
    <Fact>
    Public Sub NumbersTypedIntoThePanelReachTheTraitsRow()
        Dim herd As New TestHerd
        herd.Sync()
        Using frm = NewPolicy("Typed")
            Dim type = Sub(name As String, text As String)
                           Dim box = frm.Controls.Find(name, True)(0)
                           box.Select()
                           box.Controls.OfType(Of TextBox).Single().Text = text
                           frm.SelectNextControl(box, True, True, True, True)
                       End Sub
            Dim row = MainWindowTests.Grid(frm, "xGCTraits").GetDataRow(0)
            type("xnumMax", "3")
            Assert.Equal(3.0, CDbl(row("MaxVal")))
            type("xnumMaxPersentile", "70")
            Assert.Equal(1.0, CDbl(row("MaxVal")))
            Assert.Equal(0.0, CDbl(row("MinVal")))
        End Using
    End Sub

    ' When every cow has the same value the spread is 0, so no Std is worked out: the editor can
    ' be resized, and its limits then reach the trait's row.
    <Fact>
    Public Sub TheEditorOfATraitWithoutSpreadCanBeResized()
        Dim herd As New TestHerd(hostSql:="UPDATE BLUPBreedPlan SET BPCEaseADD=2.0;")
        herd.Sync()
        Using frm = NewPolicy("Even")
            frm.Height += 40
            Assert.Equal(2.0, CDbl(MainWindowTests.Grid(frm, "xGCTraits").GetDataRow(0)("MaxVal")))
        End Using
    End Sub

End Class
