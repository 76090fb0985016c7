Imports DevExpress.XtraBars

Partial Public Class xfrmPolicyRunSetup
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Reports "

    ''' <summary>
    ''' The reports of the results can be printed once the run has them.
    ''' </summary>
    Private Sub EnableReports(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles xtabMain.SelectedPageChanged
        For Each item As BarItem In New BarItem() {xbbiPrintMatingList, xbbiPrintMatingListLandscape, xbbiPrintList2, xbbiPrintUnpaired, xbbiPrintSummary}
            item.Enabled = dsCalc.Calc.Rows.Count > 0
        Next
    End Sub

    ''' <summary>
    ''' Reload Saved Matings: the run as saved, with its saved matings, replaces what is on
    ''' screen; changes not saved are lost, after a question.
    ''' </summary>
    Private Sub xbtnReload_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles xbtnReload.Click
        If RunRow() Is Nothing OrElse Not (Saved OrElse varGPMain.Confirm(clGPCommonMain.ConfirmTypes.ReloadPolicyRun)) Then Exit Sub
        LoadRun(CurPolicyRunID)
    End Sub

    ''' <summary>
    ''' Prints the run's breeding policy: its traits with their limits and averages.
    ''' </summary>
    Private Sub xbtnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles xbtnPrint.Click
        Dim extra As New ArrayList
        extra.Add(xluPolicy.Text)
        Dim frm As New frmShowCrystal(frmShowCrystal.ReportTypes.Policy, CurPolicyRunID, frmShowCrystal.ShowType.Show, , , , dsBPTraits, extra)
    End Sub

    Private Sub xbbiPrintMatingList_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles xbbiPrintMatingList.ItemClick
        PrintMatingList(frmShowCrystal.ReportTypes.MatingList, 30, 20)
    End Sub

    Private Sub xbbiPrintMatingListLandscape_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles xbbiPrintMatingListLandscape.ItemClick
        PrintMatingList(frmShowCrystal.ReportTypes.MatingListLandscape, 40, 40)
    End Sub

    ''' <summary>
    ''' Prints the mating list: each bull used with his cows, the animals named by their ID
    ''' number (FarmCode). The trait names and the herd averages (pO), the policy's optimal values
    ''' (pObj) and the breed averages (pB) go by the trait's column: entry n is trait t{n}.
    ''' </summary>
    Private Sub PrintMatingList(ByVal repType As frmShowCrystal.ReportTypes, ByVal maxTraits As Integer, ByVal maxOth As Integer)
        Dim ds As dsAnimalDetails = dsMatingList.Copy()
        For Each r As DataRow In ds.AnimalDetails.Rows
            If r("Animal") > 0 Then r("FarmCode") = xrluAnimal2.GetDisplayText(r("Animal"))
        Next

        Dim names(maxTraits), herd(maxOth), optimal(maxOth), breed(maxOth) As Object
        Dim nTraits As Integer = 0
        For Each trait As clDataProvider.TraitDef In varGPMain.TraitList
            Dim n As Integer = trait.DBFieldPos
            If n <= maxTraits Then
                names(n) = trait.Code
                nTraits = Math.Max(nTraits, n)
            End If
            If n <= maxOth Then
                If trait.HasHerdAvg Then herd(n) = Math.Round(trait.HerdAvg, trait.Decimals)
                If trait.HasBreedAvg Then breed(n) = Math.Round(trait.BreedAvg, trait.Decimals)
                For Each r As DataRow In dsResultSummary.BreedPolicyTraits.Select("Used=True AND TraitNum=" & n)
                    optimal(n) = r("Optimal")
                Next
            End If
        Next

        Dim extra As New ArrayList
        extra.Add(xtxtName.Text)
        extra.Add(xluPolicy.Text)
        extra.Add(nTraits)
        For Each values As Object() In New Object()() {names, herd, optimal, breed}
            For i As Integer = 1 To values.Length - 1
                extra.Add(values(i))
            Next
        Next
        Dim frm As New frmShowCrystal(repType, CurPolicyRunID, frmShowCrystal.ShowType.Show, , , , ds, extra)
    End Sub

    Private Sub xbbiPrintUnpaired_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles xbbiPrintUnpaired.ItemClick
        PrintCampCard(frmShowCrystal.ReportTypes.CampCardNotMated)
    End Sub

    ''' <summary>
    ''' Prints the summary of the run: per trait the expected progeny against the policy, the
    ''' numbers of bulls and cows used and not used, and the run's blocked matings.
    ''' </summary>
    Private Sub xbbiPrintSummary_ItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles xbbiPrintSummary.ItemClick, xtbnPrintSummary.Click
        Dim ds As dsBreedPolicyTraits = dsResultSummary.Copy()
        For Each r As DataRow In dsBlocks.PolicyRunBlocks.Rows
            ds.Blocks.AddBlocksRow(xluPolicy.EditValue, r("Description").ToString, "")
        Next

        Dim extra As New ArrayList
        extra.Add(xtxtName.Text)
        extra.Add(xluPolicy.Text)
        extra.Add(lblMaleUsed.Text)
        extra.Add(lblMaleNotUsed.Text)
        extra.Add(lblFemaleUsed.Text)
        extra.Add(lblFemaleNotUsed.Text)
        Dim frm As New frmShowCrystal(frmShowCrystal.ReportTypes.MatingSummary, CurPolicyRunID, frmShowCrystal.ShowType.Show, , , , ds, extra)
    End Sub

#End Region

End Class
