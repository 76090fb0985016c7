' The main window of a herd breeding program. On Load it fills captions, lookup lists, settings
' and trait columns. On its first Activated, or after a restart, it may sync from the host, then
' fills the banded animal grid, the averages row, the birth-year ranges and the charts. The flags
' didStart, restart, didLoad, didEmpty and skipYearLoad decide when startup runs and when chart
' reloads are held back. The lastX and lastXIB fields remember the filters of the last
' single-trait and inbreeding loads, so those queries only run again when something changed;
' setting lastStYearIB to -1 forces a reload. Menu actions write to the OleDb database directly
' and then refresh the grid and charts.
Imports TorleVio.GenePro.modGeneral

Partial Public Class xfrmMain
	Inherits DevExpress.XtraEditors.XtraForm

	Private Sub xfrmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

		varGPMain.LoadResStrings("", Me)
		' Captions come from LoadResStrings in four groups: the form itself, the grid bands and
		' columns, the menu items, and the tabs with the chart grids' columns.
		varGPMain.LoadResStrings("", New ArrayList(New Object() {xGBGeneral, xGBExtra, xgbBLUP, colAnimal, colMale, colBirthdate, colDamID, colSireID, colInbreed, colRegNumber, colPriSection}))
		varGPMain.LoadResStrings("", New ArrayList(New Object() {xbmFile, xbmActions, xbmOptions, xbmAbout, xbbiChangeHerd, xbbiCompact, xbbiBackup, xbbiEmptyHerd, xbbiEmptyDatabase, xbbiFExit, xbbiBreedingPolicies, xbbiCalcMatings, xbbiEditAnimals, xbbiCalcInbreeding, xbbiCalcRelationsships, xbbiRecalcRelations, xbciFilterEBVType, xbciFilterEBVs, xbbiManual, xbbiRegistration, xbbiAbout}))
		varGPMain.LoadResStrings("", New ArrayList(New Object() {xtabAnimals, xtabTraitsByYear, xtabAllGraph, xtabGraphSingle, xtabInbreeding, GridBand2, colAverages, colLegend, colX, colNumAnimals, colYMin, colYMid, colYMax, colStdDev, colLegend2, colX2, colNumAnimals2, colYMin2, colYMid2, colYMax2, colStdDev2, xgbInbreeeding, colYear, colNuminYear, colNumInbred, colPercInbred, colAVGInbreed}))
		' The charts' series; the inbreeding ones are named as the table's columns.
		xcSingleTrait.Series(0).Name = varGPMain("cr1_9")
		xcSingleTrait.Series(1).Name = varGPMain("cr1_5")
		xcSingleTrait.Series(2).Name = varGPMain("cr1_11")
		xcIB.Series(0).Name = varGPMain("475")
		xcAvgIB.Series(0).Name = varGPMain("476")
		xcIBDist.Series(0).Name = varGPMain("464")
		xcRel.Series(0).Name = varGPMain("483")
		' RestartOnHerd sets the same title after a herd change.
		Me.Text = varGPMain.appName & " - " & varGPMain.herdName

		varGPMain.LoadQuickTraitList(dsTraitList, False)
		varGPMain.LoadQuickAnimals(dsQA, True, True, True, True)
		' Settings are read before the policy lists are loaded and before the EBV-type check is
		' set from them.
		varGPMain.LoadSettings()
		' If this changes the item's check, its CheckedChanged handler also saves the settings and
		' reloads the policy lists.
		xbciFilterEBVType.Checked = varGPMain.Settings.FilterEBVType
		varGPMain.LoadQuickBreedPolicies(dsPolicyList)
		varGPMain.LoadQuickPolicyRuns(dsPolicyRuns)
		' Selecting a policy fills dsBPTraits through xluPolicies_EditValueChanged. The ShowByYear
		' it calls returns at once, because didLoad stays False until the first Activated.
		varGPMain.SelectFirstxLU(xluPolicies, dsPolicyList)
		varGPMain.SelectFirstxLU(xluPolicyRun, dsPolicyRuns)
		varGPMain.SelectFirstxLU(xluSingleTrait, dsTraitList)

		' The registration saved in GenePro.ini gives the registration date.
		varGPMain.CheckRegistration("", "")
		' The trait columns must exist before the grid is filled, because ApplyAnimalListAvgs and
		' ShowByYear find them by their colt#, cola# and colavg# names.
		SetupBreedingValueColumns()
		chrtTraits.SetChartData(dsChartTraits)
		' This adds the single row of the averages grid. ApplyAnimalListAvgs writes into row 0 and
		' would fail on an empty table.
		dsAverages.AnimalDetails.Rows.Add(dsAverages.AnimalDetails.NewRow())

	End Sub

	''' <summary>
	''' The year ranges span the years of birth of the herd's animals.
	''' </summary>
	Private Sub SetYearRanges()

		Dim dbCom As New OleDb.OleDbCommand("SELECT Min(Year(D.Birthdate)), Max(Year(D.Birthdate)) FROM Animals A, AnimalDetails D WHERE A.ID=D.Animal AND A.HerdID=?", varGPMain.GetNewCon)
		Dim dbRead As OleDb.OleDbDataReader
		Dim firstYear As Integer = Today.Year
		Dim lastYear As Integer = Today.Year

		dbCom.Parameters.Add("HerdID", OleDb.OleDbType.Integer).Value = varGPMain.ActiveDB
		dbRead = dbCom.ExecuteReader()
		' A herd with no birthdates gives NULL for Min. Both years then stay at the current year.
		' Max is NULL only when Min is too.
		If dbRead.Read() AndAlso Not IsDBNull(dbRead.GetValue(0)) Then
			firstYear = dbRead.GetValue(0)
			lastYear = dbRead.GetValue(1)
		End If
		dbRead.Close()
		dbCom.Connection.Close()
		' The end year is set before the start year because the start handler pulls the start down
		' to the end. For example, with an old end of 2015 and a new range of 2018 to 2020,
		' setting the start first would clamp it back to 2015. During startup didLoad is still
		' False, so the handlers these settings fire do not chart anything.
		xnumEndYear.EditValue = lastYear
		xnumStartYear.EditValue = firstYear
		xnumEndYearIB.EditValue = lastYear
		xnumStartYearIB.EditValue = firstYear

	End Sub

	''' <summary>
	''' Runs once when the window is first shown, and again after restart is set: a new herd is
	''' synced from the host first (an existing one when the user agrees), then its animals are
	''' listed.
	''' </summary>
	Private Sub xfrmMain_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

		If didStart = False Or restart = True Then
			' A new herd is synced at the first start; on a restart the user is asked, unless the
			' herd was just emptied or is not the one the data provider reads.
			Dim syncNow As Boolean = (didStart = False And varGPMain.data.IsNewHerd)
			' Both flags are cleared before the sync dialog opens. Closing a modal dialog
			' activates this form again, and the nested Activated must not repeat the startup.
			didStart = True
			restart = False

			If syncNow OrElse (Not didEmpty AndAlso varGPMain.ActiveDB = varGPMain.data.GetHerdID AndAlso varGPMain.Confirm(clGPCommonMain.ConfirmTypes.SyncData)) Then
				Using frm As New xfrmSync
					frm.ShowDialog(Me)
				End Using
				' The sync changes the herd's animals, so the quick animal lists are read again.
				varGPMain.LoadQuickAnimals(dsQA, True, True, True, True)
			End If

			' didEmpty only holds back the sync question for the one restart right after emptying.
			didEmpty = False
			LoadAnimals()
			SetYearRanges()
			' didLoad is set only after the grid and the year ranges are filled. The year handlers
			' fired during SetYearRanges therefore skip charting, and the select-all below charts
			' once.
			didLoad = True
			' Every trait is shown at first.
			xbtnSelectAllTraits_Click(Nothing, Nothing)
		End If

	End Sub

	''' <summary>
	''' Lists the herd's animals in the banded grid, with the averages of the listed animals. Only
	''' the ticked kinds (males, females, breeding bulls) are listed, every animal when none is
	''' ticked, and with the policy-run filter on only the animals of the chosen run.
	''' </summary>
	Private Sub LoadAnimals()

		Dim kinds As String = ""
		Dim filter As String = ""
		' OleDb binds '?' by position. Values are therefore added in the order their placeholders
		' appear in the final text: HerdID, then the ticked kinds, then the run ID twice.
		Dim cmd As New OleDb.OleDbCommand("", oleCon)

		cmd.Parameters.Add("HerdID", OleDb.OleDbType.Integer).Value = varGPMain.ActiveDB
		If xchkMales.Checked Then
			kinds = kinds & " OR D.Male=?"
			cmd.Parameters.Add("Male", OleDb.OleDbType.Boolean).Value = True
		End If
		If xchkFemales.Checked Then
			kinds = kinds & " OR D.Male=?"
			cmd.Parameters.Add("Female", OleDb.OleDbType.Boolean).Value = False
		End If
		If xchkBreedingBulls.Checked Then
			kinds = kinds & " OR D.BreedingBull=?"
			cmd.Parameters.Add("BreedingBull", OleDb.OleDbType.Boolean).Value = True
		End If
		' Mid from position 5 drops the leading " OR ". With Males and Breeding bulls ticked,
		' kinds is " OR D.Male=? OR D.BreedingBull=?" and the filter becomes " AND (D.Male=? OR
		' D.BreedingBull=?)". With Males and Females both ticked, the test is Male=True OR
		' Male=False.
		If kinds <> "" Then filter = " AND (" & Mid(kinds, 5) & ")"
		If xchkPolicyRunFilter.Checked Then
			filter = filter & " AND (A.ID IN (SELECT Animal FROM PolicyRunBulls WHERE PolicyRunID=?) OR A.ID IN (SELECT Animal FROM PolicyRunCows WHERE PolicyRunID=?))"
			' With no run chosen, -1 is passed for both run IDs.
			cmd.Parameters.Add("RunBulls", OleDb.OleDbType.Integer).Value = If(xluPolicyRun.EditValue, -1)
			cmd.Parameters.Add("RunCows", OleDb.OleDbType.Integer).Value = If(xluPolicyRun.EditValue, -1)
		End If
		' The designer's query stays the base; the filters go before its ORDER BY.
		cmd.CommandText = Replace(OleDbSelectCommand1.CommandText, " ORDER BY", filter & " ORDER BY")

		' The set is cleared first so that rows from an earlier filter or herd do not stay next to
		' the new ones.
		dsAnimals.Clear()
		daAnimals.SelectCommand = cmd
		daAnimals.Fill(dsAnimals)
		' The averages row is rebuilt from the refilled grid's summaries.
		ApplyAnimalListAvgs()

	End Sub

	Private Sub xchkMales_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles xchkMales.CheckedChanged, xchkFemales.CheckedChanged, xchkBreedingBulls.CheckedChanged

		' The sex checks also filter the by-year and inbreeding queries, so those views are
		' refreshed too. ShowInbreeding itself skips the work when its remembered filters match.
		LoadAnimals()
		ShowByYear()
		ShowInbreeding()

	End Sub

	Private Sub xchkPolicyRunFilter_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles xchkPolicyRunFilter.CheckedChanged

		' The run lookup can be used only while the run filter is on.
		xluPolicyRun.Enabled = xchkPolicyRunFilter.Checked
		LoadAnimals()

	End Sub

	Private Sub xluPolicyRun_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles xluPolicyRun.EditValueChanged

		' A new run changes the list only while the list is filtered by run.
		If xchkPolicyRunFilter.Checked Then LoadAnimals()

	End Sub

	Private Sub xchkGShowGeneral_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles xchkGShowGeneral.CheckedChanged

		' The animal's column stays in view; Male is the general band's other shown column.
		colMale.Visible = xchkGShowGeneral.Checked
		xGBExtra.Visible = xchkGShowGeneral.Checked

	End Sub

	''' <summary>
	''' ShowByYear shows the ticked traits' columns, and their accuracies while xchkAhowBLUPAcc is
	''' ticked.
	''' </summary>
	Private Sub xclTraits_ItemCheck(ByVal sender As Object, ByVal e As System.EventArgs) Handles xclTraits.ItemCheck, xchkAhowBLUPAcc.CheckedChanged

		' The column visibility changes in ShowByYear are applied to the grid in one data update.
		xabgvMain.BeginDataUpdate()
		ShowByYear()
		xabgvMain.EndDataUpdate()

	End Sub

	Private Sub xbciFilterEBVType_CheckedChanged(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles xbciFilterEBVType.CheckedChanged

		' While ticked, the policy and policy-run lists hold only those of the provider's EBV type.
		varGPMain.Settings.FilterEBVType = xbciFilterEBVType.Checked
		' The setting is saved as soon as it changes, before the lists are read with it.
		varGPMain.SaveSettings(True)
		ReloadPolicies()

	End Sub

	''' <summary>
	''' Works out the inbreeding of each of the herd's animals from its parents and stores it.
	''' </summary>
	Private Sub xbbiCalcInbreeding_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles xbbiCalcInbreeding.ItemClick

		Dim ib As New clInbreed
		' One connection serves the read, the updates and CalcNewInbreedPerc.
		Dim dbCom As New OleDb.OleDbCommand("SELECT ID, DamID, SireID FROM Animals WHERE HerdID=?", varGPMain.GetNewCon)
		Dim updCom As New OleDb.OleDbCommand("UPDATE AnimalDetails SET Inbreed=? WHERE Animal=?", dbCom.Connection)
		Dim anis As New ArrayList
		Dim dbRead As OleDb.OleDbDataReader

		Me.Cursor = Cursors.WaitCursor
		dbCom.Parameters.Add("HerdID", OleDb.OleDbType.Integer).Value = varGPMain.ActiveDB
		dbRead = dbCom.ExecuteReader()
		' All rows are read into memory, and the reader is closed, before any update runs. An open
		' reader would block other commands on the same connection. Every animal here needs
		' integer DamID and SireID values, because GetInt32 does not accept NULL.
		Do While dbRead.Read
			anis.Add(New Integer() {dbRead.GetInt32(0), dbRead.GetInt32(1), dbRead.GetInt32(2)})
		Loop
		dbRead.Close()
		' dbCom is handed to CalcNewInbreedPerc with its HerdID parameter removed.
		dbCom.Parameters.Clear()

		updCom.Parameters.Add("Inbreed", OleDb.OleDbType.Double)
		updCom.Parameters.Add("Animal", OleDb.OleDbType.Integer)
		For Each ani As Integer() In anis
			' The dam is passed before the sire. The value returned is stored as the animal's
			' Inbreed.
			updCom.Parameters(0).Value = ib.CalcNewInbreedPerc(dbCom, ani(1), ani(2), False)
			updCom.Parameters(1).Value = ani(0)
			updCom.ExecuteNonQuery()
		Next
		dbCom.Connection.Close()

		' Forces the inbreeding tab to reload.
		lastStYearIB = -1
		' The grid is reloaded so that its inbreeding column shows the stored values.
		LoadAnimals()
		ShowInbreeding()
		Me.Cursor = Cursors.Default

	End Sub

	''' <summary>
	''' Works out the relationship of each of the herd's bull-cow pairs into AnimalRelationships:
	''' Calculate adds the pairs not there yet, Recalculate All replaces the herd's pairs.
	''' </summary>
	Private Sub xbbiRecalcRelations_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles xbbiRecalcRelations.ItemClick, xbbiCalcRelationsships.ItemClick

		' Both menu items ask the same question before any change is made.
		If varGPMain.Confirm(clGPCommonMain.ConfirmTypes.CalcAllRelationsNow) = False Then Exit Sub

		Dim ib As New clInbreed
		Dim dbCom As New OleDb.OleDbCommand("", varGPMain.GetNewCon)
		Dim dbRead As OleDb.OleDbDataReader
		Dim bulls As New ArrayList
		Dim cows As New ArrayList
		Dim done As New ArrayList

		Me.Cursor = Cursors.WaitCursor
		dbCom.Parameters.Add("HerdID", OleDb.OleDbType.Integer).Value = varGPMain.ActiveDB
		' Recalculate All first deletes every pair whose bull, or whose cow, belongs to the herd.
		' The "done" list read next is then empty.
		If e.Item Is xbbiRecalcRelations Then
			dbCom.CommandText = "DELETE R.* FROM AnimalRelationships R INNER JOIN Animals A ON R.BullID=A.ID WHERE A.HerdID=?"
			dbCom.ExecuteNonQuery()
			dbCom.CommandText = "DELETE R.* FROM AnimalRelationships R INNER JOIN Animals A ON R.CowID=A.ID WHERE A.HerdID=?"
			dbCom.ExecuteNonQuery()
		End If

		dbCom.CommandText = "SELECT R.BullID, R.CowID FROM AnimalRelationships R, Animals A WHERE R.BullID=A.ID AND A.HerdID=?"
		dbRead = dbCom.ExecuteReader()
		Do While dbRead.Read
			' Existing pairs are keyed as "bull_cow". For example, bull 12 with cow 7 gives
			' "12_7". A bull-cow pair that is already stored is skipped below.
			done.Add(dbRead.GetInt32(0) & "_" & dbRead.GetInt32(1))
		Loop
		dbRead.Close()

		dbCom.CommandText = "SELECT A.ID, D.Male FROM Animals A, AnimalDetails D WHERE A.ID=D.Animal AND A.HerdID=?"
		dbRead = dbCom.ExecuteReader()
		Do While dbRead.Read
			' Every animal whose Male flag is not set goes into the cow list.
			If dbRead.GetBoolean(1) Then bulls.Add(dbRead.GetInt32(0)) Else cows.Add(dbRead.GetInt32(0))
		Loop
		dbRead.Close()
		dbCom.Parameters.Clear()

		' With IsRelation set, CalcNewInbreedPerc stores the pair itself.
		For Each bull As Integer In bulls
			For Each cow As Integer In cows
				' The cow is passed first and the bull second, in the same dam-then-sire order as
				' the inbreeding calculation. With 10 bulls and 200 cows there are up to 2000
				' calls.
				If Not done.Contains(bull & "_" & cow) Then ib.CalcNewInbreedPerc(dbCom, cow, bull, True)
			Next
		Next
		dbCom.Connection.Close()

		' Forces the inbreeding tab, whose relationship chart reads these rows, to reload.
		lastStYearIB = -1
		ShowInbreeding()
		Me.Cursor = Cursors.Default

	End Sub

	Private Sub xbbiFExit_ItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles xbbiFExit.ItemClick, xbtnExit.Click

		' The window closes only after the user confirms.
		If varGPMain.Confirm(clGPCommonMain.ConfirmTypes.ExitGeneProNow) Then Me.Close()

	End Sub

	Private Sub xbtnSelectAllTraits_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles xbtnSelectAllTraits.Click

		Dim tp As Integer

		xabgvMain.BeginDataUpdate()
		' The policy-traits check is cleared first, so the trait list is enabled again and the
		' policy's ticks are not applied over the full selection.
		xchkPolicyTraits.Checked = False
		' skipYearLoad makes each ItemCheck's ShowByYear return at once. The list is charted only
		' once, after all the ticks are set. The loop relies on the check list holding one item
		' per row of dsTraitList, in the same order.
		skipYearLoad = True
		For tp = 0 To dsTraitList.Tables(0).Rows.Count - 1
			xclTraits.SetItemChecked(tp, True)
		Next
		' Pending messages are run while skipYearLoad is still set, so any chart reload they
		' trigger returns early.
		Application.DoEvents()
		skipYearLoad = False
		ShowByYear()
		xabgvMain.EndDataUpdate()

	End Sub

	Private Sub xchkPolicyTraits_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles xchkPolicyTraits.CheckedChanged

		Dim t, m, x As Integer

		If xchkPolicyTraits.Checked = True Then
			' Begin and End are both guarded by didLoad, so they stay paired. This handler can run
			' from xluPolicies_EditValueChanged before the first load.
			If didLoad = True Then xabgvMain.BeginDataUpdate()

			skipYearLoad = True
			' Each policy trait ticks or unticks the list item with the same ID, according to its
			' Used flag. Traits that are not in the policy keep their current tick. For example, a
			' policy with trait 3 used and trait 5 unused ticks ID 3 and unticks ID 5.
			For t = 0 To dsBPTraits.Tables(0).Rows.Count - 1
				m = dsBPTraits.Tables(0).Rows(t).Item("TraitNum")
				For x = 0 To xclTraits.ItemCount - 1
					With dsTraitList.Lists.Rows(x)
						If .Item("ID") = m Then
							xclTraits.SetItemChecked(x, CBool(dsBPTraits.Tables(0).Rows(t).Item("Used")))
						End If
					End With
				Next
			Next
			Application.DoEvents()
			skipYearLoad = False
			ShowByYear()
			If didLoad = True Then xabgvMain.EndDataUpdate()
		End If

		' While the policy decides the ticks, the user cannot change them.
		xclTraits.Enabled = Not xchkPolicyTraits.Checked

	End Sub

	Private Sub xtabMain_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles xtabMain.SelectedPageChanged

		' The run filter, general-column and accuracy checks only apply to the animal grid, so
		' they are shown only on that tab.
		xchkPolicyRunFilter.Visible = (e.Page Is xtabAnimals)
		xluPolicyRun.Visible = (e.Page Is xtabAnimals)
		xchkGShowGeneral.Visible = (e.Page Is xtabAnimals)
		xchkAhowBLUPAcc.Visible = (e.Page Is xtabAnimals)

		' ShowByYear charts and ShowInbreeding loads only while their own tab is selected, so a
		' tab change has to call them again.
		If xtabMain.SelectedTabPage Is xtabTraitsByYear Then ShowByYear()
		If xtabMain.SelectedTabPage Is xtabInbreeding Then ShowInbreeding()

		panTraits.Visible = Not (xtabMain.SelectedTabPage Is xtabInbreeding)
		' The single-trait picker replaces the trait list only on the single-trait graph of the
		' traits-by-year tab.
		panSelectSingleTrait.Visible = (xtabMain.SelectedTabPage Is xtabTraitsByYear) And (xtabGraph.SelectedTabPage Is xtabGraphSingle)
		panSelectTraits.Visible = Not panSelectSingleTrait.Visible

	End Sub

	Private Sub xabgvMain_CustomSummaryCalculate(ByVal sender As Object, ByVal e As DevExpress.Data.CustomSummaryEventArgs) Handles xabgvMain.CustomSummaryCalculate

		' The Static locals keep the running total and count between the grid's calls. Start
		' resets them.
		Static total As Double
		Static cnt As Integer

		If e.SummaryProcess = DevExpress.Data.CustomSummaryProcess.Calculate Then
			' Calculation is in progress 
			Dim currentRow As DataRow = xabgvMain.GetDataRow(e.RowHandle)
			' Only rows whose accuracy field is above zero are averaged. The field tN maps to aN,
			' so a column on "t5" checks "a5". For example, values 10, 20 and 30 with accuracies
			' 50, 0 and 80 give (10 + 30) / 2 = 20.
			If currentRow IsNot Nothing AndAlso currentRow("a" & Mid(e.Item.FieldName, 2)) > 0 Then
				' e.FieldValue holds the currently processed row value.
				total += e.FieldValue
				cnt += 1
			End If
		ElseIf e.SummaryProcess = DevExpress.Data.CustomSummaryProcess.Start Then
			' Group summary calculation is starting. Total is initialized to 0 
			cnt = 0
			total = 0
		ElseIf e.SummaryProcess = DevExpress.Data.CustomSummaryProcess.Finalize Then
			' With no counted rows the result is 0. IIf evaluates both branches, but total / cnt
			' is a Double division, so 0 / 0 yields NaN and does not throw.
			e.TotalValue = IIf(cnt = 0, 0, total / cnt)
		End If
	End Sub

	Private Sub xabgvMain_ColumnFilterChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles xabgvMain.ColumnFilterChanged

		' The averages row follows the grid whenever the column filter changes.
		ApplyAnimalListAvgs()

	End Sub

	Private Sub ApplyAnimalListAvgs()

		Dim dr As DataRow
		Dim t As Integer

		dr = dsAverages.Tables(0).Rows(0)
		xGVAvgs.BeginDataUpdate()
		' Each colt# summary is copied, rounded to the trait's decimals, into field t<ViewPos> of
		' the averages row. For example, a trait with ViewPos 3, 1 decimal and a summary of 104.27
		' stores 104.3 in "t3".
		For t = 1 To UBound(varGPMain.TraitList) + 1
			dr("t" & varGPMain.TraitList(t - 1).ViewPos) = Math.Round(xabgvMain.Columns.ColumnByName("colt" & t).SummaryItem.SummaryValue, varGPMain.TraitList(t - 1).Decimals)
		Next
		xGVAvgs.EndDataUpdate()

	End Sub


#Region "TraitsByYear"

	''' <summary>
	''' Shows the columns of the ticked traits in both grids and, on the traits-by-year tab, charts
	''' each ticked trait's minimum, average and maximum by year of birth, one series a trait.
	''' </summary>
	Private Sub ShowByYear()

		Dim t, x, series As Integer
		Dim yr As Decimal
		Dim ticked As New ArrayList
		Dim shown As Boolean
		Dim dr As DataRow
		Dim dbRead As OleDb.OleDbDataReader

		' During a bulk re-tick, or before the first load, column visibility is left unchanged as
		' well.
		If didLoad = False Or skipYearLoad = True Then Exit Sub
		If varGPMain.CheatCheckOK(Nothing) = False Then Exit Sub

		' The check list holds the visible traits in dsTraitList's order, by DBFieldPos.
		For x = 0 To xclTraits.ItemCount - 1
			If xclTraits.GetItemChecked(x) Then ticked.Add(CInt(dsTraitList.Lists.Rows(x).Item("ID")))
		Next

		' Ticked items hold trait IDs, which are matched against each trait's DBFieldPos. Accuracy
		' columns also need the accuracy check.
		For t = 1 To UBound(varGPMain.TraitList) + 1
			shown = ticked.Contains(varGPMain.TraitList(t - 1).DBFieldPos)
			xabgvMain.Columns.ColumnByName("colt" & t).Visible = shown
			xabgvMain.Columns.ColumnByName("cola" & t).Visible = shown And xchkAhowBLUPAcc.Checked
			xGVAvgs.Columns.ColumnByName("colavg" & t).Visible = shown
		Next

		' The database is only queried while the tab is visible. Selecting the tab calls this
		' again.
		If xtabMain.SelectedTabPage Is xtabTraitsByYear Then

			Dim dbCom As New OleDb.OleDbCommand("", varGPMain.GetNewCon)
			Me.Cursor = Cursors.WaitCursor
			dsChartTraits.Clear()
			chrtTraits.BeginUpdate()

			' Series numbers follow the ticked items in list order, starting at 0 on each call.
			For x = 0 To xclTraits.ItemCount - 1
				If xclTraits.GetItemChecked(x) Then
					With dsTraitList.Lists.Rows(x)
						t = .Item("ID")
						' One query runs per ticked trait and year. For example, 3 traits over
						' 2010 to 2019 means 30 queries.
						For yr = xnumStartYear.EditValue To xnumEndYear.EditValue
							' The trait ID is written into the field names, while the herd, year
							' and sex are bound. Only the herd's OwnerAnimal rows with a nonzero
							' value or accuracy count. The sex test is added only when exactly one
							' of Males and Females is ticked, so with both or neither ticked the
							' query covers both sexes.
							dbCom.CommandText = "SELECT Min(D.t" & t & "),Avg(D.t" & t & "),Max(D.t" & t & "), Count(*), StDev(D.t" & t & ") FROM Animals A, AnimalDetails D WHERE " & _
												"A.HerdID=? AND A.ID=D.Animal AND D.OwnerAnimal = TRUE AND (D.t" & t & "<>0 OR D.a" & t & "<>0) AND Year(D.Birthdate)=?" & _
												IIf(xchkActive.Checked = True, " AND D.Active=True", "") & _
												IIf(xchkMales.Checked <> xchkFemales.Checked, " AND D.Male=?", "")
							dbCom.Parameters.Clear()
							dbCom.Parameters.Add("HerdID", OleDb.OleDbType.Integer).Value = varGPMain.ActiveDB
							dbCom.Parameters.Add("Yr", OleDb.OleDbType.Integer).Value = CInt(yr)
							If xchkMales.Checked <> xchkFemales.Checked Then dbCom.Parameters.Add("Male", OleDb.OleDbType.Boolean).Value = xchkMales.Checked
							dbRead = dbCom.ExecuteReader()
							' An aggregate query returns one row even when no animal matches. The
							' NULL minimum, average, maximum and deviation are then stored as 0,
							' with a count of 0.
							If dbRead.Read = True Then
								dr = dsChartTraits.ChartData.NewChartDataRow
								dr("Series") = series
								dr("Legend") = .Item("Code")
								dr("X") = yr
								dr("YMin") = IIf(IsDBNull(dbRead.GetValue(0)), 0, dbRead.GetValue(0))
								dr("YMid") = IIf(IsDBNull(dbRead.GetValue(1)), 0, dbRead.GetValue(1))
								dr("YMax") = IIf(IsDBNull(dbRead.GetValue(2)), 0, dbRead.GetValue(2))
								dr("NumAnimals") = dbRead.GetValue(3)
								dr("StdDev") = IIf(IsDBNull(dbRead.GetValue(4)), 0, dbRead.GetValue(4))
								dsChartTraits.ChartData.Rows.Add(dr)
							End If
							dbRead.Close()
						Next
						chrtTraits.Legend(series) = .Item("Code")
						' The policy's guidelines for this trait, drawn when asked for.
						For Each bp As DataRow In dsBPTraits.BreedPolicyTraits.Select("TraitNum=" & t)
							chrtTraits.PolicyRange(series, ucChart.PolicyValType.Minimum) = bp("MinVal")
							chrtTraits.PolicyRange(series, ucChart.PolicyValType.Optimal) = bp("Optimal")
							chrtTraits.PolicyRange(series, ucChart.PolicyValType.Maximum) = bp("MaxVal")
						Next
						series += 1
					End With
				End If
			Next

			' The chart is told how many series were filled before its update ends.
			chrtTraits.NumSeries = series
			chrtTraits.EndUpdate()
			dbCom.Connection.Close()
			xGVTraitsByYear.BestFitColumns()
			Me.Cursor = Cursors.Default

		End If

		' The single-trait chart is refreshed as well. Its own comparison with the remembered
		' filters decides whether it queries again.
		xluSingleTrait_EditValueChanged(Nothing, Nothing)

	End Sub

	''' <summary>
	''' Points colt#, cola# and cols# at the tN, aN and sN fields of TraitList(# - 1), N being its
	''' DBFieldPos, captioned with its code and shown in ViewPos order; numbers past the trait
	''' list stay hidden. The averages grid gets a colavg# column on t&lt;ViewPos&gt;, the field
	''' ApplyAnimalListAvgs fills.
	''' </summary>
	Private Sub SetupBreedingValueColumns()

		Dim t As Integer
		Dim col As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn

		' The averages band keeps its first column. Columns from an earlier setup are removed from
		' the last one down, so removing one does not shift the indices still to be visited.
		xgbBLUP.Columns.Clear()
		For t = GridBand2.Columns.Count - 1 To 1 Step -1
			xGVAvgs.Columns.Remove(GridBand2.Columns(t))
			GridBand2.Columns.RemoveAt(t)
		Next

		' Every prepared trait column is hidden first. Only those returned by AddTraitColumns are
		' set up below.
		For t = 1 To MaxTraits
			For Each prefix As String In New String() {"colt", "cola", "cols"}
				xabgvMain.Columns.ColumnByName(prefix & t).Visible = False
			Next
		Next

		' AddTraitColumns returns the column numbers it used. Each number t is the 1-based index
		' into TraitList.
		For Each t In varGPMain.AddTraitColumns(xabgvMain, xgbBLUP, New String() {"colt", "cola", "cols"})
			With varGPMain.TraitList(t - 1)
				col = xabgvMain.Columns.ColumnByName("colt" & t)
				col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
				' With 2 decimals the format is "n2", so a value like 1234.5 shows as 1,234.50 in
				' the current culture. The summary uses the same format.
				col.DisplayFormat.FormatString = "n" & .Decimals
				col.SummaryItem.DisplayFormat = "{0:n" & .Decimals & "}"

				col = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
				col.Name = "colavg" & t
				col.FieldName = "t" & .ViewPos
				col.Caption = .Code
				col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
				col.DisplayFormat.FormatString = "n" & .Decimals
				xGVAvgs.Columns.Add(col)
				GridBand2.Columns.Add(col)
			End With
		Next

	End Sub

	Private Sub xluPolicies_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles xluPolicies.EditValueChanged

		' The policy's traits give the trait ticks and the chart's guidelines.
		dsBPTraits.Clear()
		' With no policy chosen, dsBPTraits stays empty, so no guidelines are drawn and the policy
		' ticks change nothing.
		If xluPolicies.EditValue IsNot Nothing Then
			daBPTraits.SelectCommand.Parameters(0).Value = xluPolicies.EditValue
			daBPTraits.Fill(dsBPTraits)
			varGPMain.SortPolicyTraits(dsBPTraits)
			varGPMain.LinkBreedAVG(dsBPTraits)
		End If

		' When the policy decides the ticks, they are applied again and that handler charts.
		' Otherwise only the guidelines can change, so the view is simply refreshed.
		If xchkPolicyTraits.Checked Then
			xchkPolicyTraits_CheckedChanged(Nothing, Nothing)
		Else
			ShowByYear()
		End If

	End Sub


	Private Sub xnumStartYear_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles xnumStartYear.EditValueChanged

		' A start later than the end is pulled back to the end. For example, with an end of 2015,
		' a start of 2018 becomes 2015. That assignment raises this event again, and the nested
		' call, which needs no clamp, also charts.
		If xnumStartYear.EditValue > xnumEndYear.EditValue Then xnumStartYear.EditValue = xnumEndYear.EditValue
		ShowByYear()

	End Sub

	Private Sub xnumEndYear_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles xnumEndYear.EditValueChanged

		' An end earlier than the start pulls the start down to it. The start's own handler then
		' charts as well.
		If xnumEndYear.EditValue < xnumStartYear.EditValue Then xnumStartYear.EditValue = xnumEndYear.EditValue
		ShowByYear()

	End Sub

	Private Sub xchkShowPolicyQuidelines_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles xchkShowPolicyQuidelines.CheckedChanged

		' This only switches the drawing of the guidelines. The ranges are set in ShowByYear.
		chrtTraits.DrawPolicy = xchkShowPolicyQuidelines.Checked

	End Sub

	Private Sub xchkActive_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles xchkActive.CheckedChanged

		ShowByYear()

	End Sub

#End Region

#Region "SingleTreaitByYear"

	Private Sub xtabGraph_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles xtabGraph.SelectedPageChanged

		panSelectSingleTrait.Visible = (xtabMain.SelectedTabPage Is xtabTraitsByYear) And (xtabGraph.SelectedTabPage Is xtabGraphSingle)
		panSelectTraits.Visible = Not panSelectSingleTrait.Visible

		' The single-trait chart is loaded when its page is shown, because it skips loading while
		' hidden.
		If xtabGraph.SelectedTabPage Is xtabGraphSingle Then xluSingleTrait_EditValueChanged(Nothing, Nothing)

	End Sub

	Private Sub xluSingleTrait_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xluSingleTrait.EditValueChanged

		Dim t As Integer
		Dim s, TraitName, extra As String
		Dim av, min, max, count, sDev As Object
		Dim dr As DataRow

		If didLoad = True And skipYearLoad = False Then
			' The query runs only when the single-trait page is shown and a filter differs from
			' the one last loaded.
			If ((xtabMain.SelectedTabPage Is xtabTraitsByYear) And (xtabGraph.SelectedTabPage Is xtabGraphSingle)) And _
			   ((lastMale <> xchkMales.Checked) Or _
			   (lastFemale <> xchkFemales.Checked) Or _
			   (lastStYear <> xnumStartYear.EditValue) Or _
			   (lastEndYear <> xnumEndYear.EditValue) Or _
			   (lastTrait <> xluSingleTrait.EditValue) Or _
			   (lastActive <> xchkActive.Checked)) Then

				If varGPMain.CheatCheckOK(Nothing) = True Then

					Dim dbComA As New OleDb.OleDbCommand("", varGPMain.GetNewCon)
					Dim dbRead As OleDb.OleDbDataReader
					Me.Cursor = Cursors.WaitCursor

					extra = ""
					' When exactly one sex is ticked, extra becomes "Male=True" or "Male=False".
					' Otherwise both sexes are counted.
					If xchkMales.Checked <> xchkFemales.Checked Then extra = "Male=" & IIf(xchkMales.Checked = True, "True", "False")

					dsSingleTrait.Clear()
					TraitName = xluSingleTrait.Text
					s = xluSingleTrait.EditValue

					' The years run from start to end through t. For example, 2010 to 2012 gives t
					' = 1, 2, 3, which means the years 2010, 2011 and 2012.
					For t = 1 To (xnumEndYear.EditValue - xnumStartYear.EditValue) + 1

						' The herd, year and sex values are written into the query text rather
						' than bound as parameters.
						dbComA.CommandText = "SELECT Min(D.t" & s & "),Avg(D.t" & s & "),Max(D.t" & s & "), Count(*), StDev(D.t" & s & ") FROM Animals A, AnimalDetails D WHERE " & _
												"A.HerdID=" & varGPMain.ActiveDB & " AND A.ID=D.Animal AND D.OwnerAnimal = TRUE AND " & _
												"(D.t" & s & "<>0 OR D.a" & s & "<>0) AND Year(D.Birthdate)=" & (xnumStartYear.EditValue + t) - 1 & _
												IIf(xchkActive.Checked = True, " AND D.Active=True", "") & _
												IIf(extra = "", "", " AND D." & extra)

						dbRead = dbComA.ExecuteReader()

						If dbRead.Read = True Then
							av = dbRead.GetValue(1)
							dr = dsSingleTrait.ChartData.NewChartDataRow
							dr("Series") = 0
							' The legend is the lookup text before its first '-', so the text must
							' contain one. For example, "MY - Milk" gives "MY ".
							dr("Legend") = Mid(TraitName, 1, InStr(TraitName, "-") - 1)
							dr("X") = (xnumStartYear.EditValue + t) - 1
							dr("YMid") = IIf(IsDBNull(av) = True, 0, av)
							max = dbRead.GetValue(2)
							dr("YMax") = IIf(IsDBNull(max) = True, 0, max)
							min = dbRead.GetValue(0)
							dr("YMin") = IIf(IsDBNull(min) = True, 0, min)
							count = dbRead.GetValue(3)
							dr("NumAnimals") = IIf(IsDBNull(count) = True, 0, count)
							sDev = dbRead.GetValue(4)
							dr("StdDev") = IIf(IsDBNull(sDev) = True, 0, sDev)
							dsSingleTrait.ChartData.Rows.Add(dr)
						End If

						dbRead.Close()
					Next

					' The filters are remembered only after a completed load, so a reload that was
					' skipped is tried again on the next change.
					lastMale = xchkMales.Checked
					lastFemale = xchkFemales.Checked
					lastStYear = xnumStartYear.EditValue
					lastEndYear = xnumEndYear.EditValue
					lastActive = xchkActive.Checked
					lastTrait = xluSingleTrait.EditValue

					dbComA.Connection.Close()


				End If
			End If

			xGVTraitByYearSingle.BestFitColumns()
		End If

		' The wait cursor is cleared whether or not a query ran.
		Me.Cursor = Cursors.Default

	End Sub

#End Region

#Region "Inbreeding"

	''' <summary>
	''' Loads the inbreeding tab: a per-year table with inbred and average-inbreeding charts, a
	''' distribution of inbreeding values and a distribution of bull-cow relationships. It reloads
	''' only while the tab is shown and the sex, year-range or active filters differ from the last
	''' load; lastStYearIB = -1 always differs.
	''' </summary>
	Private Sub ShowInbreeding()

		If didLoad = True Then

			If ((xtabMain.SelectedTabPage Is xtabInbreeding) And _
			   ((lastMaleIB <> xchkMales.Checked) Or _
			   (lastFemaleIB <> xchkFemales.Checked) Or _
			   (lastStYearIB <> xnumStartYearIB.EditValue) Or _
			   (lastEndYearIB <> xnumEndYearIB.EditValue) Or _
			   (lastActiveIB <> xchkActiveIB.Checked))) Then

				If varGPMain.CheatCheckOK(Nothing) = True Then

					Dim yr, numAnimals, numInbred, cntr As Integer
					Dim dbComB As OleDb.OleDbCommand
					Dim dbReadB As OleDb.OleDbDataReader
					Dim dr As DataRow
					Dim tot As Double
					Dim s As String = ""

					Dim arr As New SortedList
					Dim arrR As New SortedList

					dbComB = New OleDb.OleDbCommand("", varGPMain.GetNewCon)
					Try

						Me.Cursor = Cursors.WaitCursor
						If xchkMales.Checked <> xchkFemales.Checked Then s = "Male=" & IIf(xchkMales.Checked = True, "True", "False")

						Me.dsInbreed.Clear()

						' The table's view lists the years in ascending order.
						Me.dsInbreed.Inbreed.DefaultView.Sort = "YEAR ASC"

						' Each chart's layout is suspended while its data is refilled. The Finally
						' block resumes all of them, even when a query fails.
						xcIB.SuspendLayout()
						dsIB.Clear()

						xcAvgIB.SuspendLayout()
						dsAvgIB.Clear()

						xcIBDist.SuspendLayout()
						dsIBDist.Clear()

						xcRel.SuspendLayout()
						dsRel.Clear()

						For yr = xnumStartYearIB.EditValue To xnumEndYearIB.EditValue
							numInbred = 0
							numAnimals = 0
							tot = 0

							' The query counts animals born in the year that are Active. With
							' xchkActiveIB unticked, animals with OwnerAnimal set are counted as
							' well. Inbreed must not be NULL, because GetDouble is used to read
							' it.
							dbComB.CommandText = "SELECT D.Inbreed FROM Animals A, AnimalDetails D WHERE " & _
													"A.HerdID=" & varGPMain.ActiveDB & " AND A.ID=D.Animal AND Year(D.Birthdate)=" & yr & " AND (D.Active " & _
													IIf(xchkActiveIB.Checked = True, "", "OR D.OwnerAnimal = TRUE") & ")" & _
													IIf(s = "", "", " AND D." & s)
							dbReadB = dbComB.ExecuteReader()
							Do While dbReadB.Read
								If dbReadB.GetDouble(0) > 0 Then numInbred += 1
								numAnimals += 1
								tot += dbReadB.GetDouble(0)
							Loop
							dbReadB.Close()

							dr = dsIB.XYChart.NewXYChartRow()
							dr.Item("X") = yr
							' The chart rounds the percentage to a whole number, while the table
							' keeps one decimal. For example, 3 inbred out of 7 gives 43 on the
							' chart and 42.9 in the table. A year with no animals gives 0.
							dr.Item("Y") = IIf(numAnimals > 0, Math.Round((numInbred / numAnimals) * 100.0), 0)
							dsIB.XYChart.Rows.Add(dr)

							dr = dsAvgIB.XYChart.NewXYChartRow()
							dr.Item("X") = yr
							dr.Item("Y") = IIf(numAnimals > 0, Math.Round(tot / numAnimals, 1), 0)
							dsAvgIB.XYChart.Rows.Add(dr)

							dr = Me.dsInbreed.Inbreed.NewInbreedRow()
							dr.Item("Year") = yr
							dr.Item("NuminYear") = numAnimals
							dr.Item("NumInbred") = numInbred
							dr.Item("PercInbred") = IIf(numAnimals > 0, Math.Round((numInbred / numAnimals) * 100.0, 1), 0)
							dr.Item("AVGInbreed") = IIf(numAnimals > 0, Math.Round(tot / numAnimals, 1), 0)
							Me.dsInbreed.Inbreed.Rows.Add(dr)

						Next

						cntr = 0
						dbComB.CommandText = "SELECT D.Inbreed FROM Animals A, AnimalDetails D WHERE " & _
													"A.HerdID=" & varGPMain.ActiveDB & " AND A.ID=D.Animal AND (D.Active " & _
													IIf(xchkActiveIB.Checked = True, "", "OR D.OwnerAnimal = TRUE") & ")" & _
													IIf(s = "", "", " AND D." & s)
						dbReadB = dbComB.ExecuteReader()
						Do While dbReadB.Read
							' Each value is counted in bin Floor(value + 1), so bin k holds the
							' values from k - 1 up to k. For example, 0 and 0.4 go to bin 1, and
							' 3.2 goes to bin 4. The SortedList keeps the bins in ascending order
							' for the chart.
							If arr.Contains(System.Math.Floor(dbReadB.GetDouble(0) + 1)) = False Then arr.Add(System.Math.Floor(dbReadB.GetDouble(0) + 1), 0)
							arr(System.Math.Floor(dbReadB.GetDouble(0) + 1)) += 1
							If System.Math.Floor(dbReadB.GetDouble(0) + 1) > cntr Then cntr = System.Math.Floor(dbReadB.GetDouble(0) + 1)
						Loop
						dbReadB.Close()

						For yr = 0 To arr.Count - 1

							dr = dsIBDist.XYChart.NewXYChartRow()
							dr.Item("X") = arr.Keys(yr)
							dr.Item("Y") = arr.Item(arr.Keys(yr))
							dsIBDist.XYChart.Rows.Add(dr)

						Next

						cntr = 0
						' Only pairs whose bull and cow both belong to the herd are counted, and
						' the bull must be active or a breeding bull, or the cow active. The sex
						' and year filters do not apply here. The values are binned the same way
						' as the inbreeding values.
						dbComB.CommandText = "SELECT R.Relationship FROM Animals A1, Animals A2, AnimalDetails DS, AnimalDetails DD, AnimalRelationships R WHERE " & _
												"A1.HerdID=" & varGPMain.ActiveDB & " AND A1.ID=DS.Animal AND A1.ID=R.BullID AND " & _
												"      A2.HerdID=" & varGPMain.ActiveDB & " AND A2.ID=DD.Animal AND A2.ID=R.CowID AND " & _
												"      (DS.Active OR DS.BreedingBull OR DD.Active)"
						dbReadB = dbComB.ExecuteReader()

						Do While dbReadB.Read
							If arrR.Contains(System.Math.Floor(dbReadB.GetDouble(0) + 1)) = False Then arrR.Add(System.Math.Floor(dbReadB.GetDouble(0) + 1), 0)
							arrR(System.Math.Floor(dbReadB.GetDouble(0) + 1)) += 1
							If System.Math.Floor(dbReadB.GetDouble(0) + 1) > cntr Then cntr = System.Math.Floor(dbReadB.GetDouble(0) + 1)
						Loop
						dbReadB.Close()

						For yr = 0 To arrR.Count - 1

							dr = dsRel.XYChart.NewXYChartRow()
							dr.Item("X") = arrR.Keys(yr)
							dr.Item("Y") = arrR.Item(arrR.Keys(yr))
							dsRel.XYChart.Rows.Add(dr)

						Next

						' The filters are remembered only after every query has succeeded.
						lastMaleIB = xchkMales.Checked
						lastFemaleIB = xchkFemales.Checked
						lastStYearIB = xnumStartYearIB.EditValue
						lastEndYearIB = xnumEndYearIB.EditValue
						lastActiveIB = xchkActiveIB.Checked

						xabgvInbreeding.BestFitColumns()
					Finally
						' This closes a reader left open by a failed read loop, before the
						' connection is closed.
						If dbReadB IsNot Nothing AndAlso Not dbReadB.IsClosed Then dbReadB.Close()
						dbComB.Connection.Close()

						xcIB.ResumeLayout()
						xcAvgIB.ResumeLayout()

						xcIBDist.ResumeLayout()
						xcRel.ResumeLayout()
					End Try
				End If
			End If

		End If
		Me.Cursor = Cursors.Default

	End Sub

	Private Sub xnumStartYearIB_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles xnumStartYearIB.EditValueChanged

		' The year and active handlers always call ShowInbreeding, which itself checks whether
		' anything changed.
		ShowInbreeding()

	End Sub

	Private Sub xnumEndYearIB_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles xnumEndYearIB.EditValueChanged

		ShowInbreeding()

	End Sub

	Private Sub xchkActiveIB_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles xchkActiveIB.CheckedChanged

		ShowInbreeding()

	End Sub

#End Region


	''' <summary>
	''' Opens the breeding-policy editor on the chosen policy; the policy and policy-run lists
	''' follow what it saved.
	''' </summary>
	Private Sub xbbiBreedingPolicies_ItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles xbbiBreedingPolicies.ItemClick, xbtnEditBreedingPolicies.Click

		Using frm As New xfrmTraits(xluPolicies.EditValue)
			frm.ShowDialog(Me)
		End Using
		' The editor may have changed policies, so the lists are reloaded while the current choice
		' is kept.
		ReloadPolicies()

	End Sub

	''' <summary>
	''' Opens the mating calculations on the chosen policy; the policy and policy-run lists follow
	''' what was saved there.
	''' </summary>
	Private Sub xbbiCalcMatings_ItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles xbbiCalcMatings.ItemClick, xbtnBreedPolicyRuns.Click

		' Passes 0 when no policy is chosen.
		Using frm As New xfrmPolicyRunSetup(If(xluPolicies.EditValue, 0))
			frm.ShowDialog(Me)
		End Using
		ReloadPolicies()

	End Sub

	Private Sub ReloadPolicies()

		Dim policy As Object = xluPolicies.EditValue

		varGPMain.LoadQuickBreedPolicies(dsPolicyList)
		varGPMain.LoadQuickPolicyRuns(dsPolicyRuns)
		' The policy chosen before the reload is passed back to SelectFirstxLU along with the
		' reloaded list.
		varGPMain.SelectFirstxLU(xluPolicies, dsPolicyList, "ID", 0, -999, policy)
		varGPMain.SelectFirstxLU(xluPolicyRun, dsPolicyRuns)
		' This is called directly because the EditValue may be unchanged, so no event would fire,
		' while the policy's traits may have been changed in the editor.
		xluPolicies_EditValueChanged(Nothing, Nothing)

	End Sub

#Region "HerdTools"

	''' <summary>
	''' Starts the window again on the active herd, as its first start did: the herd's lists are
	''' reloaded and, unless it was just emptied or is not the herd the host's data is read for, a
	''' sync from the host is offered.
	''' </summary>
	Private Sub RestartOnHerd()

		Me.Text = varGPMain.appName & " - " & varGPMain.herdName
		varGPMain.LoadQuickAnimals(dsQA, True, True, True, True)
		varGPMain.LoadQuickPolicyRuns(dsPolicyRuns)
		varGPMain.SelectFirstxLU(xluPolicyRun, dsPolicyRuns)
		' The inbreeding tab is forced to reload for the new herd.
		lastStYearIB = -1
		restart = True
		' With restart set, calling Activated runs the startup path again: the sync offer, grid,
		' year ranges and trait selection.
		xfrmMain_Activated(Me, EventArgs.Empty)

	End Sub

	Private Sub xbbiChangeHerd_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles xbbiChangeHerd.ItemClick

		Using frm As New xfrmSelectHerd
			' Cancelling the dialog leaves everything as it was.
			If frm.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
		End Using

		Dim dbCom As New OleDb.OleDbCommand("SELECT Name FROM Herds WHERE ID=?", varGPMain.GetNewCon)
		dbCom.Parameters.Add("ID", OleDb.OleDbType.Integer).Value = varGPMain.ActiveDB
		' Reads the name of the herd now held in ActiveDB, for the title that RestartOnHerd sets.
		varGPMain.herdName = dbCom.ExecuteScalar()
		dbCom.Connection.Close()
		RestartOnHerd()

	End Sub

	''' <summary>
	''' Deletes a herd's animals, their details, groups and relationships, and its policy runs with
	''' their rows, as the sync does before it fills an empty herd. The placeholder animal -1 stays.
	''' </summary>
	Private Sub EmptyHerd(ByVal cmd As OleDb.OleDbCommand, ByVal HerdID As Integer)

		' The caller supplies the connection and transaction. Every statement has one placeholder,
		' so the single HerdID parameter serves them all.
		cmd.Parameters.Clear()
		cmd.Parameters.Add("HerdID", OleDb.OleDbType.Integer).Value = HerdID
		' Rows that refer to policy runs are deleted before PolicyRuns. Relationships, groups and
		' details are deleted before Animals.
		For Each sql As String In New String() {
			"DELETE d.* FROM PolicyRunBlocks d INNER JOIN PolicyRuns R ON d.PolicyRunID=R.ID WHERE R.HerdID=?",
			"DELETE d.* FROM PolicyRunBulls d INNER JOIN PolicyRuns R ON d.PolicyRunID=R.ID WHERE R.HerdID=?",
			"DELETE d.* FROM PolicyRunCows d INNER JOIN PolicyRuns R ON d.PolicyRunID=R.ID WHERE R.HerdID=?",
			"DELETE d.* FROM PolicyRunDetails d INNER JOIN PolicyRuns R ON d.PolicyRunID=R.ID WHERE R.HerdID=?",
			"DELETE R.* FROM PolicyRuns R WHERE R.HerdID=?",
			"DELETE R.* FROM AnimalRelationships R INNER JOIN Animals A ON R.BullID=A.ID WHERE A.HerdID=?",
			"DELETE R.* FROM AnimalRelationships R INNER JOIN Animals A ON R.CowID=A.ID WHERE A.HerdID=?",
			"DELETE G.* FROM AnimalGroups G INNER JOIN Animals A ON G.Animal=A.ID WHERE A.ID<>-1 AND A.HerdID=?",
			"DELETE D.* FROM AnimalDetails D INNER JOIN Animals A ON D.Animal=A.ID WHERE A.ID<>-1 AND A.HerdID=?",
			"DELETE A.* FROM Animals A WHERE A.ID<>-1 AND A.HerdID=?"}
			cmd.CommandText = sql
			cmd.ExecuteNonQuery()
		Next

	End Sub

	''' <summary>
	''' Empty Current Herd empties the active herd, Empty Database every herd, each after its
	''' question and a second one.
	''' </summary>
	Private Sub xbbiEmptyHerd_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles xbbiEmptyHerd.ItemClick, xbbiEmptyDatabase.ItemClick

		Dim herds As New ArrayList
		' The command gets its connection only after both confirmations, so a cancel opens
		' nothing.
		Dim dbCom As New OleDb.OleDbCommand("SELECT ID FROM Herds", Nothing)
		Dim dbRead As OleDb.OleDbDataReader

		If varGPMain.Confirm(IIf(e.Item Is xbbiEmptyHerd, clGPCommonMain.ConfirmTypes.EmptyHerd, clGPCommonMain.ConfirmTypes.EmptyDatabase)) = False Then Exit Sub
		If varGPMain.Confirm(clGPCommonMain.ConfirmTypes.Really100Sure) = False Then Exit Sub

		dbCom.Connection = varGPMain.GetNewCon
		If e.Item Is xbbiEmptyHerd Then
			herds.Add(varGPMain.ActiveDB)
		Else
			dbRead = dbCom.ExecuteReader()
			Do While dbRead.Read
				herds.Add(dbRead.GetInt32(0))
			Loop
			dbRead.Close()
		End If
		' The deletes for all herds run in one transaction, committed once at the end.
		dbCom.Transaction = dbCom.Connection.BeginTransaction()
		For Each herd As Integer In herds
			EmptyHerd(dbCom, herd)
		Next
		dbCom.Transaction.Commit()
		dbCom.Connection.Close()

		' didEmpty keeps the restart below from offering a sync for the herd that was just
		' emptied.
		didEmpty = True
		varGPMain.ShowMessage(clGPCommonMain.MessageTypes.ActionSuccessfull)
		RestartOnHerd()

	End Sub

	Private Sub xbbiEditAnimals_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles xbbiEditAnimals.ItemClick

		Using frm As New xfrmExternalAnimals
			frm.ShowDialog(Me)
		End Using
		' The animals outside the herd are parents in the lists.
		varGPMain.LoadQuickAnimals(dsQA, True, True, True, True)
		LoadAnimals()

	End Sub

	Private Sub xbbiCompact_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles xbbiCompact.ItemClick

		' Compacting is left to CompactDatabase.
		varGPMain.CompactDatabase(True)

	End Sub

	''' <summary>
	''' Copies the database, compacted first where that works, into GPSysInfo's BackupFolder under
	''' its name and the time.
	''' </summary>
	Private Sub xbbiBackup_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles xbbiBackup.ItemClick

		Dim dbCom As New OleDb.OleDbCommand("SELECT BackupFolder FROM GPSysInfo ORDER BY ID ASC", varGPMain.GetNewCon)
		' The folder is taken from the first GPSysInfo row, ordered by ID.
		Dim folder As String = dbCom.ExecuteScalar().ToString()
		Dim compacted As Boolean

		dbCom.Connection.Close()
		Try
			' CompactDatabase returns whether the compact worked. The message reports which case
			' happened.
			compacted = varGPMain.CompactDatabase(False, False)
			' The copy is named from the database file name, a space, the time as yyyy-MM-dd
			' HH.mm.ss and the original extension. Dots are used in the time because colons are
			' not allowed in Windows file names. If a file of that name already exists, File.Copy
			' throws and ShowError reports it.
			IO.File.Copy(varGPMain.DBLocation, IO.Path.Combine(folder, IO.Path.GetFileNameWithoutExtension(varGPMain.DBLocation) & " " & Format(Now, "yyyy-MM-dd HH.mm.ss") & IO.Path.GetExtension(varGPMain.DBLocation)))
			varGPMain.ShowMessage(IIf(compacted, clGPCommonMain.MessageTypes.BackupMade, clGPCommonMain.MessageTypes.BackupMadeNoCompact))
		Catch ex As Exception
			' Any failure of the compact or the copy is reported by ShowError.
			varGPMain.ShowError(ex)
		End Try

	End Sub

	Private Sub xbbiRegistration_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles xbbiRegistration.ItemClick

		Using frm As New xfrmRegister
			frm.ShowDialog(Me)
		End Using

	End Sub

	Private Sub xbbiAbout_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles xbbiAbout.ItemClick

		Using frm As New xfrmAbout
			frm.ShowDialog(Me)
		End Using

	End Sub

#End Region

	Private Sub BarButtonItem4_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick

		Dim dbCom As New OleDb.OleDbCommand("", varGPMain.GetNewCon)

		' Sets the accuracy fields a1 to a40 of every animal in the active herd to 100. The herd
		' ID is written into this statement, while the later statements bind it.
		dbCom.CommandText = "UPDATE AnimalDetails D, Animals A SET D.a1=100,D.a2=100,D.a3=100,D.a4=100,D.a5=100,D.a6=100,D.a7=100,D.a8=100,D.a9=100,D.a10=100,D.a11=100,D.a12=100,D.a13=100,D.a14=100,D.a15=100,D.a16=100,D.a17=100,D.a18=100,D.a19=100,D.a20=100,D.a21=100,D.a22=100,D.a23=100,D.a24=100,D.a25=100,D.a26=100,D.a27=100,D.a28=100,D.a29=100,D.a30=100,D.a31=100,D.a32=100,D.a33=100,D.a34=100,D.a35=100,D.a36=100,D.a37=100,D.a38=100,D.a39=100,D.a40=100 WHERE D.Animal=A.ID AND A.HerdID=" & varGPMain.ActiveDB
		dbCom.ExecuteNonQuery()

		' Sets every relationship whose bull and cow both belong to the herd to 100. The two
		' placeholders take the same herd ID.
		dbCom.CommandText = "UPDATE AnimalRelationships R, Animals A1, Animals A2 SET R.RELATIONSHIP = 100 WHERE A1.ID=R.BullID AND A1.HerdID=? AND A2.ID=R.CowID AND A2.HerdID=?"
		dbCom.Parameters.Add("BullHerdID", OleDb.OleDbType.Integer).Value = varGPMain.ActiveDB
		dbCom.Parameters.Add("CowHerdID", OleDb.OleDbType.Integer).Value = varGPMain.ActiveDB
		dbCom.ExecuteNonQuery()

		' The parameters are cleared because the next statement has a single placeholder. It sets
		' both inbreeding fields of the herd's animals to 100.
		dbCom.Parameters.Clear()
		dbCom.CommandText = "UPDATE AnimalDetails D, Animals A SET D.Inbreed=100, D.BLUBInbreed=100 WHERE D.Animal=A.ID AND A.HerdID=?"
		dbCom.Parameters.Add("HerdID", OleDb.OleDbType.Integer).Value = varGPMain.ActiveDB
		dbCom.ExecuteNonQuery()

		dbCom.Connection.Close()

	End Sub

End Class
