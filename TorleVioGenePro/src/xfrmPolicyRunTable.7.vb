' Shows a banded grid of calculated results with one band per animal, up to 30 bands. On the first
' activation the form loads the data, adds conditional formats to each band's columns through
' GetNewCondition, hides the bands that have no animal, and loads display strings for the grid and
' the form. A custom summary counts the cells that equal 1. The buttons close the form or pass
' printing to the calling window, and right-clicking a label and entering a matching word reveals
' extra columns.
Imports DevExpress.XtraGrid
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.BandedGrid

Partial Public Class xfrmPolicyRunTable
  Inherits DevExpress.XtraEditors.XtraForm

  ''' <summary>
  ''' Activated fires every time the form regains focus, so the didload flag limits setup to the
  ''' first time. The flag is set before any work because the DoEvents call below can raise
  ''' Activated again while setup is still running.
  ''' </summary>
  Private Sub xfrmPolicyRunTable_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
    If Me.didload = False Then
      Dim i As Integer
      Dim sBaseColumnName As String
      Dim arrColumns As New ArrayList

      didload = True
      Me.Cursor = Cursors.WaitCursor

      ' Holds back grid refreshes while data loads and rules are added. EndDataUpdate further down
      ' must always pair with this call.
      Me.xabgvCalc.BeginDataUpdate()
      varGPMain.LoadQuickAnimals(dsQA, True, True, True, True, False)
      Me.Refresh()
      Application.DoEvents()

      'add the extra formatting for the extra columns that can appear, and then define all other columns used as namestrings
      For i = 1 To 30
        ' Each band's columns share this prefix. For example, i = 3 gives colb3r1, colb3s1,
        ' colb3i1, colb3o1, colb3ao1, colb3lp1 and colb3err1.
        sBaseColumnName = "colb" & i.ToString
        'inbreeding1
        Me.xabgvCalc.FormatConditions.Add(GetNewCondition(Me.xabgvCalc, sBaseColumnName & "r1", FormatConditionEnum.Greater, CInt(Me.pInbreedMax), Color.Red, Color.White))
        'own1 - born in the herd?
        Me.xabgvCalc.FormatConditions.Add(GetNewCondition(Me.xabgvCalc, sBaseColumnName & "o1", FormatConditionEnum.Equal, 1, Color.Green, Color.White))
        'aa (anyone active) own1 - born in the herd?
        Me.xabgvCalc.FormatConditions.Add(GetNewCondition(Me.xabgvCalc, sBaseColumnName & "ao1", FormatConditionEnum.Equal, 1, Color.Blue, Color.White))
        'add the columns to the array for namestring loading
        arrColumns.Add(Me.xabgvCalc.Columns.ColumnByName(sBaseColumnName & "r1"))
        arrColumns.Add(Me.xabgvCalc.Columns.ColumnByName(sBaseColumnName & "s1"))
        arrColumns.Add(Me.xabgvCalc.Columns.ColumnByName(sBaseColumnName & "i1"))
        arrColumns.Add(Me.xabgvCalc.Columns.ColumnByName(sBaseColumnName & "o1"))
        arrColumns.Add(Me.xabgvCalc.Columns.ColumnByName(sBaseColumnName & "ao1"))
        arrColumns.Add(Me.xabgvCalc.Columns.ColumnByName(sBaseColumnName & "lp1"))
        ' The s1 column is shown only when VarAvailable converts to True, which means it is
        ' nonzero.
        Me.xabgvCalc.Columns.ColumnByName(sBaseColumnName & "s1").Visible = CBool(varGPMain.data.VarAvailable)

        ' Each err1 rule below uses the same colour for background and text, so the number itself
        ' is hidden and only the colour shows.
        sBaseColumnName = "colb" & i.ToString & "err1"
        ' Every rule matches one exact power of two. A cell that holds a combined value, such as
        ' 3, matches none of them and keeps its default look.
        Me.xabgvCalc.FormatConditions.Add(GetNewCondition(Me.xabgvCalc, sBaseColumnName, FormatConditionEnum.Equal, 1, Color.Red, Color.Red))
        Me.xabgvCalc.FormatConditions.Add(GetNewCondition(Me.xabgvCalc, sBaseColumnName, FormatConditionEnum.Equal, 256, Color.DarkOrange, Color.DarkOrange))
        Me.xabgvCalc.FormatConditions.Add(GetNewCondition(Me.xabgvCalc, sBaseColumnName, FormatConditionEnum.Equal, 2, Color.DeepPink, Color.DeepPink))
        Me.xabgvCalc.FormatConditions.Add(GetNewCondition(Me.xabgvCalc, sBaseColumnName, FormatConditionEnum.Equal, 4, Color.Purple, Color.Purple))
        Me.xabgvCalc.FormatConditions.Add(GetNewCondition(Me.xabgvCalc, sBaseColumnName, FormatConditionEnum.Equal, 8, Color.DimGray, Color.DimGray))
        Me.xabgvCalc.FormatConditions.Add(GetNewCondition(Me.xabgvCalc, sBaseColumnName, FormatConditionEnum.Equal, 64, Color.Gold, Color.Gold))
        Me.xabgvCalc.FormatConditions.Add(GetNewCondition(Me.xabgvCalc, sBaseColumnName, FormatConditionEnum.Equal, 128, Color.Maroon, Color.Maroon))
        Me.xabgvCalc.FormatConditions.Add(GetNewCondition(Me.xabgvCalc, sBaseColumnName, FormatConditionEnum.Equal, 512, Color.Black, Color.Black))
        Me.xabgvCalc.FormatConditions.Add(GetNewCondition(Me.xabgvCalc, sBaseColumnName, FormatConditionEnum.Equal, 1024, Color.Cyan, Color.Cyan))
        Me.xabgvCalc.FormatConditions.Add(GetNewCondition(Me.xabgvCalc, sBaseColumnName, FormatConditionEnum.Equal, 32, Color.Lime, Color.Lime))
        Me.xabgvCalc.FormatConditions.Add(GetNewCondition(Me.xabgvCalc, sBaseColumnName, FormatConditionEnum.Equal, 2048, Color.LightSalmon, Color.LightSalmon))
        Me.xabgvCalc.FormatConditions.Add(GetNewCondition(Me.xabgvCalc, sBaseColumnName, FormatConditionEnum.Equal, 4096, Color.Violet, Color.Violet))
        Me.xabgvCalc.FormatConditions.Add(GetNewCondition(Me.xabgvCalc, sBaseColumnName, FormatConditionEnum.Equal, 8192, Color.Wheat, Color.Wheat))
        Me.xabgvCalc.FormatConditions.Add(GetNewCondition(Me.xabgvCalc, sBaseColumnName, FormatConditionEnum.Equal, 16384, Color.SaddleBrown, Color.SaddleBrown))
        Me.xabgvCalc.FormatConditions.Add(GetNewCondition(Me.xabgvCalc, sBaseColumnName, FormatConditionEnum.Equal, 32768, Color.Chocolate, Color.Chocolate))
        arrColumns.Add(Me.xabgvCalc.Columns.ColumnByName(sBaseColumnName))
      Next

      'make the grid bands disappear if there isn't an animal in that column
      For i = 1 To Me.pBulls.AnimalDetails.Rows.Count
        ' Bands are numbered from 1 and rows from 0, so band xgbN shows the display text of row
        ' N-1's Animal value.
        Me.xabgvCalc.Bands("xgb" & i.ToString).Caption = Me.xrluAni.GetDisplayText(Me.pBulls.AnimalDetails.Rows(i - 1)("Animal"))
        Me.xabgvCalc.Bands("xgb" & i.ToString).Visible = True
      Next
      ' Hides the leftover bands. With 4 animals, bands 1 to 4 stay visible and bands 5 to 30 are
      ' hidden.
      For i = (Me.pBulls.AnimalDetails.Rows.Count + 1) To 30
        Me.xabgvCalc.Bands("xgb" & i.ToString).Visible = False
      Next

      'define all other columns used as namestrings
      arrColumns.Add(Me.colCow1) : arrColumns.Add(Me.colMated)
      'load the namestrings!
      varGPMain.LoadResStrings("", arrColumns, Nothing)
      ' The collected columns are processed first, then the form as a whole.
      varGPMain.LoadResStrings("", Me, Nothing)

      Me.xabgvCalc.EndDataUpdate()
      ' Column widths are fitted only after EndDataUpdate, so they are measured against the loaded
      ' rows and the final captions.
      Me.xabgvCalc.BestFitColumns()
      Application.DoEvents()
      Me.Cursor = Cursors.Default
    End If

  End Sub

  ''' <summary>
  ''' Builds one rule that applies when the named column's value meets the comparison. The rule is
  ''' not attached to the view here, so the caller must add it to FormatConditions. HighPriority
  ''' lets this appearance override other appearances on the cell, and the text is centred both
  ''' ways.
  ''' </summary>
  Private Function GetNewCondition(ByRef xabgv As AdvBandedGridView, ByVal colName As String, ByVal condition As DevExpress.XtraGrid.FormatConditionEnum, ByVal value As Integer, ByVal BackColor As Color, ByVal ForeColor As Color) As StyleFormatCondition
    Dim newCondition As New StyleFormatCondition()
    newCondition.Condition = condition
    newCondition.Value1 = value
    newCondition.Appearance.Options.HighPriority = True
    newCondition.Appearance.BackColor = BackColor
    newCondition.Appearance.ForeColor = ForeColor
    newCondition.Appearance.TextOptions.VAlignment = VertAlignment.Center
    newCondition.Appearance.TextOptions.HAlignment = HorzAlignment.Center
    newCondition.Appearance.Options.UseBackColor = True
    newCondition.Appearance.Options.UseForeColor = True
    newCondition.Appearance.Options.UseTextOptions = True

    newCondition.Column = xabgv.Columns.ColumnByName(colName)
    Return newCondition
  End Function

  ''' <summary>
  ''' Counts the rows whose field equals exactly 1. Start resets the total and Calculate adds one
  ''' per match, so the values 1, 0, 1 give 2. Other stages are ignored, so the total stays as
  ''' counted.
  ''' </summary>
  Private Sub xabgvCalc_CustomSummaryCalculate(ByVal sender As Object, ByVal e As DevExpress.Data.CustomSummaryEventArgs) Handles xabgvCalc.CustomSummaryCalculate
    Select Case e.SummaryProcess
      Case DevExpress.Data.CustomSummaryProcess.Start
        e.TotalValue = 0
      Case DevExpress.Data.CustomSummaryProcess.Calculate
        If e.FieldValue = 1 Then e.TotalValue += 1
    End Select
  End Sub

  Private Sub xbtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xbtnExit.Click
    Me.Close()
  End Sub

  Private Sub xbtnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xbtnPrint.Click
    Me.Cursor = Cursors.AppStarting
    ' Printing is done by the calling window's print handler, which receives 1I as its sender. The
    ' cursor is reset only after that call returns.
    Me.pCallWin.xbbiPrintList2_ItemClick(1I, Nothing)
    Me.Cursor = Cursors.Default
  End Sub

  Private Sub lblColMinProp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblColMinProp.Click

  End Sub


  ''' <summary>
  ''' Right-clicking opens a prompt whose text comes from resource strings 370 and 371. The answer
  ''' is upper-cased before it is compared, so "tw" also matches. These columns use the b{n}i
  ''' naming, a different pattern from the colb names used above.
  ''' </summary>
  Private Sub lblColMinProp_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblColMinProp.MouseUp
    If e.Button = MouseButtons.Right Then
      If UCase(InputBox(varGPMain.getResString(370), varGPMain.getResString(371))) = "TW" Then
        Dim i As Integer
        For i = 1 To 30
          Me.xabgvCalc.Columns("b" & i.ToString & "i").Visible = True
        Next
      End If
    End If
  End Sub

End Class
