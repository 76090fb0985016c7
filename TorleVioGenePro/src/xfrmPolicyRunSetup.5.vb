Imports DevExpress.XtraBars

Partial Public Class xfrmPolicyRunSetup
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills the lists the pages pick from (policies, runs, the herd's bulls and cows, traits),
    ''' names the trait columns, and opens the first run; the policy the form was started with is
    ''' the one a new run takes while no run is open.
    ''' </summary>
    Private Sub xfrmPolicyRunSetup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        varGPMain.LoadResStrings("", Me)
        varGPMain.LoadQuickBreedPolicies(dsPolicyList)
        varGPMain.LoadQuickPolicyRuns(dsPolicyRuns)
        varGPMain.LoadQuickAnimals(dsBullList, False, True, True, False, True)
        varGPMain.LoadQuickAnimals(dsCowList, True, False, True, False)
        varGPMain.LoadQuickAnimals(dsQA, True, True, True, True)
        varGPMain.LoadQuickTraitList(dsTraitList)

        ' The myostatin block levels that xfrmMyostatinInfo explains.
        For Each perc As Integer In New Integer() {50, 75}
            Dim r As DataRow = dsGenomPerc.Lists.NewRow()
            r("ID") = perc
            r("Name") = perc
            dsGenomPerc.Lists.Rows.Add(r)
        Next

        ' Column colt{n} shows field t{n}, the trait whose DBFieldPos is n.
        For t As Integer = 1 To 45
            xabgvMatings.Columns.ColumnByName("colt" & t).Visible = False
            xabgvMove.Columns.ColumnByName("colt" & t & "_3").Visible = False
        Next
        For Each trait As clDataProvider.TraitDef In varGPMain.TraitList
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In New DevExpress.XtraGrid.Columns.GridColumn() {xabgvMatings.Columns.ColumnByName("colt" & trait.DBFieldPos), xabgvMove.Columns.ColumnByName("colt" & trait.DBFieldPos & "_3")}
                col.Caption = trait.Code
                col.DisplayFormat.FormatString = "n" & trait.Decimals
                col.Visible = trait.Visible
            Next
        Next

        xnumInbreeding.Value = varGPMain.Settings.MaxRelation
        xluPolicy.EditValue = StartPolicyID
        varGPMain.SelectFirstxLU(xluPolicyRun, dsPolicyRuns)
        If xluPolicyRun.EditValue Is Nothing Then LoadRun(-1)
        ActionStep = 1
        xtabMain_SelectedPageChanged(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Opens the chosen run, after asking to save the changes of the run shown before.
    ''' </summary>
    Private Sub xluPolicyRun_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles xluPolicyRun.EditValueChanged
        If addingNewPolicy OrElse xluPolicyRun.EditValue Is Nothing OrElse IsDBNull(xluPolicyRun.EditValue) Then Exit Sub
        If RunRow() IsNot Nothing AndAlso Not RunRow()("ID").Equals(xluPolicyRun.EditValue) Then AskSave()
        LoadRun(xluPolicyRun.EditValue)
    End Sub

    ''' <summary>
    ''' Fills the run's settings row, bulls, cows, blocked pairs and saved matings (none for
    ''' run -1), shows its settings, and clears the results of the run shown before: the summary
    ''' and the items that work on results follow this run's saved matings only.
    ''' </summary>
    Private Sub LoadRun(ByVal runID As Object)
        CurPolicyRunID = runID
        daPolicyRuns.SelectCommand.Parameters(0).Value = CurPolicyRunID
        daBulls.SelectCommand.Parameters(0).Value = CurPolicyRunID
        daCows.SelectCommand.Parameters(0).Value = CurPolicyRunID
        daBlocks.SelectCommand.Parameters(0).Value = CurPolicyRunID
        daDetails.SelectCommand.Parameters(0).Value = CurPolicyRunID

        dsPolicyRun.Clear()
        daPolicyRuns.Fill(dsPolicyRun)
        dsBulls.Clear()
        daBulls.Fill(dsBulls)
        dsCows.Clear()
        daCows.Fill(dsCows)
        dsBlocks.Clear()
        daBlocks.Fill(dsBlocks)
        For Each r As DataRow In dsBlocks.PolicyRunBlocks.Rows
            r("Description") = xrluAnimal.GetDisplayText(r("Bull")) & " x " & xrluAnimal.GetDisplayText(r("Cow"))
        Next
        dsBlocks.AcceptChanges()
        dsDetails.Clear()
        daDetails.Fill(dsDetails)

        If RunRow() IsNot Nothing Then
            xtxtName.EditValue = RunRow()("Name")
            xluPolicy.EditValue = RunRow()("PolicyID")
            SetHighLowBlocks(RunRow()("HighLowBlocks").ToString)
            ShowRunSettings(RunRow())
        End If

        dsCalc.Clear()
        dsMatingList.Clear()
        dsBullMatings.Clear()
        dsCowMatings.Clear()
        dsEBVs.Clear()
        dsResultSummary.Clear()
        lblMaleUsed.Text = "0" : lblMaleNotUsed.Text = "0" : lblFemaleUsed.Text = "0" : lblFemaleNotUsed.Text = "0"
        lblTotalCost.Text = "0" : lblAvgProp.Text = ""
        ShowSavedMatings()
        EnablePostItems(Nothing, Nothing)
        EnableReports(Nothing, Nothing)

        ShowCounts()
        Saved = True
        lblModified.Visible = False
    End Sub

    ''' <summary>
    ''' Prints the camp card: for every cow of the calculation its bulls, best first by total
    ''' probability (Calc b{n}i), at most ten, each with its error bits, trait probabilities and
    ''' whether it was chosen. The calculation table form calls this too (sender 1, e Nothing).
    ''' </summary>
    Friend Sub xbbiPrintList2_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles xbbiPrintList2.ItemClick
        PrintCampCard(frmShowCrystal.ReportTypes.CampCard)
    End Sub

    ''' <summary>
    ''' The camp card of every cow, or with CampCardNotMated of the cows not mated only.
    ''' </summary>
    Private Sub PrintCampCard(ByVal repType As frmShowCrystal.ReportTypes)
        Dim ds As New dsRepBullSelection
        Dim nBulls As Integer = bulls.AnimalDetails.Rows.Count

        For Each cDB As DataRow In dsCalc.Calc.Rows
            If repType = frmShowCrystal.ReportTypes.CampCardNotMated AndAlso cDB("Mated") = True Then Continue For
            Dim newRow As DataRow = ds.RepBullSelection.NewRow()
            newRow("IDnr") = xrluAnimal2.GetDisplayText(cDB("Cow"))
            Dim order As New List(Of Integer)
            For b As Integer = 1 To nBulls
                order.Add(b)
            Next
            order.Sort(Function(x, y) CDbl(IIf(IsDBNull(cDB("b" & y & "i")), 0, cDB("b" & y & "i"))).CompareTo(CDbl(IIf(IsDBNull(cDB("b" & x & "i")), 0, cDB("b" & x & "i")))))
            For k As Integer = 1 To Math.Min(10, order.Count)
                Dim nStr As String = "b" & order(k - 1)
                newRow("Bull" & k) = xrluAnimal2.GetDisplayText(bulls.AnimalDetails.Rows(order(k - 1) - 1)("Animal"))
                newRow("Error" & k) = cDB(nStr & "err").ToString
                newRow("I" & k) = cDB(nStr & "s").ToString
                newRow("P" & k) = cDB(nStr & "i")
                newRow("S" & k) = Not IsDBNull(cDB(nStr & "ao")) AndAlso cDB(nStr & "ao") = 1
            Next
            ds.RepBullSelection.Rows.Add(newRow)
        Next

        Dim extra As New ArrayList
        extra.Add(xtxtName.Text)
        extra.Add(xluPolicy.Text)
        extra.Add(xnumMaxBulls.Value)
        Dim frm As New frmShowCrystal(repType, CurPolicyRunID, frmShowCrystal.ShowType.Show, , , , ds, extra)
    End Sub

End Class
