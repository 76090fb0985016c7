' Computes and shows the results of a mating run: per-trait progeny statistics, the bull and cow
' mating trees, the mating list and the charts. PostCalcMatings reads each chosen cow–bull pair
' from dsCalc.Calc, sums every trait's statistics into BreedPolicyTraits, then, unless only
' averages are wanted, fills dsBullMatings, dsCowMatings and dsMatingList (each sire's rows, then
' its calves). ShowCharts turns the trait statistics into chart rows, and FinishCalc ends the grid
' and tree updates, copies each sire group's summary into the sire's first row and counts used and
' unused animals. Row co of dsCalc.Calc is read as cow row co, and columns b1, b2… as bulls rows
' 0, 1….
#Region "Imports"
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Columns
Imports System.Drawing
#End Region

Partial Public Class xfrmPolicyRunSetup
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Adds four male helper rows for a sire; with sortPos 1 to 4 they sort ahead of its calves,
    ''' which SetCalfBreedValues gives sortPos 5.
    ''' </summary>
    Private Sub AddBullMatingRows(sire As Integer)

        Dim TraitNum As Integer

        For i = 1 To 4
            Dim newRow As DataRow = dsMatingList.AnimalDetails.NewAnimalDetailsRow()
            ' Flips the sign of the ID the new row was given, keeping helper rows apart from ID
            ' values of the other sign.
            newRow("ID") = -newRow("ID")
            newRow("SireID") = sire
            newRow("Male") = True
            newRow("sortPos") = i
            ' Gives each of a sire's four rows its own negative animal number, e.g. i = 3 gives
            ' -3000.
            newRow("Animal") = (-i) * 1000
            ' Trait columns t1 to t45 start empty; row 1 is later filled with the group averages
            ' by CopySireAverages.
            For t = 1 To 45
                newRow("t" & t) = DBNull.Value
            Next
            newRow("MyostatinCarrierPerc") = System.DBNull.Value
            newRow("Relation") = System.DBNull.Value
            newRow("Inbreed") = System.DBNull.Value

            ' Only the second row holds the targets: each policy trait's Optimal goes into the
            ' column named by its TraitNum, so TraitNum 7 fills t7.
            If i = 2 Then
                Dim r As DataRow
                For iRow As Integer = 0 To dsResultSummary.BreedPolicyTraits.Rows.Count - 1
                    r = dsResultSummary.BreedPolicyTraits.Rows(iRow)
                    TraitNum = r("TraitNum")
                    newRow("t" & TraitNum) = r("Optimal")
                Next
            End If
            dsMatingList.AnimalDetails.Rows.Add(newRow)
        Next

    End Sub

    ''' <summary>
    ''' For each sire, copies the grid's group summary values for trait columns into that sire's
    ''' first helper row (sortPos 1), so the row shows the averages of its group.
    ''' </summary>
    Private Sub CopySireAverages()

        xabgvMatings.BeginDataUpdate()

        Dim r As DataRow
        Dim row As Integer
        ' Integer.MinValue marks that no sire has been handled yet; afterwards it stops a sire's
        ' rows from being copied into twice.
        Dim oldSireID As Integer = Integer.MinValue
        Dim parentRow As Integer
        Dim summary As Collections.Hashtable
        Dim summaryItem As GridGroupSummaryItem
        Dim summaryValue As DictionaryEntry

        ' Walks the grid's rows in display order; rows without a data row give Nothing and are
        ' skipped.
        For row = 0 To xabgvMatings.RowCount - 1

            r = xabgvMatings.GetDataRow(row)
            If Not r Is Nothing Then
                If r("Male") And r("sortPos") = 1 And oldSireID <> r("SireID") Then
                    'this is the first row of the mating list for this bull
                    parentRow = xabgvMatings.GetParentRowHandle(row)
                    ' Summaries exist only when the row sits in a group; otherwise oldSireID is
                    ' left as it was.
                    If xabgvMatings.IsGroupRow(parentRow) Then
                        summary = xabgvMatings.GetGroupSummaryValues(parentRow)

                        'get the average for this new bull
                        For Each summaryValue In summary
                            summaryItem = summaryValue.Key
                            ' Only summaries on trait columns (field names beginning with t, such
                            ' as t12) are copied.
                            If Mid$(summaryItem.FieldName, 1, 1) = "t" Then
                                r.Item(summaryItem.FieldName) = summaryValue.Value
                            End If
                        Next

                        oldSireID = r("SireID")
                    End If
                End If
            End If
        Next

        xabgvMatings.EndDataUpdate()
    End Sub


    Private Sub PostCalcMatings(ByRef cmd As OleDb.OleDbCommand, ByVal OnlyAverages As Boolean)

        Dim co As Integer
        Dim b As Integer
        Dim i, d, sc As Integer
        Dim t As Integer
        Dim ebvAv As Double
        Dim nStr As String
        Dim arrTemp As String
        Dim pStr() As String
        Dim traitPos As Integer
        Dim cDB As DataRow
        Dim cow As DataRow
        Dim r As DataRow
        Dim bFound As Boolean
        Dim oNegPos, avPos As Integer
        Dim avSum, temp As Double
        Dim cowPos As Integer
        Dim relValue As Object
        Dim bull As DataRow
        avSum = 0
        bull = Nothing

        ' Clears every trait's running totals before the pairs are summed again.
        For iRow As Integer = 0 To dsResultSummary.BreedPolicyTraits.Rows.Count - 1
            r = dsResultSummary.BreedPolicyTraits.Rows(iRow)
            r("ebvs") = ""
            r("ProgenyAvg") = 0
            r("Count") = 0
            r("NumBelow") = 0
            r("NumInRange") = 0
            r("NumAbove") = 0
            r("AvgProp") = 0
            r("PropCnt") = 0
        Next

        For co = 0 To cows.AnimalDetails.Rows.Count - 1
            cDB = dsCalc.Calc.Rows(co)
            'Reset the mated variable
            cDB("Mated") = False
            For b = 0 To bulls.AnimalDetails.Rows.Count - 1
                nStr = "b" & (b + 1)
                ' An ao value of 1 marks a pair chosen by the calculation; b3ao, for example,
                ' refers to bulls row 2.
                If cDB(nStr & "ao") = 1 Then


                    'This cow-bull pair was calculated
                    cDB("Mated") = True

                    'get the data rows of this cow and bull
                    cow = cows.AnimalDetails.Rows(co)
                    bull = bulls.AnimalDetails.Rows(b)

                    ' The pair's s column is split on '*'; piece k belongs to the k-th used trait,
                    ' because oNegPos moves on only for traits marked Used.
                    pStr = Split(cDB(nStr & "s"), "*")
                    ' Each chosen pair adds its bull's InsemCost, so a bull used on three cows is
                    ' counted three times in the total cost.
                    avSum = avSum + bull.Item("InsemCost")

                    oNegPos = 0
                    'loop thru all traits
                    For iRow As Integer = 0 To dsResultSummary.BreedPolicyTraits.Rows.Count - 1
                        r = dsResultSummary.BreedPolicyTraits.Rows(iRow)
                        t = r("TraitNum")

                        If iRow = 24 Then avPos = -1
                        ebvAv = -1000000

                        ' When either parent lacks this trait, ebvAv stays at -1000000, and the
                        ' pair is left out of ebvs, ProgenyAvg, Count and the range counts.
                        If Not IsDBNull(cow("t" & t)) And Not IsDBNull(bull("t" & t)) Then
                            'Progeny are avg of parent ebvs
                            ebvAv = 1 / 2 * (cow("t" & t) + bull("t" & t))
                        Else
                            ebvAv = ebvAv
                        End If

                        If ebvAv <> -1000000 Then
                            ' ebvs collects the progeny values as text like "2;4;" for the spread
                            ' worked out below.
                            r("ebvs") = r("ebvs") & ebvAv & ";"
                            r("ProgenyAvg") = r("ProgenyAvg") + ebvAv
                            r("Count") = r("Count") + 1
                        End If

                        If r("Used") Then
                            ' A missing value falls in no range count but still uses up its piece
                            ' of pStr.
                            If ebvAv = -1000000 Then
                            ElseIf ebvAv < r("MinVal") Then
                                r("NumBelow") = r("NumBelow") + 1
                            ElseIf ebvAv > r("MaxVal") Then
                                r("NumAbove") = r("NumAbove") + 1
                            Else
                                r("NumInRange") = r("NumInRange") + 1
                            End If

                            Try
                                ' A missing or non-numeric piece throws and is ignored, so PropCnt
                                ' counts only the pieces that were added and the later average
                                ' divides by that.
                                r("AvgProp") = r("AvgProp") + pStr(oNegPos)
                                r("PropCnt") = r("PropCnt") + 1
                            Catch ex As Exception
                            End Try

                            oNegPos = oNegPos + 1
                        End If
                    Next

                End If
            Next
        Next

        'Add total cost to entry header string
        lblTotalCost.Text = Fix(avSum)

        ShowProgressMessage(12)


        For iRow As Integer = 0 To dsResultSummary.BreedPolicyTraits.Rows.Count - 1
            r = dsResultSummary.BreedPolicyTraits.Rows(iRow)

            ' If no TraitList entry has this DBFieldPos, traitPos keeps the value from the
            ' previous trait row (0 for the first).
            For i = 0 To UBound(varGPMain.TraitList)
                'Set ID to the trait code position
                If varGPMain.TraitList(i).DBFieldPos = r("TraitNum") Then
                    traitPos = i
                    Exit For
                End If
            Next

            If r("Count") > 0 Then
                'Averages
                r("ProgenyAvg") = Math.Round(r("ProgenyAvg") / r("Count"), varGPMain.TraitList(traitPos).Decimals)

                'Var
                'Remove ; at end of ebvs
                pStr = Split(Mid(r("ebvs"), 1, Len(r("ebvs")) - 1), ";")
                ' ProgenyVar is the population standard deviation around the rounded mean: "2;4;"
                ' gives mean 3, temp 1 + 1 = 2 and sqrt(2 / 2) = 1; the trailing ';' is cut before
                ' Split so no empty piece is read.
                temp = 0
                For d = 0 To UBound(pStr)
                    temp = temp + ((pStr(d) - r("ProgenyAvg")) ^ 2)
                Next

                r("ProgenyVar") = Math.Round(Math.Sqrt(temp / r("Count")), varGPMain.TraitList(traitPos).Decimals)
            Else
                r("ProgenyAvg") = 0
                r("ProgenyVar") = 0
            End If

            If r("PropCnt") > 0 Then
                ' AvgProp is the mean of the summed pieces, rounded to one decimal.
                r("AvgProp") = Math.Round(r("AvgProp") / r("PropCnt"), 1)
            Else
                r("AvgProp") = 0
            End If

        Next

        If OnlyAverages = False Then

            ShowProgressMessage(13)

            ' Builds the bull tree: used bulls hang under root -100 with their cows below them,
            ' unused bulls under root -101.
            For b = 0 To bulls.AnimalDetails.Rows.Count - 1
                bFound = False
                bull = bulls.AnimalDetails.Rows(b)

                'Loop through cows to see if this bull is used
                For c As Integer = 0 To cows.AnimalDetails.Rows.Count - 1
                    sc = -1
                    cDB = dsCalc.Calc.Rows(c)

                    If cDB("b" & (b + 1) & "ao") = 1 Then
                        ' First mated cow found for this bull: the bull's node, its details row in
                        ' dsMatingList and its four helper rows are added once.
                        If Not bFound Then
                            'Add a new row here for this bull with all average values
                            AddMatingPair(dsBullMatings, -100, bull("Animal"), xrluAnimal2.GetDisplayText(bull("Animal")))

                            'Get these values from the dsMatingList NB!

                            daAnimalDetails.SelectCommand.Parameters(0).Value = bull("Animal")
                            ' The filled row is then taken as the last row of AnimalDetails, so
                            ' this fill must append the bull's row at the end.
                            daAnimalDetails.Fill(dsMatingList)

                            'Get data row of added mating pair
                            r = dsMatingList.AnimalDetails.Rows(dsMatingList.AnimalDetails.Rows.Count - 1)
                            r("SireID") = bull("Animal")
                            r("MyostatinCarrierPerc") = ConvertMyostatinToPerc(r("GenomMyostatin"))
                            r = Nothing

                            ' The helper rows follow the bull's own row, before any calf rows are
                            ' added.
                            AddBullMatingRows(bull("Animal"))
                        End If

                        'Add cow
                        AddMatingPair(dsBullMatings, bull("Animal"), cDB("Cow"), xrluAnimal2.GetDisplayText(cDB("Cow")))
                        ' Each mated cow hangs under the bull node, whose ID is the bull's Animal.
                        bFound = True
                    End If

                Next

                If bFound = False Then
                    'Show in the tree as an option
                    AddMatingPair(dsBullMatings, -101, bull("Animal"), xrluAnimal2.GetDisplayText(bull("Animal")))
                End If
            Next

            ' Builds the cow tree and turns each mated cow's row in dsMatingList into the row of
            ' her calf.
            For co = 0 To cows.AnimalDetails.Rows.Count - 1

                cDB = dsCalc.Calc.Rows(co)
                sc = -1

                ' If several bulls are marked for one cow, sc ends on the last of them.
                For b = 0 To bulls.AnimalDetails.Rows.Count - 1
                    If cDB("b" & (b + 1) & "ao") = 1 Then
                        sc = b
                    End If
                Next

                'toggle bull used info on cows dataset
                cowPos = varGPMain.GetDSItemPos(dsCows, cDB("Cow"), "Animal", 0)
                ' BullUsed starts as -1 and is replaced below by the sire's Animal when the cow is
                ' mated.
                dsCows.PolicyRunCows.Rows(cowPos)("BullUsed") = -1

                arrTemp = ""
                If sc > -1 Then
                    bull = bulls.AnimalDetails.Rows(sc)
                    ' A mated cow's tree text gets the bull's name in brackets.
                    arrTemp = " (" & xrluAnimal2.GetDisplayText(bull("Animal")) & ")"
                End If

                'Add cow
                AddMatingPair(dsCowMatings, IIf(sc > -1, -100, -101), cDB("Cow"), xrluAnimal2.GetDisplayText(cDB("Cow")) & arrTemp)

                If sc > -1 Then

                    'Populate the dsMatingList with all the details
                    daAnimalDetails.SelectCommand.Parameters(0).Value = cDB("Cow")
                    ' The cow's details are appended as the last row, which SetCalfBreedValues
                    ' then turns into the calf row.
                    daAnimalDetails.Fill(dsMatingList)

                    'Get the position of the bull in the mating list
                    d = varGPMain.GetDSItemPos(dsMatingList, bull("Animal"), "Animal", 0)

                    ' d is the position of the bull's row loaded in the bull loop above; the calf
                    ' row is put under that sire with sortPos 5.
                    SetCalfBreedValues(d, dsMatingList.AnimalDetails.Rows.Count - 1, True, False)

                    'Get relationship and add that to the row
                    r = dsMatingList.AnimalDetails.Rows(dsMatingList.AnimalDetails.Rows.Count - 1)
                    'Get the calf details and set the relationship values there
                    cmd.CommandText = "SELECT Relationship FROM AnimalRelationships WHERE CowID=" & CLng(r("Animal")) & " AND BullID=" & CLng(r("SireID"))
                    ' The calf row still holds the cow's Animal, so the query looks up the cow and
                    ' the sire just set; ExecuteScalar gives Nothing when no row matches, which is
                    ' stored as 0.
                    relValue = cmd.ExecuteScalar
                    r("Relation") = IIf(relValue Is Nothing, 0, relValue)
                    r("MyostatinCarrierPerc") = ConvertMyostatinToPerc(r("GenomMyostatin"))

                    cowPos = varGPMain.GetDSItemPos(dsCows, r("Animal"), "Animal", 0)
                    ' A negative position skips the BullUsed update.
                    If cowPos >= 0 Then
                        dsCows.PolicyRunCows.Rows(cowPos)("BullUsed") = r("SireID")
                    End If

                End If

            Next

            ShowProgressMessage(16)
            ShowCharts()

            ShowProgressMessage(17)
            ' FinishCalc ends the batched grid and tree updates and runs only on this full path.
            FinishCalc()
        End If

    End Sub

    ''' <summary>
    ''' Ends the batched updates, refreshes both trees, copies the sire averages and shows the
    ''' results tab.
    ''' </summary>
    Private Sub FinishCalc()

        xabgvMatings.EndDataUpdate()
        xabgvMatings.ExpandAllGroups()
        ' Groups are expanded and summaries recalculated so GetGroupSummaryValues in
        ' CopySireAverages reads current values.
        xabgvMatings.UpdateSummary()
        xtlBulls.EndUpdate()
        xtlCows.EndUpdate()

        ' The matings tab is shown and DoEvents run before CopySireAverages, so the grid's pending
        ' updates are processed before its rows and summaries are read.
        xtabMain.SelectedTabPage = xtabMatings

        xtlBulls.RefreshDataSource()
        xtlCows.RefreshDataSource()

        System.Windows.Forms.Application.DoEvents()
        CopySireAverages()

        ' Focuses, expands and scrolls to the first root of each tree; both trees need at least
        ' one root node here.
        xtlBulls.SetFocusedNode(xtlBulls.Nodes(0))
        xtlBulls.Nodes(0).Expanded = True
        xtlBulls.TopVisibleNodeIndex = 0
        xtlCows.SetFocusedNode(xtlCows.Nodes(0))
        xtlCows.Nodes(0).Expanded = True
        xtlCows.TopVisibleNodeIndex = 0

        UpdateUsedNumbers()

        xtabMain.SelectedTabPage = xtabResults


    End Sub

    Private Sub UpdateUsedNumbers()
        ' The counts take the first root of each tree as the used animals and the second as the
        ' unused ones.
        lblMaleUsed.Text = xtlBulls.Nodes(0).Nodes.Count
        lblMaleNotUsed.Text = xtlBulls.Nodes(1).Nodes.Count
        lblFemaleUsed.Text = xtlCows.Nodes(0).Nodes.Count
        lblFemaleNotUsed.Text = xtlCows.Nodes(1).Nodes.Count
    End Sub

    ''' <summary>
    ''' Rebuilds dsEBVs.XYChart with, per trait, the optimal value, progeny average, herd average
    ''' and (without EBV indexes) breed average, each scaled by the trait's GraphFactor.
    ''' </summary>
    Private Sub ShowCharts()
        Dim r As DataRow, newrow As DataRow
        Dim b, i As Integer
        Dim genericFactor As Double

        dsEBVs.Clear()

        For b = 1 To dsResultSummary.BreedPolicyTraits.Rows.Count
            ' Add 2 rows of information for each trait:

            ' Optimal and progeny average EBV
            r = dsResultSummary.BreedPolicyTraits.Rows(b - 1)
            ' Every TraitList entry with this DBFieldPos adds rows; the loop does not stop at the
            ' first match.
            For i = 0 To UBound(varGPMain.TraitList)
                If r("TraitNum") = varGPMain.TraitList(i).DBFieldPos Then
                    genericFactor = varGPMain.TraitList(i).GraphFactor

                    newrow = dsEBVs.XYChart.NewXYChartRow
                    newrow.Item("SeriesName") = colOptimal.Caption
                    newrow.Item("XStr") = varGPMain.TraitList(i).Code
                    newrow.Item("Y") = r("Optimal") * genericFactor
                    ' With EBV indexes, Y2 is set to 100 on these rows.
                    If varGPMain.data.UseEBVIndexes Then
                        newrow.Item("Y2") = 100
                    End If
                    ' SortOrder ViewPos * 4 + 0..3 keeps a trait's bars together in a fixed order:
                    ' ViewPos 3 gives 12, 13, 14 and 15.
                    newrow.Item("SortOrder") = varGPMain.TraitList(i).ViewPos * 4
                    dsEBVs.XYChart.Rows.Add(newrow)

                    newrow = dsEBVs.XYChart.NewXYChartRow
                    newrow.Item("SeriesName") = varGPMain.getResString(364)
                    newrow.Item("XStr") = varGPMain.TraitList(i).Code
                    newrow.Item("Y") = r("ProgenyAvg") * genericFactor
                    If varGPMain.data.UseEBVIndexes Then
                        newrow.Item("Y2") = 100
                    End If
                    newrow.Item("SortOrder") = varGPMain.TraitList(i).ViewPos * 4 + 1
                    dsEBVs.XYChart.Rows.Add(newrow)

                    newrow = dsEBVs.XYChart.NewXYChartRow
                    newrow.Item("SeriesName") = varGPMain.getResString(368)
                    newrow.Item("XStr") = varGPMain.TraitList(i).Code
                    newrow.Item("Y") = varGPMain.TraitList(i).HerdAvg * genericFactor
                    If varGPMain.data.UseEBVIndexes Then
                        newrow.Item("Y2") = 100
                    End If
                    newrow.Item("SortOrder") = varGPMain.TraitList(i).ViewPos * 4 + 2
                    dsEBVs.XYChart.Rows.Add(newrow)

                    ' The breed average row is added only without EBV indexes, leaving slot + 3
                    ' unused then.
                    If varGPMain.data.UseEBVIndexes = False Then
                        newrow = dsEBVs.XYChart.NewXYChartRow
                        newrow.Item("SeriesName") = varGPMain.getResString(369)
                        newrow.Item("XStr") = varGPMain.TraitList(i).Code
                        newrow.Item("Y") = varGPMain.TraitList(i).BreedAvg * genericFactor
                        newrow.Item("SortOrder") = varGPMain.TraitList(i).ViewPos * 4 + 3
                        dsEBVs.XYChart.Rows.Add(newrow)
                    End If
                End If
            Next
        Next

        ' With EBV indexes, every bar series in xchrResultIndexes gets its Y axis shown with a
        ' range of 60 to 140.
        If varGPMain.data.UseEBVIndexes Then
            With xchrResultIndexes.Series
                For b = 0 To .Count - 1
                    With CType(xchrResultIndexes.Series(b).View, DevExpress.XtraCharts.BarSeriesView)
                        With .AxisY
                            .Visible = True
                            .Range.SideMarginsEnabled = True
                            .Range.Auto = True
                            .Range.MaxValue = 140
                            .Range.MinValue = 60
                        End With
                    End With
                Next
            End With
        End If


    End Sub

    ''' <summary>
    ''' Returns value unchanged.
    ''' </summary>
    Private Function SetPersentage(ByVal value As Double) As Double


        SetPersentage = value

    End Function

    ''' <summary>
    ''' Adds a node to a mating tree: id is the animal (or a root: -100 used, -101 not used),
    ''' parent the node it hangs under and text what the tree shows.
    ''' </summary>
    Private Sub AddMatingPair(ByRef ds As dsMatingPairs, ByVal parent As Integer, ByVal id As Integer, ByVal text As String)
        ' The tree is built from Parent links: a cow node's Parent is its bull's Animal, which is
        ' the ID of the bull's node.
        Dim newRow As DataRow = ds.MatingPairs.NewRow()
        newRow("ID") = id
        newRow("Parent") = parent
        newRow("IDnr") = text
        ds.MatingPairs.Rows.Add(newRow)
    End Sub

    ''' <summary>
    ''' Turns the dam's row at damPos of the mating list into the row of her calf by the sire at
    ''' sirePos: the calf's breeding value for each trait is the average of its parents', and
    ''' missing when either parent lacks it. With SetSire the row is also put under the sire
    ''' (SireID, a female row sorted after the sire's own rows); UseMoveList works on dsMoveMating.
    ''' </summary>
    Private Sub SetCalfBreedValues(ByVal sirePos As Integer, ByVal damPos As Integer, ByVal SetSire As Boolean, ByVal UseMoveList As Boolean)
        ' The sire is always read from dsMatingList, even when the calf row is taken from
        ' dsMoveMating.
        Dim sire As DataRow = dsMatingList.AnimalDetails.Rows(sirePos)
        Dim list As dsAnimalDetails = If(UseMoveList, dsMoveMating, dsMatingList)
        Dim calf As DataRow = list.AnimalDetails.Rows(damPos)

        If SetSire Then
            calf("SireID") = sire("Animal")
            calf("Male") = False
            calf("sortPos") = 5
        End If
        ' Values are replaced in place, so a dam with 10 and sire with 20 gives 15, and a second
        ' call on the same row would average with the sire again.
        For t As Integer = 1 To 50
            If IsDBNull(calf("t" & t)) Or IsDBNull(sire("t" & t)) Then
                calf("t" & t) = DBNull.Value
            Else
                calf("t" & t) = (calf("t" & t) + sire("t" & t)) / 2
            End If
        Next
    End Sub

    ''' <summary>
    ''' The share of an animal's offspring that inherit a myostatin mutation from it: none for a
    ''' clean animal (0), half for a carrier (1), all for a double muscled one (2).
    ''' </summary>
    Private Function ConvertMyostatinToPerc(ByVal GenomMyostatin As Object) As Integer
        ' DBNull, Nothing and every code other than 1 or 2 give 0; CInt throws on a value it
        ' cannot convert.
        If IsDBNull(GenomMyostatin) OrElse GenomMyostatin Is Nothing Then Return 0
        Select Case CInt(GenomMyostatin)
            Case 1
                Return 50
            Case 2
                Return 100
            Case Else
                Return 0
        End Select
    End Function

    ''' <summary>
    ''' Shows how far the calculation is: step stepNo of the 17 on the progress bar.
    ''' </summary>
    Private Sub ShowProgressMessage(ByVal stepNo As Integer)
        xPG.Position = stepNo
        lblProgressMessage.Text = stepNo & " / " & xPG.Properties.Maximum
        ' DoEvents lets the bar and label repaint during the long calculation, and also handles
        ' any other pending window messages.
        System.Windows.Forms.Application.DoEvents()
    End Sub

End Class
