' Lets the user review proposed matings, apply shared values to a chosen set of them, and then
' post them. The constructor copies the incoming mating rows into the form's own dataset and fills
' the lookup lists: animals, calving seasons, three mating types and distinct bulls. The Load
' handler sets defaults and only then raises didLoad. Editor change handlers pass their values to
' UpdateAll, which writes the field into every selected, non-deleted row, while SelectRecords and
' the grid checkbox decide which rows are selected. Save hands the dataset to the data layer and
' closes the form only on success.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Public Class xfrmPostMatings

    ''' <summary>
    ''' Gates UpdateAll so that editor events raised while the form is still being set up write
    ''' nothing into rows; it becomes True near the end of Load.
    ''' </summary>
    Private didLoad As Boolean = False

    Public Enum SelectionMode
        All = 1
        None = 2
        Invert = 3
    End Enum

    ''' <summary>
    ''' Copies each row of matings.dsDPMatings into the form's own dataset by item array. Every copy
    ''' starts as MatingType 1 with both dates set to today.
    ''' </summary>
    Public Sub New(ByRef matings As dsMatings)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Dim i As Integer
        ' Sentinel for the distinct-bull pass below; it only needs to differ from the first
        ' GPBullID.
        Dim gName As Integer = -100
        ' The BeginDataUpdate/EndDataUpdate pair brackets the whole fill, so the grid is not
        ' refreshed for each added row.
        xabgvMain.BeginDataUpdate()
        dsMatings.Clear()
        For i = 0 To matings.dsDPMatings.Rows.Count - 1
            dsMatings.Tables(0).Rows.Add(matings.dsDPMatings.Rows(i).ItemArray)
            With dsMatings.Tables(0).Rows(i)
                .Item("MatingType") = 1
                .Item("DateIn") = Today
                .Item("DateOut") = Today
            End With
        Next i

        ' Add any initialization after the InitializeComponent() call.
        varGPMain.LoadQuickAnimals(dsQA)
        With varGPMain
            ' Only these two providers load calving seasons. Other sources get a single
            ' placeholder row with ID -100, which Load selects by default.
            If .SourceType = xfrmMain.Provider.DorriFenBEEF Or .SourceType = xfrmMain.Provider.DorriFenSHEEP Then
                .data.LoadQuickCalvingSeasons(dsCS)
            Else
                Dim _RowIs As DataRow
                _RowIs = dsCS.Lists.NewListsRow()
                _RowIs.Item("ID") = -100
                _RowIs.Item("Code") = "-"
                dsCS.Lists.AddListsRow(_RowIs)
            End If
            Dim _Row As DataRow
            ' Other handlers compare these negative IDs: a value above -2002 matches only -2001,
            ' which keeps the end date editable, and -2003 forces DateOut to equal DateIn.
            _Row = dsMatingType.Lists.NewListsRow
            _Row.Item("ID") = -2001
            _Row.Item("Name") = .getResString("31")
            dsMatingType.Lists.AddListsRow(_Row)
            _Row = dsMatingType.Lists.NewListsRow
            _Row.Item("ID") = -2002
            _Row.Item("Name") = .getResString("32")
            dsMatingType.Lists.AddListsRow(_Row)
            _Row = dsMatingType.Lists.NewListsRow
            _Row.Item("ID") = -2003
            _Row.Item("Name") = .getResString("33")
            dsMatingType.Lists.AddListsRow(_Row)
        End With
        ' Sorting by bull makes equal GPBullID values adjacent, so comparing each one with the
        ' previous value (gName) adds every bull once. For example, bulls 7, 7, 9 give two rows, 7
        ' and 9.
        matings.dsDPMatings.DefaultView.Sort = "GPBullID"
        For i = 0 To matings.dsDPMatings.DefaultView.Count - 1
            With matings.dsDPMatings.DefaultView(i)
                If gName <> .Item("GPBullID") Then
                    Dim _Row As DataRow
                    _Row = dsQB.QuickAnimals.NewQuickAnimalsRow
                    _Row.Item("ID") = .Item("GPBullID")
                    _Row.Item("IDnr") = xrluAni.GetDisplayText(.Item("GPBullID"))
                    dsQB.QuickAnimals.Rows.Add(_Row)
                    gName = .Item("GPBullID")
                End If
            End With
        Next i
        xabgvMain.EndDataUpdate()
    End Sub

    Private Sub xfrmPostMatings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim cmp As New ArrayList
        cmp.Add(xgbMatings)
        cmp.Add(colSelected)
        cmp.Add(colPost)
        cmp.Add(colBull)
        cmp.Add(colCow)
        cmp.Add(colMatingType)
        cmp.Add(colCalvingSeason)
        cmp.Add(colDateIn)
        cmp.Add(colDateOut)
        varGPMain.LoadResStrings("", cmp, Nothing)
        varGPMain.LoadResStrings("", Me, Nothing)

        xdtStart.EditValue = Today
        xdtEnd.EditValue = Today
        xlumatingType.EditValue = -2001
        xluCS.EditValue = -100
        ' Uses the same provider test as the constructor, so the season picker is enabled only
        ' where real seasons were loaded.
        xluCS.Enabled = varGPMain.SourceType = xfrmMain.Provider.DorriFenBEEF Or varGPMain.SourceType = xfrmMain.Provider.DorriFenSHEEP
        ' Must be set before the four handler calls below, because each of them ends in UpdateAll,
        ' which does nothing while didLoad is False. The calls push the defaults into whichever
        ' rows are selected at this point.
        didLoad = True
        xluCS_EditValueChanged(Nothing, Nothing)
        xlumatingType_EditValueChanged(Nothing, Nothing)
        xdtStart_EditValueChanged(Nothing, Nothing)
        xdtEnd_EditValueChanged(Nothing, Nothing)
    End Sub

    Private Sub xbtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xbtnExit.Click
        Close()
    End Sub

    Private Sub xbtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xbtnSave.Click
        ' The form closes only when PostMatings reports success; otherwise it stays open with the
        ' edits intact.
        If varGPMain.data.PostMatings(dsMatings, xchkExcludePregAnis.Checked) Then
            Close()
        End If
    End Sub

    Private Sub xdtStart_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles xdtStart.LostFocus
        ' A date that CheatCheckOK rejects is replaced with varGPMain.regDate.
        If Not varGPMain.CheatCheckOK(xdtStart.EditValue) Then xdtStart.EditValue = varGPMain.regDate
    End Sub

    Private Sub xdtEnd_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles xdtEnd.LostFocus
        If Not varGPMain.CheatCheckOK(xdtEnd.EditValue) Then xdtEnd.EditValue = varGPMain.regDate
    End Sub

    ''' <summary>
    ''' Works over the grid view's rows rather than the table. A Bull of -1 means every row;
    ''' otherwise only rows whose GPBullID equals Bull change. The final UpdateCurrentRow commits
    ''' the focused row.
    ''' </summary>
    Public Sub SelectRecords(ByVal What As SelectionMode, Optional ByVal Bull As Integer = -1)
        Dim i As Integer
        Dim rDR As DataRow
        For i = 0 To xabgvMain.RowCount - 1
            rDR = xabgvMain.GetDataRow(i)
            If (Bull = -1 Or rDR.Item("GPBullID") = Bull) Then
                Select Case What
                    Case SelectionMode.All
                        rDR.Item("Selected") = True
                    Case SelectionMode.Invert
                        rDR.Item("Selected") = Not rDR.Item("Selected")
                    Case SelectionMode.None
                        rDR.Item("Selected") = False
                End Select
            End If
        Next
        xabgvMain.UpdateCurrentRow()
    End Sub

    ''' <summary>
    ''' Keeps rows of mating type -2003 on a single date. Setting DateIn to the 5th on such a row
    ''' also sets DateOut to the 5th, and the reverse holds for DateOut; switching a row to -2003
    ''' copies its DateIn to DateOut. The first UpdateCurrentRow commits any pending grid edit, so
    ''' the Selected flags read here are current.
    ''' </summary>
    Public Sub UpdateAll(ByVal FieldName As String, ByVal FieldVal As Object)
        If didLoad Then
            xabgvMain.UpdateCurrentRow()
            For i As Integer = 0 To dsMatings.dsDPMatings.Rows.Count - 1
                With dsMatings.dsDPMatings.Rows(i)
                    If Not .RowState = DataRowState.Deleted Then
                        If CBool(.Item("Selected")) = True Then
                            .Item(FieldName) = FieldVal
                            If FieldName = "DateIn" Then
                                If .Item("MatingType") = -2003 Then .Item("DateOut") = .Item("DateIn")
                            End If
                            If FieldName = "DateOut" Then
                                If .Item("MatingType") = -2003 Then .Item("DateIn") = .Item("DateOut")
                            End If
                            If FieldName = "MatingType" Then
                                If FieldVal = -2003 Then .Item("DateOut") = .Item("DateIn")
                            End If
                        End If
                    End If
                End With
            Next
        End If
        xabgvMain.UpdateCurrentRow()
    End Sub

    Private Sub xbtnSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xbtnSelectAll.Click
        SelectRecords(SelectionMode.All)
    End Sub

    Private Sub xbtnInvertSelection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xbtnInvertSelection.Click
        SelectRecords(SelectionMode.Invert)
    End Sub

    Private Sub xbtnSelectNone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xbtnSelectNone.Click
        SelectRecords(SelectionMode.None)
    End Sub

    Private Sub xbtnSelMale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xbtnSelMale.Click
        ' Limits the selection to rows whose GPBullID matches the bull chosen in xluMale.
        SelectRecords(SelectionMode.All, xluMale.EditValue)
    End Sub

    Private Sub xbtnSelNoneMale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xbtnSelNoneMale.Click
        SelectRecords(SelectionMode.None, xluMale.EditValue)
    End Sub

    Private Sub xluCS_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xluCS.EditValueChanged
        UpdateAll("CalvingSeason", xluCS.EditValue)
    End Sub

    Private Sub xlumatingType_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xlumatingType.EditValueChanged
        ' Of the three types, only -2001 leaves the end date editable. The start handler then
        ' reruns so that -2002 and -2003 get end equal to start before the type is written.
        xdtEnd.Enabled = xlumatingType.EditValue > -2002
        xdtStart_EditValueChanged(Nothing, Nothing)
        UpdateAll("MatingType", xlumatingType.EditValue)
    End Sub

    Private Sub xdtStart_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xdtStart.EditValueChanged
        ' For -2002 and -2003 the end date follows the start. Otherwise the end moves forward only
        ' when the start passes it; a start on the 10th with an end on the 8th gives an end on the
        ' 10th. Setting xdtEnd raises its own handler, which writes DateOut.
        If xlumatingType.EditValue <= -2002 Then xdtEnd.EditValue = xdtStart.EditValue
        If xdtStart.EditValue > xdtEnd.EditValue Then
            xdtEnd.EditValue = xdtStart.EditValue
        End If
        UpdateAll("DateIn", xdtStart.EditValue)
    End Sub

    Private Sub xdtEnd_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xdtEnd.EditValueChanged
        ' Pulling the start back raises the start handler, which writes DateIn. Together the two
        ' handlers keep start on or before end.
        If xdtEnd.EditValue < xdtStart.EditValue Then xdtStart.EditValue = xdtEnd.EditValue
        UpdateAll("DateOut", xdtEnd.EditValue)
    End Sub

    Private Sub rdoYes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoYes.CheckedChanged
        UpdateAll("Post", rdoYes.Checked)
    End Sub

    Private Sub rdoNo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoNo.CheckedChanged
        ' Both radio handlers fire on a switch and write the same value. Choosing No gives False
        ' from rdoNo (Not True) and also from rdoYes (now unchecked).
        UpdateAll("Post", Not rdoNo.Checked)
    End Sub

    Private Sub xbtnMoveToGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xbtnMoveToGroup.Click
        Dim i As Integer
        Dim Cows As New ArrayList
        Dim rDR As DataRow
        ' Commits any pending checkbox edit so the Selected flags read below are current.
        xabgvMain.UpdateCurrentRow()
        For i = 0 To xabgvMain.RowCount - 1
            rDR = xabgvMain.GetDataRow(i)
            If CBool(rDR.Item("Selected")) Then
                ' Each selected row adds its Cow with no duplicate check, while each Bull is added
                ' only if it is not already in the list.
                Cows.Add(rDR.Item("Cow"))
                If Not Cows.Contains(rDR.Item("Bull")) Then
                    Cows.Add(rDR.Item("Bull"))
                End If
            End If
        Next
        ' If no row is selected the list is empty, and an error is shown instead of the group
        ' move.
        If Cows.Count > 0 Then
            varGPMain.data.ShowGroupMove(Me, Cows)
        Else
            varGPMain.ShowError(clGPCommonMain.ErrMsgTypes.NoAnimalsSelected, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Running count shared between the Start, Calculate and Finalize phases of the custom summary.
    ''' It counts rows whose field value is true; for example, values True, False, True finalize to
    ''' 2.
    ''' </summary>
    Private cCnt As Integer

    Private Sub xabgvMain_CustomSummaryCalculate(ByVal sender As System.Object, ByVal e As DevExpress.Data.CustomSummaryEventArgs) Handles xabgvMain.CustomSummaryCalculate
        Select Case e.SummaryProcess
            Case DevExpress.Data.CustomSummaryProcess.Start
                cCnt = 0
            Case DevExpress.Data.CustomSummaryProcess.Calculate
                If e.FieldValue Then cCnt += 1
            Case DevExpress.Data.CustomSummaryProcess.Finalize
                e.TotalValue = cCnt
        End Select
    End Sub

    Private Sub xrchk_EditValueChanging(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles xrchk.EditValueChanging
        ' Writes the checkbox's new value straight into the focused row's column while the edit is
        ' still in progress, so the data row holds it before the grid commits the edit. Nothing is
        ' written when the focused handle has no data row.
        Dim rw As DataRow = xabgvMain.GetDataRow(xabgvMain.FocusedRowHandle)
        If Not rw Is Nothing Then
            rw.Item(xabgvMain.FocusedColumn.FieldName) = e.NewValue
        End If
    End Sub
End Class
