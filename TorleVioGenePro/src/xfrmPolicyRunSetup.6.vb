Imports System.Data.OleDb
Imports DevExpress.XtraBars

Partial Public Class xfrmPolicyRunSetup
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Runs: new, save, save as, delete "

    ''' <summary>
    ''' Makes a new run, empty or a copy of another run's settings, bulls, cows and blocked pairs,
    ''' saves it and opens it.
    ''' </summary>
    Private Sub xbbiAddPolicy_ItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles xbbiAddPolicy.ItemClick, xbtnAddPolicyRun.Click
        Using f As New xfrmNewPolicyRun
            If f.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            ' AskSave comes only after OK because LoadRun below clears every dataset of the open
            ' run, so its unsaved changes would be lost; Cancel leaves the open run untouched.
            AskSave()
            ' The policy shown is taken before any loading; a new empty run gets it, or
            ' StartPolicyID when nothing is picked.
            Dim policy As Object = xluPolicy.EditValue
            ' When duplicating, the source run is loaded as it is; SaveRunAs then turns its rows
            ' into added rows, so they are inserted as copies under new IDs.
            If f.xchkDuplicate.Checked AndAlso f.xluPolicyRun.EditValue IsNot Nothing Then
                LoadRun(f.xluPolicyRun.EditValue)
            Else
                ' Loading run -1 leaves every table empty, so the new run starts with no bulls,
                ' cows, blocked pairs or matings, and RunRow returns the row added below.
                LoadRun(-1)
                ' Only these columns are set here; the rest stay DBNull, so ShowRunSettings shows
                ' its fallbacks, for example W1 as 9.
                Dim run As DataRow = dsPolicyRun.Tables("PolicyRuns").NewRow()
                run("PolicyID") = IIf(policy Is Nothing, StartPolicyID, policy)
                run("HerdID") = varGPMain.ActiveDB
                run("Algorihm") = 1
                run("Function1") = True
                run("Function2") = False
                run("BlockSectionMin") = ""
                run("CalcTicks") = Integer.MaxValue
                dsPolicyRun.Tables("PolicyRuns").Rows.Add(run)
                ShowRunSettings(run)
                ' Passing Nothing as sender lays the defaults over part of the controls without
                ' marking the run modified; SaveRunAs saves the run right after, and
                ' CopySettingsToRun writes the controls back into the row.
                xbbiLoadDefault_ItemClick(Nothing, Nothing)
            End If
            ' Both branches end here: the rows become added rows, take the typed name, are saved,
            ' and the list is reloaded with the new run selected.
            SaveRunAs(f.xtxtName.Text)
        End Using
    End Sub

    Private Sub xbbiSave_ItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles xbbiSave.ItemClick, xbtnSave.Click
        ' Errors are shown inside SaveRun; the result is not used here.
        SaveRun()
    End Sub

    ''' <summary>
    ''' Saves the open run under a new name as a new run, with copies of all its rows.
    ''' </summary>
    Private Sub xbbiSaveAs_ItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles xbbiSaveAs.ItemClick
        If RunRow() Is Nothing Then Exit Sub
        Using f As New xfrmNewPolicyRun
            ' Save As always copies the open run, so the duplicate choice and source list of the
            ' shared dialog are hidden.
            f.xchkDuplicate.Visible = False
            f.xluPolicyRun.Visible = False
            If f.ShowDialog(Me) = DialogResult.OK Then SaveRunAs(f.xtxtName.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Deletes the open run and all its rows (bulls, cows, blocked pairs, matings) in one
    ''' transaction, then opens the first run left.
    ''' </summary>
    Private Sub xbbiDelPolicy_ItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles xbbiDelPolicy.ItemClick, xbtnDelPolicyRun.Click
        ' Nothing is deleted without an open run and the user's confirmation.
        If RunRow() Is Nothing OrElse Not varGPMain.Confirm(clGPCommonMain.ConfirmTypes.DeletePolicyRun) Then Exit Sub

        Dim con As OleDbConnection = varGPMain.GetNewCon()
        Dim trans As OleDbTransaction = con.BeginTransaction()
        Try
            ' The four tables that hold the run's rows are emptied first and the PolicyRuns row
            ' last, all on one transaction, so a failure anywhere leaves the run and all its rows
            ' in the database.
            For Each table As String In New String() {"PolicyRunBulls", "PolicyRunCows", "PolicyRunBlocks", "PolicyRunDetails"}
                ' OleDb parameters are positional: the "?" takes the one parameter added, whatever
                ' its name.
                Dim cmd As New OleDbCommand("DELETE FROM " & table & " WHERE PolicyRunID=?", con)
                cmd.Transaction = trans
                cmd.Parameters.AddWithValue("PolicyRunID", CurPolicyRunID)
                cmd.ExecuteNonQuery()
            Next
            Dim runCmd As New OleDbCommand("DELETE FROM PolicyRuns WHERE ID=?", con)
            runCmd.Transaction = trans
            runCmd.Parameters.AddWithValue("ID", CurPolicyRunID)
            runCmd.ExecuteNonQuery()
            ' Commit comes only after all five deletes have run.
            trans.Commit()
        Catch ex As Exception
            ' After a rollback the error is shown and the method still goes on to reload the run
            ' list.
            trans.Rollback()
            varGPMain.ShowError(ex)
        Finally
            con.Close()
        End Try

        ' Marking the run saved keeps AskSave from offering to save the deleted run's edits while
        ' the list loads another run.
        Saved = True
        ' Nothing asks for no particular run to be selected.
        ReloadRunList(Nothing)
    End Sub

    ''' <summary>
    ''' The open run's settings are always row 0 of PolicyRuns in dsPolicyRun; Nothing when the
    ''' table is missing or empty, as after LoadRun(-1) before a new row is added, so every caller
    ''' checks for Nothing first.
    ''' </summary>
    Private Function RunRow() As DataRow
        If dsPolicyRun.Tables("PolicyRuns") Is Nothing OrElse dsPolicyRun.Tables("PolicyRuns").Rows.Count = 0 Then Return Nothing
        Return dsPolicyRun.Tables("PolicyRuns").Rows(0)
    End Function

    ''' <summary>
    ''' Turns every row of the open run into a new one under the given name and saves them, so
    ''' the run and its rows get new IDs; then the new run is opened.
    ''' </summary>
    Private Sub SaveRunAs(ByVal name As String)
        ' dsPolicyRun is included so the settings row is inserted as a new run along with its
        ' bulls, cows, blocks and matings.
        For Each ds As DataSet In New DataSet() {dsPolicyRun, dsBulls, dsCows, dsBlocks, dsDetails}
            For Each t As DataTable In ds.Tables
                For Each r As DataRow In t.Rows
                    If r.RowState = DataRowState.Deleted Then Continue For
                    ' SetAdded works only on unchanged rows, so AcceptChanges comes first; it
                    ' keeps current values, so a bull row whose MaxMatings was edited from 2 to 4
                    ' is inserted with 4.
                    If r.RowState <> DataRowState.Added Then
                        r.AcceptChanges()
                        r.SetAdded()
                    End If
                Next
            Next
        Next
        ' RunRow is now the converted row; the copied name is replaced by the new one.
        RunRow()("Name") = name
        xtxtName.EditValue = name
        ' SaveRun gives the new run its database ID and puts it in CurPolicyRunID, so the reloaded
        ' list can select the new run; on failure the list is left as it was.
        If SaveRun() Then ReloadRunList(CurPolicyRunID)
    End Sub

    Private Sub ReloadRunList(ByVal runID As Object)
        ' Refreshes the run list from the database so a new or deleted run shows up.
        varGPMain.LoadQuickPolicyRuns(dsPolicyRuns)
        ' The flag makes xluPolicyRun_EditValueChanged return at once, so clearing the value
        ' neither asks to save nor loads a run; clearing it lets the following selection count as
        ' a change.
        addingNewPolicy = True
        xluPolicyRun.EditValue = Nothing
        addingNewPolicy = False
        ' BreedPolicies is the table of dsPolicyRuns that holds the runs; with none left the form
        ' shows an empty run and no name.
        If dsPolicyRuns.BreedPolicies.Rows.Count = 0 Then
            LoadRun(-1)
            xtxtName.EditValue = Nothing
        Else
            ' runID names the run wanted, Nothing for none; when this sets a value,
            ' xluPolicyRun_EditValueChanged loads that run, and Saved is already set, so AskSave
            ' asks nothing.
            varGPMain.SelectFirstxLU(xluPolicyRun, dsPolicyRuns, "ID", 0, -999, runID)
        End If
    End Sub

    ''' <summary>
    ''' Writes the open run (its settings from the controls) and its bulls, cows, blocked pairs
    ''' and matings in one transaction. A new run gets its ID first, and its rows take it.
    ''' </summary>
    Private Function SaveRun() As Boolean
        Dim run As DataRow = RunRow()
        If run Is Nothing Then Return False
        ' The controls are copied into the row first, so what is saved is what the pages show.
        CopySettingsToRun(run)

        Dim adapters() As OleDbDataAdapter = {daPolicyRuns, daBulls, daCows, daBlocks, daDetails}
        ' oleCon and transMain are held in fields because da_RowUpdated runs during the updates
        ' below and must query on the same connection and transaction; the Finally closes the
        ' connection on every path.
        oleCon.Open()
        transMain = oleCon.BeginTransaction()
        Try
            ' OleDb runs a command on a connection with a pending transaction only when the
            ' command's Transaction is that transaction, so every adapter command gets it before
            ' any Update.
            For Each da As OleDbDataAdapter In adapters
                da.InsertCommand.Transaction = transMain
                da.UpdateCommand.Transaction = transMain
                da.DeleteCommand.Transaction = transMain
            Next
            ' The run row goes first: inserting a new run gives it its ID through da_RowUpdated
            ' before the rows that point to it are written.
            daPolicyRuns.Update(dsPolicyRun, "PolicyRuns")
            ' For a new run this is the ID the database just gave it; for a saved run it is
            ' unchanged.
            CurPolicyRunID = run("ID")
            For Each ds As DataSet In New DataSet() {dsBulls, dsCows, dsBlocks, dsDetails}
                For Each t As DataTable In ds.Tables
                    For Each r As DataRow In t.Rows
                        ' Rows added under run -1, and rows copied by SaveRunAs, still carry the
                        ' old run ID; duplicating run 12 into a run that gets ID 40 changes each
                        ' copied row from 12 to 40 before its insert. Deleted rows are skipped
                        ' because their values can no longer be set.
                        If r.RowState <> DataRowState.Deleted AndAlso Not CurPolicyRunID.Equals(r("PolicyRunID")) Then r("PolicyRunID") = CurPolicyRunID
                    Next
                Next
            Next
            daBulls.Update(dsBulls)
            daCows.Update(dsCows)
            daBlocks.Update(dsBlocks)
            ' The matings are written only when their table exists in dsDetails.
            If dsDetails.Tables("PolicyRunDetails") IsNot Nothing Then daDetails.Update(dsDetails, "PolicyRunDetails")
            ' One commit covers the run and all four kinds of rows, so they are saved together or
            ' not at all.
            transMain.Commit()
        Catch ex As Exception
            transMain.Rollback()
            varGPMain.ShowError(ex)
            ' Saved stays False, so the changes are still offered for saving, and SaveRunAs does
            ' not reload the list.
            Return False
        Finally
            oleCon.Close()
        End Try

        Saved = True
        lblModified.Visible = False
        Return True
    End Function

    ''' <summary>
    ''' A row just inserted takes the ID that the database gave it, so that a later save updates
    ''' and deletes it by that ID.
    ''' </summary>
    Private Sub da_RowUpdated(ByVal sender As Object, ByVal e As OleDbRowUpdatedEventArgs) Handles daPolicyRuns.RowUpdated, daBulls.RowUpdated, daCows.RowUpdated, daBlocks.RowUpdated, daDetails.RowUpdated
        ' Only inserts that went through need an ID; updated and deleted rows keep the ID they
        ' have.
        If e.StatementType <> StatementType.Insert OrElse e.Status <> UpdateStatus.Continue Then Exit Sub
        ' @@IDENTITY gives the last identity made on this connection, so it must run on oleCon
        ' within transMain, just after the insert of this row.
        Dim idCmd As New OleDbCommand("SELECT @@IDENTITY", oleCon)
        idCmd.Transaction = transMain
        ' A bull row inserted as record 57 gets ID 57 here, and a later save updates or deletes it
        ' by that ID.
        e.Row("ID") = idCmd.ExecuteScalar()
    End Sub

    ''' <summary>
    ''' Asks to save the open run when it has changes, and saves it on yes.
    ''' </summary>
    Private Sub AskSave()
        ' Answering no drops nothing from memory, but the following line marks the run saved, so
        ' the caller's next step, such as LoadRun or Close, discards the changes.
        If Not Saved AndAlso RunRow() IsNot Nothing AndAlso varGPMain.Confirm(clGPCommonMain.ConfirmTypes.NotSavedSaveNow) Then SaveRun()
        ' Set on every path, so the same changes are not asked about twice.
        Saved = True
    End Sub

    Private Sub Modified()
        ' Every edit on the pages calls this; the flag is what AskSave checks.
        Saved = False
        lblModified.Visible = True
    End Sub

    Private Sub xtxtName_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles xtxtName.EditValueChanged
        ' When the text already matches the row, as when LoadRun fills the box from the run, the
        ' run is not marked modified.
        If RunRow() Is Nothing OrElse xtxtName.Text = RunRow()("Name").ToString Then Exit Sub
        RunRow()("Name") = xtxtName.Text
        Modified()
    End Sub

    Private Sub xbbiExit_ItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles xbbiExit.ItemClick, xbtnExit.Click
        AskSave()
        ' AskSave runs before the form closes, so unsaved changes can still be saved.
        Close()
    End Sub

#End Region

#Region " Breeding policy "

    ''' <summary>
    ''' Puts the chosen policy on the run and shows its traits on the settings and summary pages.
    ''' </summary>
    Private Sub xluPolicy_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles xluPolicy.EditValueChanged
        ' An empty value, as when a reloaded list clears the control, is ignored.
        If xluPolicy.EditValue Is Nothing OrElse IsDBNull(xluPolicy.EditValue) Then Exit Sub

        daBPTraits.SelectCommand.Parameters(0).Value = xluPolicy.EditValue
        daPolicyTraits.SelectCommand.Parameters(0).Value = xluPolicy.EditValue
        ' Both datasets have the same type: dsBPTraits feeds the settings page and dsResultSummary
        ' the summary page; each is filled by its own adapter and then goes through the same three
        ' steps.
        For Each ds As dsBreedPolicyTraits In New dsBreedPolicyTraits() {dsBPTraits, dsResultSummary}
            ds.Clear()
            If ds Is dsBPTraits Then daBPTraits.Fill(ds) Else daPolicyTraits.Fill(ds)
            varGPMain.LinkBreedAVG(ds)
            varGPMain.SortPolicyTraits(ds)
            varGPMain.DisableNonPolicyTraits(ds)
        Next
        ' Refilling dsBPTraits drops the BlockLow and BlockHigh ticks, so they are laid on again
        ' from the run's stored string.
        If RunRow() IsNot Nothing Then SetHighLowBlocks(RunRow()("HighLowBlocks").ToString)
        ' The trait filters and the trait columns of the matings are redone for the new policy's
        ' traits.
        xchkShowAll_CheckedChanged(Nothing, Nothing)
        xchkShowBPTraits_CheckedChanged(Nothing, Nothing)

        ' Only a real change marks the run modified, so LoadRun setting the run's own policy does
        ' not.
        If RunRow() IsNot Nothing AndAlso Not xluPolicy.EditValue.Equals(RunRow()("PolicyID")) Then
            RunRow()("PolicyID") = xluPolicy.EditValue
            Modified()
        End If
    End Sub

    Private Sub xbtnEditBreedingPolicies_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles xbtnEditBreedingPolicies.Click
        ' The policy is remembered because the list is reloaded and the control cleared below.
        Dim policy As Object = xluPolicy.EditValue
        Using f As New xfrmTraits(policy)
            f.ShowDialog(Me)
        End Using
        varGPMain.LoadQuickBreedPolicies(dsPolicyList)
        ' Clearing first makes selecting the same policy again a change, so its traits reload with
        ' the edits made in xfrmTraits.
        xluPolicy.EditValue = Nothing
        varGPMain.SelectFirstxLU(xluPolicy, dsPolicyList, "ID", 0, -999, policy)
    End Sub

    ''' <summary>
    ''' The trait blocks of the settings page: all traits, or those of the policy and those shown.
    ''' </summary>
    Private Sub xchkShowAll_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles xchkShowAll.CheckedChanged
        If xchkShowAll.Checked Then
            ' An empty filter shows every trait row.
            bsTraitBlocks.Filter = ""
            bsResultsSummary.Filter = ""
        Else
            varGPMain.SetTraitVisibilityFilter(dsBPTraits, bsTraitBlocks)
            varGPMain.SetTraitVisibilityFilter(dsResultSummary, bsResultsSummary)
        End If
    End Sub

    ''' <summary>
    ''' Shows the trait columns of the matings: only the policy's traits, or every trait shown.
    ''' </summary>
    Private Sub xchkShowBPTraits_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles xchkShowBPTraits.CheckedChanged
        For Each trait As clDataProvider.TraitDef In varGPMain.TraitList
            Dim shown As Boolean = trait.Visible
            ' Checked: only traits with a Used=True row in the policy for their TraitNum; a policy
            ' using the trait at DBFieldPos 7 shows colt7 and colt7_3. Unchecked: each trait's own
            ' Visible.
            If xchkShowBPTraits.Checked Then shown = dsBPTraits.BreedPolicyTraits.Select("Used=True AND TraitNum=" & trait.DBFieldPos).Length > 0
            xabgvMatings.Columns.ColumnByName("colt" & trait.DBFieldPos).Visible = shown
            xabgvMove.Columns.ColumnByName("colt" & trait.DBFieldPos & "_3").Visible = shown
        Next
    End Sub

    ''' <summary>
    ''' HighLowBlocks holds the blocked ends of the traits as "TraitNum:L" and "TraitNum:H",
    ''' separated by ";".
    ''' </summary>
    Private Sub SetHighLowBlocks(ByVal blocks As String)
        ' Splitting an empty string gives one empty item, so every block is cleared; Contains
        ' matches whole items, so "12:L" does not block trait 2.
        Dim list As New List(Of String)(blocks.Split(";"c))
        For Each r As DataRow In dsBPTraits.BreedPolicyTraits.Rows
            r("BlockLow") = list.Contains(r("TraitNum") & ":L")
            r("BlockHigh") = list.Contains(r("TraitNum") & ":H")
        Next
    End Sub

    Private Function GetHighLowBlocks() As String
        Dim list As New List(Of String)
        For Each r As DataRow In dsBPTraits.BreedPolicyTraits.Rows
            ' DBNull is checked before the value is used as a Boolean.
            If r("BlockLow") IsNot DBNull.Value AndAlso r("BlockLow") Then list.Add(r("TraitNum") & ":L")
            If r("BlockHigh") IsNot DBNull.Value AndAlso r("BlockHigh") Then list.Add(r("TraitNum") & ":H")
        Next
        ' Trait 3 blocked low and trait 8 blocked at both ends give "3:L;8:L;8:H"; no blocks give
        ' an empty string.
        Return String.Join(";", list)
    End Function

#End Region

#Region " Settings "

    ''' <summary>
    ''' Shows a run's settings in the controls of the settings page and the menu.
    ''' </summary>
    Private Sub ShowRunSettings(ByVal run As DataRow)
        ' Each setting falls back to the given default when the column is DBNull, as on a run just
        ' made by xbbiAddPolicy_ItemClick.
        Dim v = Function(col As String, def As Object) IIf(IsDBNull(run(col)), def, run(col))
        xnumP1.Value = v("W1", 9) : xnumP2.Value = v("W2", 7) : xnumP3.Value = v("W3", 5)
        xnumP4.Value = v("W4", 3) : xnumP5.Value = v("W5", 1)
        xchkInbreed.Checked = v("BlockInbreed", False)
        xchkMinTraitProp.Checked = v("BlockPropability", False)
        xnumMinTraitProp.Value = v("BlockPropabilityVal", 0)
        xchkMinTotalPropability.Checked = v("BlockTotalPropability", False)
        xnumMinTotalPropability.Value = v("BlockTotalPropabilityVal", 0)
        xchkBlockMaxChoice.Checked = v("BlockMaxChoice", False)
        xnumMaxChoice.Value = v("MaxChoice", 0)
        xchkMaxBulls.Checked = v("BlockMaxBulls", False)
        xnumMaxBulls.Value = v("MaxBulls", 0)
        xchkMaxCost.Checked = v("BlockCost", False)
        xnumMaxCost.Value = v("MaxCost", 0)
        xchkMinBreedValue.Checked = v("BlockPolicyMin", False)
        xchkMaxBreedValue.Checked = v("BlockPolicyMax", False)
        xchkBlockPregnant.Checked = v("BlockPregnant", False)
        xchkBlockSection.Checked = v("BlockSection", False)
        xchkMateAll.Checked = v("MateAll", False)
        xchkMyostatinPerc.Checked = v("BlockMyostatin", False)
        xluMyostatinPerc.EditValue = v("BlockMyostatinPerc", 50)
        xchkMyostatinHeifer.Checked = v("BlockMyostatinHeifer", False)
        xchkApproach1.Checked = v("Function1", True)
        xchkApproach2.Checked = v("Function2", False)
        ' SetApproach ticks the menu items while the guard is up, so showing a run does not mark
        ' it modified.
        SetApproach(v("Algorihm", 1))
    End Sub

    ''' <summary>
    ''' The reverse of ShowRunSettings, done before a save.
    ''' </summary>
    Private Sub CopySettingsToRun(ByVal run As DataRow)
        run("Name") = xtxtName.Text
        ' Without a picked policy the row keeps the one it has.
        If xluPolicy.EditValue IsNot Nothing Then run("PolicyID") = xluPolicy.EditValue
        ' The herd is set only when missing, so a saved run keeps its own herd.
        If IsDBNull(run("HerdID")) Then run("HerdID") = varGPMain.ActiveDB
        run("W1") = xnumP1.Value : run("W2") = xnumP2.Value : run("W3") = xnumP3.Value
        run("W4") = xnumP4.Value : run("W5") = xnumP5.Value
        run("BlockInbreed") = xchkInbreed.Checked
        run("BlockPropability") = xchkMinTraitProp.Checked
        run("BlockPropabilityVal") = xnumMinTraitProp.Value
        run("BlockTotalPropability") = xchkMinTotalPropability.Checked
        run("BlockTotalPropabilityVal") = xnumMinTotalPropability.Value
        run("BlockMaxChoice") = xchkBlockMaxChoice.Checked
        run("MaxChoice") = xnumMaxChoice.Value
        run("BlockMaxBulls") = xchkMaxBulls.Checked
        run("MaxBulls") = xnumMaxBulls.Value
        run("BlockCost") = xchkMaxCost.Checked
        run("MaxCost") = xnumMaxCost.Value
        run("BlockPolicyMin") = xchkMinBreedValue.Checked
        run("BlockPolicyMax") = xchkMaxBreedValue.Checked
        run("BlockPregnant") = xchkBlockPregnant.Checked
        run("BlockSection") = xchkBlockSection.Checked
        run("MateAll") = xchkMateAll.Checked
        run("BlockMyostatin") = xchkMyostatinPerc.Checked
        If xluMyostatinPerc.EditValue IsNot Nothing Then run("BlockMyostatinPerc") = xluMyostatinPerc.EditValue
        run("BlockMyostatinHeifer") = xchkMyostatinHeifer.Checked
        run("Function1") = xchkApproach1.Checked
        run("Function2") = xchkApproach2.Checked
        ' Approach 3 wins over 2, and 1 is the fallback: with only xbciApproach2 ticked this
        ' stores 2.
        run("Algorihm") = IIf(xbciApproach3.Checked, 3, IIf(xbciApproach2.Checked, 2, 1))
        ' The blocked trait ends are read from the ticks in dsBPTraits into the string form
        ' SetHighLowBlocks reads.
        run("HighLowBlocks") = GetHighLowBlocks()
    End Sub

    ''' <summary>
    ''' True while SetApproach ticks the menu items, so their CheckedChanged events are ignored.
    ''' </summary>
    Private settingApproach As Boolean

    ''' <summary>
    ''' Ticks the menu's approach 1, 2 or 3 and clears the other two.
    ''' </summary>
    Private Sub SetApproach(ByVal approach As Integer)
        ' Each of the three assignments below can raise xbciApproach_CheckedChanged; the flag
        ' makes it return instead of calling SetApproach again.
        settingApproach = True
        xbciApproach1.Checked = (approach = 1)
        xbciApproach2.Checked = (approach = 2)
        xbciApproach3.Checked = (approach = 3)
        settingApproach = False
    End Sub

    ''' <summary>
    ''' The approaches are one of three: a click ticks the one clicked, also when it was ticked.
    ''' </summary>
    Private Sub xbciApproach_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles xbciApproach1.CheckedChanged, xbciApproach2.CheckedChanged, xbciApproach3.CheckedChanged
        If settingApproach Then Exit Sub
        ' The sender decides: clicking the ticked approach unticks it, and this ticks it back, so
        ' exactly one stays ticked.
        SetApproach(IIf(sender Is xbciApproach3, 3, IIf(sender Is xbciApproach2, 2, 1)))
        Modified()
    End Sub

    ''' <summary>
    ''' The objective's two functions: at least one of them stays ticked.
    ''' </summary>
    Private Sub xchkApproach_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles xchkApproach1.CheckedChanged, xchkApproach2.CheckedChanged
        ' Both are off only when the user just unticked the last ticked one; the other is then
        ' ticked, so unticking 1 while 2 is off ticks 2. That tick raises this handler again,
        ' which finds one ticked and only marks the run modified.
        If Not xchkApproach1.Checked AndAlso Not xchkApproach2.Checked Then
            If sender Is xchkApproach1 Then xchkApproach2.Checked = True Else xchkApproach1.Checked = True
        End If
        Modified()
    End Sub

    ''' <summary>
    ''' The maximum relation is not kept on the run: it is the default setting, kept for this
    ''' session and saved with the defaults.
    ''' </summary>
    Private Sub xnumInbreeding_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles xnumInbreeding.EditValueChanged
        ' The run is not marked modified, as no column of the run changes.
        varGPMain.Settings.MaxRelation = xnumInbreeding.Value
    End Sub

    ''' <summary>
    ''' Shows the default settings (GPSysInfo) in the controls.
    ''' </summary>
    Private Sub xbbiLoadDefault_ItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles xbbiLoadDefault.ItemClick
        ' The defaults are read afresh from storage before they are shown.
        varGPMain.LoadSettings()
        With varGPMain.Settings
            xnumP1.Value = .PriorityVeryHigh
            xnumP2.Value = .PriorityHigh
            xnumP3.Value = .PriorityNormal
            xnumP4.Value = .PriorityLow
            xnumP5.Value = .PriorityVeryLow
            xnumMaxBulls.Value = .MaxBulls
            xchkInbreed.Checked = .BlockInbreed
            ' Setting this raises xnumInbreeding_EditValueChanged, which writes the same value
            ' back to the settings.
            xnumInbreeding.Value = .MaxRelation
            xchkBlockSection.Checked = .BlockSection
            xchkBlockPregnant.Checked = .BlockPregnant
            xchkMinTraitProp.Checked = .BlockPropability
            xnumMinTraitProp.Value = .BlockPropabilityVal
            xchkBlockMaxChoice.Checked = .BlockMaxChoice
            xnumMaxChoice.Value = .MaxChoice
        End With
        ' Sender is Nothing when a new run is made; that run is saved at once, so it is not marked
        ' modified.
        If sender IsNot Nothing Then Modified()
    End Sub

    ''' <summary>
    ''' Saves the settings shown as the defaults (GPSysInfo).
    ''' </summary>
    Private Sub xbbiSaveDefault_ItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles xbbiSaveDefault.ItemClick
        With varGPMain.Settings
            .PriorityVeryHigh = xnumP1.Value
            .PriorityHigh = xnumP2.Value
            .PriorityNormal = xnumP3.Value
            .PriorityLow = xnumP4.Value
            .PriorityVeryLow = xnumP5.Value
            .MaxBulls = xnumMaxBulls.Value
            .BlockInbreed = xchkInbreed.Checked
            .MaxRelation = xnumInbreeding.Value
            .BlockSection = xchkBlockSection.Checked
            .BlockPregnant = xchkBlockPregnant.Checked
            .BlockPropability = xchkMinTraitProp.Checked
            .BlockPropabilityVal = xnumMinTraitProp.Value
            .BlockMaxChoice = xchkBlockMaxChoice.Checked
            .MaxChoice = xnumMaxChoice.Value
        End With
        ' Only the settings listed above become defaults; the rest, such as the cost or myostatin
        ' blocks, stay on the run.
        varGPMain.SaveSettings()
    End Sub

    Private Sub xbtnMyostatinHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles xbtnMyostatinHelp.Click
        Using f As New xfrmMyostatinInfo
            f.ShowDialog(Me)
        End Using
    End Sub

#End Region

#Region " Bulls, cows and blocked pairs "

    ''' <summary>
    ''' Adds the herd's bulls with these IDs that the run does not hold yet; the calculation takes
    ''' at most 30.
    ''' </summary>
    Private Sub AddBulls(ByVal ids As IEnumerable)
        For Each id As Object In ids
            ' A bull the run already holds is skipped.
            If dsBulls.PolicyRunBulls.Select("Animal=" & id).Length > 0 Then Continue For
            Dim listed() As DataRow = dsBullList.QuickAnimals.Select("ID=" & id)
            ' Bulls missing from the herd's bull list are skipped, and so is every bull once the
            ' run holds 30: with 29 held and three new IDs, only the first is added.
            If listed.Length = 0 OrElse dsBulls.PolicyRunBulls.Rows.Count >= 30 Then Continue For
            Dim r As DataRow = dsBulls.PolicyRunBulls.NewRow()
            ' Under an unsaved run this is -1; SaveRun sets the real run ID before inserting.
            r("PolicyRunID") = CurPolicyRunID
            r("Animal") = id
            r("IDnr") = listed(0)("IDnr")
            dsBulls.PolicyRunBulls.Rows.Add(r)
            Modified()
        Next
        ' The counts are refreshed once, after the whole group.
        ShowCounts()
    End Sub

    Private Sub AddCows(ByVal ids As IEnumerable)
        For Each id As Object In ids
            ' The same check for cows, without a cap on their number.
            If dsCows.PolicyRunCows.Select("Animal=" & id).Length > 0 Then Continue For
            Dim listed() As DataRow = dsCowList.QuickAnimals.Select("ID=" & id)
            If listed.Length = 0 Then Continue For
            Dim r As DataRow = dsCows.PolicyRunCows.NewRow()
            r("PolicyRunID") = CurPolicyRunID
            r("Animal") = id
            r("IDnr") = listed(0)("IDnr")
            ' Has calved and pregnant, as the run's cows are read: from the cow's details.
            Dim details As New DataTable
            ' Each added cow costs one query for its details.
            daAnimalDetails.SelectCommand.Parameters(0).Value = id
            daAnimalDetails.Fill(details)
            ' A cow without details keeps Pregnant and Cow unset.
            If details.Rows.Count > 0 Then
                r("Pregnant") = details.Rows(0)("Pregnant")
                ' A cow with 0 calves is not counted as cow; one calf or more is.
                r("Cow") = details.Rows(0)("NumCalves") > 0
            End If
            dsCows.PolicyRunCows.Rows.Add(r)
            Modified()
        Next
        ShowCounts()
    End Sub

    Private Sub ShowCounts()
        ' Select() without a filter leaves out deleted rows, so removed animals stop counting
        ' before the run is saved.
        lblMales.Text = dsBulls.PolicyRunBulls.Select().Length
        lblFemales.Text = dsCows.PolicyRunCows.Select().Length
    End Sub

    Private Sub xbtnAddBulls_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles xbtnAddBulls.Click
        ' The one chosen bull goes through AddBulls like a group, with the same checks.
        If RunRow() IsNot Nothing AndAlso xluAvailBull.EditValue IsNot Nothing Then AddBulls(New Object() {xluAvailBull.EditValue})
    End Sub

    Private Sub xbtnAddCows_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles xbtnAddCows.Click
        If RunRow() IsNot Nothing AndAlso xluAvailCow.EditValue IsNot Nothing Then AddCows(New Object() {xluAvailCow.EditValue})
    End Sub

    Private Sub xluAvailBull_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles xluAvailBull.EditValueChanged
        xbtnAddBulls.Enabled = xluAvailBull.EditValue IsNot Nothing
    End Sub

    Private Sub xluAvailCow_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles xluAvailCow.EditValueChanged
        xbtnAddCows.Enabled = xluAvailCow.EditValue IsNot Nothing
    End Sub

    ''' <summary>
    ''' Picks a group of animals (xfrmSelectGroup); Nothing when the user cancels.
    ''' </summary>
    Private Function SelectGroup(ByVal male As Boolean) As ArrayList
        If RunRow() Is Nothing Then Return Nothing
        Using f As New xfrmSelectGroup(male)
            If f.ShowDialog(Me) <> DialogResult.OK Then Return Nothing
            ' The IDs are read before Using disposes the dialog.
            Return f.anis
        End Using
    End Function

    Private Sub xbtnAddGroupMales_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles xbtnAddGroupMales.Click
        Dim ids As ArrayList = SelectGroup(True)
        If ids IsNot Nothing Then AddBulls(ids)
    End Sub

    Private Sub xbtnAddGroupCows_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles xbtnAddGroupCows.Click
        Dim ids As ArrayList = SelectGroup(False)
        If ids IsNot Nothing Then AddCows(ids)
    End Sub

    Private Sub xbtnRemoveGroupCow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles xbtnRemoveGroupCow.Click
        Dim ids As ArrayList = SelectGroup(False)
        If ids Is Nothing Then Exit Sub
        For Each id As Object In ids
            ' Select may find no row; Delete removes a row added since the last save outright and
            ' marks a saved one for deletion by SaveRun.
            For Each r As DataRow In dsCows.PolicyRunCows.Select("Animal=" & id)
                r.Delete()
                Modified()
            Next
        Next
        ShowCounts()
    End Sub

    Private Sub xbtnRemoveBulls_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles xbtnRemoveBulls.Click
        ' Nothing when no data row is focused.
        Dim r As DataRow = xGVBulls.GetDataRow(xGVBulls.FocusedRowHandle)
        If r Is Nothing Then Exit Sub
        r.Delete()
        Modified()
        ShowCounts()
    End Sub

    Private Sub xbtnRemoveCows_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles xbtnRemoveCows.Click
        Dim r As DataRow = xGVCows.GetDataRow(xGVCows.FocusedRowHandle)
        If r Is Nothing Then Exit Sub
        r.Delete()
        Modified()
        ShowCounts()
    End Sub

    ''' <summary>
    ''' Sets one column on every row: the bulls' use on cows or heifers, the cows' counting as
    ''' cow (has calved) or as pregnant.
    ''' </summary>
    Private Sub SetAll(ByVal table As DataTable, ByVal column As String, ByVal value As Object)
        ' Select() skips deleted rows, whose values can no longer be set.
        For Each r As DataRow In table.Select()
            r(column) = value
        Next
        ' Called once per click, even when the table is empty.
        Modified()
    End Sub

    Private Sub xbtnSelAllMale_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles xbtnSelAllMale.Click
        SetAll(dsBulls.PolicyRunBulls, "UseOnCow", True)
    End Sub

    Private Sub xbtnSelNoMale_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles xbtnSelNoMale.Click
        SetAll(dsBulls.PolicyRunBulls, "UseOnCow", False)
    End Sub

    Private Sub xbtnSelAllMales2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles xbtnSelAllMales2.Click
        SetAll(dsBulls.PolicyRunBulls, "UseOnHeifer", True)
    End Sub

    Private Sub xbtnSelNoMales2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles xbtnSelNoMales2.Click
        SetAll(dsBulls.PolicyRunBulls, "UseOnHeifer", False)
    End Sub

    Private Sub xbtnSelAllFemale_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles xbtnSelAllFemale.Click
        SetAll(dsCows.PolicyRunCows, "Cow", True)
    End Sub

    Private Sub xbtnSelNoFemale_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles xbtnSelNoFemale.Click
        SetAll(dsCows.PolicyRunCows, "Cow", False)
    End Sub

    Private Sub xbtnSelAllFemale2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles xbtnSelAllFemale2.Click
        SetAll(dsCows.PolicyRunCows, "Pregnant", True)
    End Sub

    Private Sub xbtnSelNoFemale2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles xbtnSelNoFemale2.Click
        SetAll(dsCows.PolicyRunCows, "Pregnant", False)
    End Sub

    Private Sub xbtnSetMaxAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles xbtnSetMaxAll.Click
        ' CInt turns the spin edit's decimal value into a whole number of matings.
        SetAll(dsBulls.PolicyRunBulls, "MaxMatings", CInt(xnumMaxAll.Value))
    End Sub

    ''' <summary>
    ''' Blocks the chosen bull with the chosen cow, once.
    ''' </summary>
    Private Sub xbtnAddBlocks_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles xbtnAddBlocks.Click
        Dim bull As Object = xluBlockBull.EditValue, cow As Object = xluBlockCow.EditValue
        If bull Is Nothing OrElse cow Is Nothing OrElse RunRow() Is Nothing Then Exit Sub
        ' A pair is blocked only once.
        If dsBlocks.PolicyRunBlocks.Select("Bull=" & bull & " AND Cow=" & cow).Length > 0 Then Exit Sub
        Dim r As DataRow = dsBlocks.PolicyRunBlocks.NewRow()
        r("PolicyRunID") = CurPolicyRunID
        r("Bull") = bull
        r("Cow") = cow
        ' The same text LoadRun builds for loaded pairs, so new and loaded pairs read alike in the
        ' list.
        r("Description") = xrluAnimal.GetDisplayText(bull) & " x " & xrluAnimal.GetDisplayText(cow)
        dsBlocks.PolicyRunBlocks.Rows.Add(r)
        Modified()
    End Sub

    Private Sub xbtnRemoveBlocks_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles xbtnRemoveBlocks.Click
        ' TryCast gives Nothing when nothing is selected, and the click does nothing.
        Dim item As DataRowView = TryCast(xlstBlock.SelectedItem, DataRowView)
        If item Is Nothing Then Exit Sub
        item.Row.Delete()
        Modified()
    End Sub

    Private Sub xluBlock_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles xluBlockBull.EditValueChanged, xluBlockCow.EditValueChanged
        ' A pair needs both a bull and a cow before it can be added.
        xbtnAddBlocks.Enabled = xluBlockBull.EditValue IsNot Nothing AndAlso xluBlockCow.EditValue IsNot Nothing
    End Sub

#End Region

#Region " Wizard pages and layout "

    Private Sub xbtnNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles xbtnNext.Click
        ' Changing the page raises xtabMain_SelectedPageChanged, which updates the step and both
        ' buttons.
        If xtabMain.SelectedIndex < xtabMain.TabCount - 1 Then xtabMain.SelectedIndex += 1
    End Sub

    Private Sub xbtnPrev_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles xbtnPrev.Click
        If xtabMain.SelectedIndex > 0 Then xtabMain.SelectedIndex -= 1
    End Sub

    ''' <summary>
    ''' Keeps the wizard's step and its Back and Next buttons with the page shown.
    ''' </summary>
    Private Sub xtabMain_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles xtabMain.SelectedPageChanged
        ' The step counts from 1: the first tab, index 0, is step 1.
        ActionStep = xtabMain.SelectedIndex + 1
        xbtnPrev.Enabled = ActionStep > 1
        ' With n tabs, step n turns Next off and step 1 turns Back off.
        xbtnNext.Enabled = ActionStep < xtabMain.TabCount
        ' The bull and cow counts are refreshed on every page change.
        ShowCounts()
    End Sub

    ''' <summary>
    ''' The herd's list and the run's grid share a page half and half; the graphs page shows its
    ''' two charts one above the other.
    ''' </summary>
    Private Sub xfrmPolicyRunSetup_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Nothing is laid out while the tab control does not exist yet.
        If xtabMain Is Nothing Then Exit Sub
        ' Integer division: a width of 901 gives each half 450.
        panMalesLeft.Width = xtabMain.Width \ 2
        panFemalesLeft.Width = xtabMain.Width \ 2
        panGraphTop.Height = xtabMain.Height \ 2
    End Sub

    ''' <summary>
    ''' Shows how long the calculation has run.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Seconds since startTime, shown to one decimal: 12.34 s shows as "12.3 s".
        runTime = (Now - startTime).TotalSeconds
        lblTime.Text = Format(runTime, "0.0") & " s"
    End Sub

#End Region

End Class
