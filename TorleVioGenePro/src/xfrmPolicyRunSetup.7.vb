#Region "Imports"
Imports System.IO
Imports System.Math
Imports System.Globalization
Imports DevExpress.XtraBars
Imports DevExpress.XtraTreeList.Nodes
#End Region

''' <summary>
''' The calculation of a run's matings: the cow-by-bull table (dsCalc), the linear programme that
''' picks the matings, its solution, the results pages and the raw table, and the hand moves.
''' </summary>
Partial Public Class xfrmPolicyRunSetup
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>Error bits that only warn: the pair can still be mated.</summary>
    Private Const WarnOnlyErrors As Integer = 512

#Region "Calculate"

    Private Sub xbtnCalc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles xbtnCalc.Click
        If dsBulls.PolicyRunBulls.Select().Length = 0 Or dsCows.PolicyRunCows.Select().Length = 0 Then
            varGPMain.ShowError(clGPCommonMain.ErrMsgTypes.NoAnimalsInLP)
            Exit Sub
        End If
        If Not lpsolve55.Init(".") Then
            varGPMain.ShowError(clGPCommonMain.ErrMsgTypes.LPSolveLibraryNotFound)
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        Try
            BuildCalc()
            ShowProgressMessage(10)
            If Not SolveMatings() Then Exit Sub
            ShowProgressMessage(11)
            ShowMatings()
            KeepMatings()
            With dsPolicyRun.Tables("PolicyRuns").Rows(0)
                .Item("CalcDate") = Now
                .Item("CalcTicks") = CDbl(Now.Ticks)
            End With
            MatingMoved = False
            Saved = False
            lblModified.Visible = True
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Shows the matings saved with the run (PolicyRunDetails) without solving again: the table is
    ''' worked out as for a calculation and the saved pairs are marked chosen.
    ''' </summary>
    Private Sub ShowSavedMatings()
        If dsDetails.Tables("PolicyRunDetails").Rows.Count = 0 Then Exit Sub
        BuildCalc()
        For Each det As DataRow In dsDetails.Tables("PolicyRunDetails").Rows
            Dim co As Integer = IndexOfAnimal(cows, det("Cow"))
            Dim b As Integer = IndexOfAnimal(bulls, det("Bull"))
            If co >= 0 And b >= 0 Then dsCalc.Calc.Rows(co)("b" & (b + 1) & "ao") = 1
        Next
        ShowMatings()
        ' Showing them writes the same bulls back; nothing has changed since the run was opened.
        dsCows.AcceptChanges()
    End Sub

    ''' <summary>Fills bulls, cows and the cow-by-bull table dsCalc.Calc (one row a cow, b1..b30 the bulls).</summary>
    Private Sub BuildCalc()
        Dim runBulls As New List(Of DataRow)
        Dim runCows As New List(Of DataRow)
        Dim inbreed As New clInbreed

        LoadPolicyTraits()
        bulls.Clear()
        cows.Clear()
        dsCalc.Clear()
        ShowProgressMessage(1)

        ' bulls and cows hold the animals' details in the order of the run's rows; an animal
        ' without details is left out.
        For Each br As DataRow In dsBulls.PolicyRunBulls.Select()
            If runBulls.Count = 30 Then Exit For
            daAnimalDetails.SelectCommand.Parameters(0).Value = br("Animal")
            If daAnimalDetails.Fill(bulls) > 0 Then
                bulls.AnimalDetails.Rows(bulls.AnimalDetails.Rows.Count - 1)("InsemCost") = IIf(IsDBNull(br("InsemCost")), 0, br("InsemCost"))
                runBulls.Add(br)
            End If
        Next
        For Each cr As DataRow In dsCows.PolicyRunCows.Select()
            daAnimalDetails.SelectCommand.Parameters(0).Value = cr("Animal")
            If daAnimalDetails.Fill(cows) > 0 Then runCows.Add(cr)
        Next
        ShowProgressMessage(2)

        Dim policy As New List(Of DataRow)
        For Each t As DataRow In dsResultSummary.BreedPolicyTraits.Rows
            If Not IsDBNull(t("Used")) AndAlso t("Used") Then policy.Add(t)
        Next
        Dim weights() As Decimal = {xnumP1.Value, xnumP2.Value, xnumP3.Value, xnumP4.Value, xnumP5.Value}
        Dim blocked As New HashSet(Of String)
        ' Each trait's own blocks of the settings page, as "TraitNum:L" and "TraitNum:H".
        Dim highLow As New List(Of String)(GetHighLowBlocks().Split(";"c))
        For Each bl As DataRow In dsBlocks.PolicyRunBlocks.Select()
            blocked.Add(bl("Bull") & "_" & bl("Cow"))
        Next

        Using con As OleDb.OleDbConnection = varGPMain.GetNewCon()
            Dim cmd As New OleDb.OleDbCommand("", con)
            Dim relCmd As New OleDb.OleDbCommand("SELECT Relationship FROM AnimalRelationships WHERE BullID=? AND CowID=?", con)
            relCmd.Parameters.Add("BullID", OleDb.OleDbType.Integer)
            relCmd.Parameters.Add("CowID", OleDb.OleDbType.Integer)

            For co As Integer = 0 To cows.AnimalDetails.Rows.Count - 1
                Dim cow As DataRow = cows.AnimalDetails.Rows(co)
                Dim heifer As Boolean = Not NzBool(runCows(co)("Cow"))
                Dim cDB As DataRow = dsCalc.Calc.NewRow()
                cDB("Cow") = cow("Animal")
                cDB("Mated") = False

                For b As Integer = 0 To bulls.AnimalDetails.Rows.Count - 1
                    Dim bull As DataRow = bulls.AnimalDetails.Rows(b)
                    Dim nStr As String = "b" & (b + 1)
                    Dim errs As Integer = 0

                    ' r: the progeny's inbreeding (%), kept in AnimalRelationships once worked out.
                    relCmd.Parameters(0).Value = bull("Animal")
                    relCmd.Parameters(1).Value = cow("Animal")
                    Dim rel As Object = relCmd.ExecuteScalar()
                    If rel Is Nothing OrElse IsDBNull(rel) Then rel = inbreed.CalcNewInbreedPerc(cmd, cow("Animal"), bull("Animal"), True)
                    cDB(nStr & "r") = rel
                    If xchkInbreed.Checked And rel > xnumInbreeding.Value Then errs = errs Or 1

                    If heifer And Not NzBool(runBulls(b)("UseOnHeifer")) Then errs = errs Or 2
                    If Not heifer And Not NzBool(runBulls(b)("UseOnCow")) Then errs = errs Or 4
                    If blocked.Contains(bull("Animal") & "_" & cow("Animal")) Then errs = errs Or 256
                    If xchkBlockPregnant.Checked And NzBool(runCows(co)("Pregnant")) Then errs = errs Or 2048
                    ' A bull whose breed section ranks below the cow's; a section not ranked is not compared.
                    Dim bullSec As String = bull("PriSection").ToString, cowSec As String = cow("PriSection").ToString
                    If xchkBlockSection.Checked AndAlso SectionRank.ContainsKey(bullSec) AndAlso SectionRank.ContainsKey(cowSec) AndAlso SectionRank(bullSec) < SectionRank(cowSec) Then errs = errs Or 8192
                    ' Myostatin: the share of calves that carry it, from each parent's share passed on;
                    ' the pair is blocked at the chosen share and above (xfrmMyostatinInfo).
                    Dim myoBull As Integer = ConvertMyostatinToPerc(bull("GenomMyostatin"))
                    Dim myoCalf As Double = 100 - (100 - myoBull) * (100 - ConvertMyostatinToPerc(cow("GenomMyostatin"))) / 100
                    If xchkMyostatinPerc.Checked AndAlso IsNumeric(xluMyostatinPerc.EditValue) AndAlso myoCalf >= CDbl(xluMyostatinPerc.EditValue) Then errs = errs Or 16384
                    If xchkMyostatinHeifer.Checked And heifer And myoBull > 0 Then errs = errs Or 32768

                    ' Per policy trait: the progeny's expected value is the mean of its parents' breeding
                    ' values; p is the probability that the progeny lies in the policy's range [MinVal,
                    ' MaxVal], taking it as normal around that mean with the trait's variance (BreedVar)
                    ' when "use the variance" is ticked, else 1 inside the range and 0 outside.
                    ' The pair's LP cost (lp, lower is better) adds per trait, weighted by the trait's
                    ' priority (1 very high .. 5 very low -> the weights P1..P5):
                    '   approach 1, closest to the optimum: |mean - Optimal| / (MaxVal - MinVal)
                    '   approach 2, highest probability:   1 - p
                    Dim probs As New List(Of String)
                    Dim terms As New List(Of String)
                    Dim totalP As Double = 1
                    Dim lp As Double = 0
                    For Each t As DataRow In policy
                        Dim tn As String = "t" & t("TraitNum")
                        If IsDBNull(cow(tn)) Or IsDBNull(bull(tn)) Then
                            errs = errs Or 512
                            totalP = 0
                            probs.Add("0")
                            Continue For
                        End If
                        Dim mean As Double = (cow(tn) + bull(tn)) / 2
                        Dim minVal As Double = t("MinVal"), maxVal As Double = t("MaxVal")
                        Dim sd As Double = 0
                        If xchkVAR.Checked Then sd = Sqrt(Max(varGPMain.GetTraitByDBFieldPos(t("TraitNum")).BreedVar, 0))
                        Dim p As Double
                        If sd > 0 Then
                            p = NormalCDF((maxVal - mean) / sd) - NormalCDF((minVal - mean) / sd)
                        Else
                            p = IIf(mean >= minVal And mean <= maxVal, 1, 0)
                        End If
                        If (xchkMinBreedValue.Checked Or highLow.Contains(t("TraitNum") & ":L")) And mean < minVal Then errs = errs Or 64
                        If (xchkMaxBreedValue.Checked Or highLow.Contains(t("TraitNum") & ":H")) And mean > maxVal Then errs = errs Or 128
                        If xchkMinTraitProp.Checked And p * 100 < xnumMinTraitProp.Value Then errs = errs Or 1024

                        Dim w As Double = weights(Min(Max(CInt(t("Priority")), 1), 5) - 1)
                        Dim term As Double = 0
                        If xchkApproach1.Checked Then term += w * Abs(mean - t("Optimal")) / IIf(maxVal > minVal, maxVal - minVal, 1)
                        If xchkApproach2.Checked Then term += w * (1 - p)
                        lp += term
                        totalP *= p
                        probs.Add(Round(p * 100, 1).ToString(CultureInfo.InvariantCulture))
                        terms.Add(Round(term, 3).ToString(CultureInfo.InvariantCulture))
                    Next
                    If xchkMinTotalPropability.Checked And totalP * 100 < xnumMinTotalPropability.Value Then errs = errs Or 32

                    cDB(nStr & "err") = errs
                    cDB(nStr & "s") = String.Join("*", probs)
                    cDB(nStr & "p") = String.Join("*", terms)
                    cDB(nStr & "i") = Round(totalP * 100, 1)
                    cDB(nStr & "lp") = lp
                    cDB(nStr & "o") = 0
                    cDB(nStr & "ao") = 0
                Next

                ' The bulls the cow may have, best first: the first is her first choice (o); with
                ' "bull not among the first choices" the ones after MaxChoice are blocked.
                Dim order As New List(Of Integer)
                For b As Integer = 1 To bulls.AnimalDetails.Rows.Count
                    If (cDB("b" & b & "err") And Not WarnOnlyErrors) = 0 Then order.Add(b)
                Next
                order.Sort(Function(x, y) CDbl(cDB("b" & x & "lp")).CompareTo(CDbl(cDB("b" & y & "lp"))))
                For k As Integer = 0 To order.Count - 1
                    If k = 0 Then cDB("b" & order(k) & "o") = 1
                    If xchkBlockMaxChoice.Checked And k >= xnumMaxChoice.Value Then cDB("b" & order(k) & "err") = cDB("b" & order(k) & "err") Or 4096
                Next
                dsCalc.Calc.Rows.Add(cDB)
                ShowProgressMessage(3 + Fix(6 * (co + 1) / cows.AnimalDetails.Rows.Count))
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Writes the linear programme (lp_format) and solves it: a binary M{cow}_{bull} for every pair
    ''' without a blocking error; each cow at most one bull (exactly one with "mate every cow"; a
    ''' cow that no bull may have stays unmated);
    ''' each bull at most its MaxMatings; with "use at most this many bulls" a binary U{bull} marks
    ''' a bull used; with "total cost above" the insemination costs are capped. The objective gives
    ''' each mating K less its LP cost, K being more than all costs together, so as many cows as
    ''' can be are mated and, among those, the cheapest pairs chosen. Sets Calc b{n}ao.
    ''' </summary>
    Private Function SolveMatings() As Boolean
        Dim nBulls As Integer = bulls.AnimalDetails.Rows.Count
        Dim nCows As Integer = dsCalc.Calc.Rows.Count
        Dim vars As New List(Of String)
        Dim maxLP As Double = 0
        For Each cDB As DataRow In dsCalc.Calc.Rows
            For b As Integer = 1 To nBulls
                If (cDB("b" & b & "err") And Not WarnOnlyErrors) = 0 Then maxLP = Max(maxLP, cDB("b" & b & "lp"))
            Next
        Next
        Dim K As Double = 1 + nCows * maxLP
        Dim objective As New List(Of String)
        Dim cowRows(nCows - 1) As List(Of String)
        Dim bullRows(nBulls - 1) As List(Of String)
        Dim costRow As New List(Of String)
        For b As Integer = 0 To nBulls - 1
            bullRows(b) = New List(Of String)
        Next
        For co As Integer = 0 To nCows - 1
            Dim cDB As DataRow = dsCalc.Calc.Rows(co)
            cowRows(co) = New List(Of String)
            For b As Integer = 0 To nBulls - 1
                If (cDB("b" & (b + 1) & "err") And Not WarnOnlyErrors) <> 0 Then Continue For
                Dim v As String = "M" & (co + 1) & "_" & (b + 1)
                vars.Add(v)
                objective.Add(Num(K - cDB("b" & (b + 1) & "lp")) & " " & v)
                cowRows(co).Add(v)
                bullRows(b).Add(v)
                costRow.Add(Num(bulls.AnimalDetails.Rows(b)("InsemCost")) & " " & v)
            Next
        Next
        If vars.Count = 0 Then Return True

        Dim lpText As New System.Text.StringBuilder
        lpText.AppendLine("max: " & String.Join(" + ", objective) & ";")
        For co As Integer = 0 To nCows - 1
            If cowRows(co).Count > 0 Then lpText.AppendLine("C" & (co + 1) & ": " & String.Join(" + ", cowRows(co)) & IIf(xchkMateAll.Checked, " = 1;", " <= 1;"))
        Next
        Dim used As New List(Of String)
        For b As Integer = 0 To nBulls - 1
            If bullRows(b).Count = 0 Then Continue For
            Dim runBull As Integer = varGPMain.GetDSItemPos(dsBulls, bulls.AnimalDetails.Rows(b)("Animal"), "Animal", 0)
            Dim maxMatings As Object = dsBulls.PolicyRunBulls.Rows(runBull)("MaxMatings")
            Dim m As Integer = IIf(IsDBNull(maxMatings), nCows, maxMatings)
            If xchkMaxBulls.Checked Then
                lpText.AppendLine("B" & (b + 1) & ": " & String.Join(" + ", bullRows(b)) & " - " & m & " U" & (b + 1) & " <= 0;")
                used.Add("U" & (b + 1))
            Else
                lpText.AppendLine("B" & (b + 1) & ": " & String.Join(" + ", bullRows(b)) & " <= " & m & ";")
            End If
        Next
        If used.Count > 0 Then lpText.AppendLine("MaxBulls: " & String.Join(" + ", used) & " <= " & CInt(xnumMaxBulls.Value) & ";")
        If xchkMaxCost.Checked Then lpText.AppendLine("MaxCost: " & String.Join(" + ", costRow) & " <= " & Num(xnumMaxCost.Value) & ";")
        vars.AddRange(used)
        lpText.AppendLine("bin " & String.Join(", ", vars) & ";")

        Dim lpFile As String = Path.Combine(Path.GetTempPath(), "GenePro" & CurPolicyRunID & ".lp")
        File.WriteAllText(lpFile, lpText.ToString())
        Using f As New xfrmRunLP(lpFile, 0)
            f.ShowDialog(Me)
        End Using
        File.Delete(lpFile)

        If modRunLP.LPResult.LPRes <> lpsolve55.lpsolve_return.OPTIMAL And modRunLP.LPResult.LPRes <> lpsolve55.lpsolve_return.SUBOPTIMAL Then
            varGPMain.ShowError(clGPCommonMain.ErrMsgTypes.OptimalSolutionNotFound)
            Return False
        End If
        For i As Integer = 1 To UBound(modRunLP.LPResult.colNames)
            Dim name As String = modRunLP.LPResult.colNames(i)
            If name Is Nothing OrElse modRunLP.LPResult.values(i) < 0.5 Then Continue For
            Dim idx() As String = name.Substring(1).Split("_"c)
            dsCalc.Calc.Rows(CInt(idx(0)) - 1)("b" & idx(1) & "ao") = 1
        Next
        Return True
    End Function

    ''' <summary>Shows the chosen matings (Calc b{n}ao) on the results pages.</summary>
    Private Sub ShowMatings()
        dsMatingList.Clear()
        dsBullMatings.Clear()
        dsCowMatings.Clear()
        xabgvMatings.BeginDataUpdate()
        xtlBulls.BeginUpdate()
        xtlCows.BeginUpdate()
        AddMatingPair(dsBullMatings, -1, -100, Label41.Text.TrimEnd(":"c))
        AddMatingPair(dsBullMatings, -1, -101, Label42.Text.TrimEnd(":"c))
        AddMatingPair(dsCowMatings, -1, -100, Label43.Text.TrimEnd(":"c))
        AddMatingPair(dsCowMatings, -1, -101, Label44.Text.TrimEnd(":"c))
        Using con As OleDb.OleDbConnection = varGPMain.GetNewCon()
            PostCalcMatings(New OleDb.OleDbCommand("", con), False)
        End Using

        ' The average probability is that of the chosen pairs' total probabilities (i).
        Dim sumP As Double = 0, nP As Integer = 0
        For Each cDB As DataRow In dsCalc.Calc.Rows
            For b As Integer = 1 To bulls.AnimalDetails.Rows.Count
                If cDB("b" & b & "ao") = 1 Then
                    sumP += cDB("b" & b & "i")
                    nP += 1
                End If
            Next
        Next
        lblAvgProp.Text = If(nP > 0, Format(sumP / nP, "0.0"), "")
    End Sub

    ''' <summary>Puts the chosen matings into dsDetails, to be saved with the run: one PolicyRunDetails row a cow and her bull.</summary>
    Private Sub KeepMatings()
        For Each det As DataRow In dsDetails.Tables("PolicyRunDetails").Select()
            det.Delete()
        Next
        For Each cDB As DataRow In dsCalc.Calc.Rows
            For b As Integer = 1 To bulls.AnimalDetails.Rows.Count
                If cDB("b" & b & "ao") = 1 Then
                    Dim det As DataRow = dsDetails.Tables("PolicyRunDetails").NewRow()
                    det("PolicyRunID") = CurPolicyRunID
                    det("Cow") = cDB("Cow")
                    det("Bull") = bulls.AnimalDetails.Rows(b - 1)("Animal")
                    dsDetails.Tables("PolicyRunDetails").Rows.Add(det)
                End If
            Next
        Next
    End Sub

    ''' <summary>The run's policy traits, when the policy's page has not loaded them.</summary>
    Private Sub LoadPolicyTraits()
        If dsResultSummary.BreedPolicyTraits.Rows.Count > 0 AndAlso dsResultSummary.BreedPolicyTraits.Rows(0)("PolicyID") = xluPolicy.EditValue Then Exit Sub
        dsResultSummary.Clear()
        daPolicyTraits.SelectCommand.Parameters(0).Value = xluPolicy.EditValue
        daPolicyTraits.Fill(dsResultSummary)
        varGPMain.LinkBreedAVG(dsResultSummary)
        varGPMain.SortPolicyTraits(dsResultSummary)
    End Sub

    ''' <summary>Standard normal distribution function (erf after Abramowitz and Stegun 7.1.26).</summary>
    Private Shared Function NormalCDF(ByVal z As Double) As Double
        Dim x As Double = Abs(z) / Sqrt(2)
        Dim t As Double = 1 / (1 + 0.3275911 * x)
        Dim erf As Double = 1 - ((((1.061405429 * t - 1.453152027) * t + 1.421413741) * t - 0.284496736) * t + 0.254829592) * t * Exp(-x * x)
        Return IIf(z >= 0, (1 + erf) / 2, (1 - erf) / 2)
    End Function

    Private Shared Function Num(ByVal value As Double) As String
        Return value.ToString("0.######", CultureInfo.InvariantCulture)
    End Function

    Private Shared Function NzBool(ByVal value As Object) As Boolean
        Return Not IsDBNull(value) AndAlso CBool(value)
    End Function

    Private Shared Function IndexOfAnimal(ByVal ds As dsAnimalDetails, ByVal animal As Object) As Integer
        For i As Integer = 0 To ds.AnimalDetails.Rows.Count - 1
            If ds.AnimalDetails.Rows(i)("Animal") = animal Then Return i
        Next
        Return -1
    End Function

#End Region

#Region "Results pages"

    Private Sub xbbiShowResults_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles xbbiShowResults.ItemClick
        xtabMain.SelectedTabPage = xtabResults
    End Sub

    ''' <summary>The raw cow-by-bull table of the calculation, a dialog of this form.</summary>
    Private Sub ShowPolicyRunTable(ByVal sender As Object, ByVal e As EventArgs) Handles xbtnShowRawData.Click
        If dsCalc.Calc.Rows.Count = 0 Then Exit Sub
        Using f As New xfrmPolicyRunTable(Me, dsCalc, bulls, xnumInbreeding.Value)
            f.ShowDialog(Me)
        End Using
    End Sub

    Private Sub xbbiPolicyRunTable_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles xbbiPolicyRunTable.ItemClick
        ShowPolicyRunTable(sender, e)
    End Sub

    ''' <summary>A bull's group footer averages the calves only (not the bull's own rows).</summary>
    Private Sub xabgvMatings_CustomSummaryCalculate(ByVal sender As Object, ByVal e As DevExpress.Data.CustomSummaryEventArgs) Handles xabgvMatings.CustomSummaryCalculate
        Select Case e.SummaryProcess
            Case DevExpress.Data.CustomSummaryProcess.Start
                CustomSummarySum = 0
                CustomSummaryCount = 0
            Case DevExpress.Data.CustomSummaryProcess.Calculate
                Dim r As DataRow = xabgvMatings.GetDataRow(e.RowHandle)
                If r IsNot Nothing AndAlso Not r("Male") AndAlso e.FieldValue IsNot Nothing AndAlso Not IsDBNull(e.FieldValue) Then
                    CustomSummarySum += e.FieldValue
                    CustomSummaryCount += 1
                End If
            Case DevExpress.Data.CustomSummaryProcess.Finalize
                e.TotalValue = IIf(CustomSummaryCount > 0, CustomSummarySum / CustomSummaryCount, DBNull.Value)
        End Select
    End Sub

    Private Sub xbtnExpandAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles xbtnExpandAll.Click
        xabgvMatings.ExpandAllGroups()
        xtlBulls.ExpandAll()
        xtlCows.ExpandAll()
    End Sub

    Private Sub xtbnCollapseAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles xtbnCollapseAll.Click
        xabgvMatings.CollapseAllGroups()
        xtlBulls.CollapseAll()
        xtlCows.CollapseAll()
    End Sub

#End Region

#Region "Moving matings by hand"

    ''' <summary>
    ''' On a calf's row of the matings grid: the right button opens the menu (mating details); the
    ''' left button picks the cow up, to be put on a bull of the bulls tree.
    ''' </summary>
    Private Sub xGVMatings_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles xGVMatings.MouseUp
        Dim r As DataRow = xabgvMatings.GetDataRow(xabgvMatings.FocusedRowHandle)
        drag = False
        If r Is Nothing OrElse r("Male") Then Exit Sub
        lastDamID = r("Animal")
        lastSireID = r("SireID")
        If e.Button = MouseButtons.Right Then
            MatingsMenu.Show(e.Location)
        ElseIf e.Button = MouseButtons.Left Then
            dragDam = r
            drag = True
        End If
    End Sub

    ''' <summary>Mating details: the focused cow's calf by each bull of the mating list.</summary>
    Private Sub MatingsMenu_MenuClick(ByVal sender As Object, ByVal e As EventArgs) Handles MatingsMenu.MenuClick
        Dim co As Integer = IndexOfAnimal(cows, lastDamID)
        If co < 0 Then Exit Sub
        dsMoveMating.Clear()
        For b As Integer = 0 To bulls.AnimalDetails.Rows.Count - 1
            Dim d As Integer = varGPMain.GetDSItemPos(dsMatingList, bulls.AnimalDetails.Rows(b)("Animal"), "Animal", 0)
            If d < 0 Then Continue For
            ' A copy of the cow's details under a key of its own becomes the calf's row.
            Dim calf As DataRow = dsMoveMating.AnimalDetails.NewRow()
            calf.ItemArray = cows.AnimalDetails.Rows(co).ItemArray
            calf("ID") = -(b + 1)
            dsMoveMating.AnimalDetails.Rows.Add(calf)
            SetCalfBreedValues(d, dsMoveMating.AnimalDetails.Rows.Count - 1, True, True)
            calf("Relation") = dsCalc.Calc.Rows(co)("b" & (b + 1) & "r")
            calf("Inbreed") = calf("Relation")
            calf("MyostatinCarrierPerc") = ConvertMyostatinToPerc(calf("GenomMyostatin"))
        Next
        panExactMatings.Visible = True
        splitMatingVert.Visible = True
    End Sub

    Private Sub xbtnHideMove_Click(ByVal sender As Object, ByVal e As EventArgs) Handles xbtnHideMove.Click
        panExactMatings.Visible = False
        splitMatingVert.Visible = False
        dsMoveMating.Clear()
    End Sub

    ''' <summary>
    ''' The left button puts a cow picked up in the matings grid on the bull under the mouse (on
    ''' the "not used" root: unpairs her); the right button on a mated cow offers to unpair her.
    ''' </summary>
    Private Sub xtlBulls_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles xtlBulls.MouseUp
        Dim hit As DevExpress.XtraTreeList.TreeListHitInfo = xtlBulls.CalcHitInfo(e.Location)
        ' A click on a node's expand button only opens or closes the node.
        If hit.HitInfoType = DevExpress.XtraTreeList.HitInfoType.Button Then Exit Sub
        Dim node As TreeListNode = hit.Node
        Dim wasDragging As Boolean = drag
        drag = False
        If node Is Nothing Then Exit Sub
        Dim id As Integer = node.GetValue("ID")
        If e.Button = MouseButtons.Right Then
            xtlBulls.FocusedNode = node
            If IndexOfAnimal(cows, id) >= 0 Then
                lastDamID = id
                xpmMatings.ShowPopup(MousePosition)
            End If
        ElseIf e.Button = MouseButtons.Left Then
            If wasDragging AndAlso dragDam IsNot Nothing AndAlso dragDam.RowState <> DataRowState.Detached AndAlso dragDam.RowState <> DataRowState.Deleted Then
                If id = -101 Then
                    MoveMating(dragDam("Animal"), -1)
                ElseIf IndexOfAnimal(bulls, id) >= 0 Then
                    MoveMating(dragDam("Animal"), id)
                End If
            ElseIf IndexOfAnimal(bulls, id) >= 0 Then
                lastSireID = id
            End If
        End If
    End Sub

    Private Sub xtlCows_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles xtlCows.MouseUp
        Dim node As TreeListNode = xtlCows.CalcHitInfo(e.Location).Node
        drag = False
        If node Is Nothing Then Exit Sub
        Dim id As Integer = node.GetValue("ID")
        If IndexOfAnimal(cows, id) < 0 Then Exit Sub
        lastDamID = id
        xtlCows.FocusedNode = node
        If e.Button = MouseButtons.Right Then xpmMatings.ShowPopup(MousePosition)
    End Sub

    Private Sub xbbiUnpairAni_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles xbbiUnpairAni.ItemClick
        If IndexOfAnimal(cows, lastDamID) >= 0 Then MoveMating(lastDamID, -1)
    End Sub

    ''' <summary>Pairs the cow with the bull (-1: with none) and shows the results again.</summary>
    Private Sub MoveMating(ByVal cowID As Integer, ByVal bullID As Integer)
        Dim co As Integer = IndexOfAnimal(cows, cowID)
        If co < 0 Then Exit Sub
        Dim page As DevExpress.XtraTab.XtraTabPage = xtabMain.SelectedTabPage
        For b As Integer = 0 To bulls.AnimalDetails.Rows.Count - 1
            dsCalc.Calc.Rows(co)("b" & (b + 1) & "ao") = IIf(bulls.AnimalDetails.Rows(b)("Animal") = bullID, 1, 0)
        Next
        ShowMatings()
        KeepMatings()
        xtabMain.SelectedTabPage = page
        MatingMoved = True
        Saved = False
        lblModified.Visible = True
    End Sub

#End Region

End Class
