Imports System.Data.OleDb
Imports DevExpress.XtraBars

Partial Public Class xfrmPolicyRunSetup
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Post matings and export bull choices to the herd program "

    ''' <summary>
    ''' Opens the post window on the run's matings: every cow that has a bull, selected and to be
    ''' posted, with the cow and bull under the herd program's IDs (the bull also by its
    ''' registration number) and under GenePro's.
    ''' </summary>
    Private Sub xbbiPostMatings_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles xbbiPostMatings.ItemClick
        Dim ds As New dsMatings
        Dim cmd As OleDbCommand = HostAnimalCommand()
        For Each cow As DataRow In dsCows.PolicyRunCows.Rows
            If cow.RowState = DataRowState.Deleted OrElse IsDBNull(cow("BullUsed")) OrElse cow("BullUsed") = -1 Then Continue For
            Dim bull As Object() = HostAnimal(cmd, cow("BullUsed"))
            Dim r As DataRow = ds.dsDPMatings.NewRow()
            r("Selected") = True
            r("Post") = True
            r("Bull") = bull(0)
            r("BullReg") = bull(1)
            r("Cow") = HostAnimal(cmd, cow("Animal"))(0)
            r("GPBullID") = cow("BullUsed")
            r("GPCowID") = cow("Animal")
            ds.dsDPMatings.Rows.Add(r)
        Next
        cmd.Connection.Close()

        Using f As New xfrmPostMatings(ds)
            f.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' Opens the export window on every calculated cow's three best bulls and the bull she was
    ''' given (-1 where there is none), under the herd program's IDs and registration numbers.
    ''' </summary>
    Private Sub xbtnExportBullSelection_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles xbtnExportBullSelection.ItemClick
        Dim ds As New dsChoices
        Dim cmd As OleDbCommand = HostAnimalCommand()
        For Each cDB As DataRow In dsCalc.Calc.Rows
            Dim r As DataRow = ds.dsBullChoices.NewRow()
            Dim dam As Object() = HostAnimal(cmd, cDB("Cow"))
            r("Dam") = dam(0)
            r("DamReg") = dam(1)

            Dim chosen As New Dictionary(Of String, Object)
            Dim best As List(Of Integer) = BestBulls(cDB)
            For k As Integer = 1 To 3
                chosen("Bull" & k) = If(k <= best.Count, bulls.AnimalDetails.Rows(best(k - 1) - 1)("Animal"), -1)
            Next
            Dim cowPos As Integer = varGPMain.GetDSItemPos(dsCows, cDB("Cow"), "Animal", 0)
            chosen("Choice") = If(cowPos >= 0, dsCows.PolicyRunCows.Rows(cowPos)("BullUsed"), -1)

            For Each col As String In chosen.Keys
                Dim bull As Object() = HostAnimal(cmd, chosen(col))
                r(col) = bull(0)
                r(col & "Reg") = bull(1)
                r(col & "Str") = xrluAnimal2.GetDisplayText(chosen(col))
            Next
            ds.dsBullChoices.Rows.Add(r)
        Next
        cmd.Connection.Close()

        Using f As New xfrmPostChoices(ds)
            f.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' The bulls the cow may have (their numbers n in the Calc columns b{n}), best first as the
    ''' calculation ranks her choices: lowest score (b{n}lp) first.
    ''' </summary>
    Private Function BestBulls(ByVal cDB As DataRow) As List(Of Integer)
        Dim order As New List(Of Integer)
        For b As Integer = 1 To bulls.AnimalDetails.Rows.Count
            If (cDB("b" & b & "err") And Not WarnOnlyErrors) = 0 Then order.Add(b)
        Next
        order.Sort(Function(x, y) CDbl(cDB("b" & x & "lp")).CompareTo(CDbl(cDB("b" & y & "lp"))))
        Return order
    End Function

    ''' <summary>
    ''' Posting, exporting and the Commands menu's results and table work on the calculated
    ''' matings, so their items are enabled once there are some (a calculation, or a run opened
    ''' with its matings, shows the results page).
    ''' </summary>
    Private Sub EnablePostItems(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles xtabMain.SelectedPageChanged
        xbbiPostMatings.Enabled = dsCalc.Calc.Rows.Count > 0
        xbtnExportBullSelection.Enabled = xbbiPostMatings.Enabled
        xbbiShowResults.Enabled = xbbiPostMatings.Enabled
        xbbiPolicyRunTable.Enabled = xbbiPostMatings.Enabled
    End Sub

    Private Function HostAnimalCommand() As OleDbCommand
        Dim cmd As New OleDbCommand("SELECT A.DBID, D.RegNumber FROM Animals A LEFT JOIN AnimalDetails D ON D.Animal = A.ID WHERE A.ID = ?", varGPMain.GetNewCon())
        cmd.Parameters.Add("ID", OleDbType.Integer)
        Return cmd
    End Function

    ''' <summary>
    ''' The herd program's ID (-1 when it has none) and the registration number of a GenePro
    ''' animal; -1 and "" for no animal (-1).
    ''' </summary>
    Private Function HostAnimal(ByVal cmd As OleDbCommand, ByVal animal As Object) As Object()
        Dim result As Object() = {-1, ""}
        If IsDBNull(animal) OrElse animal = -1 Then Return result
        cmd.Parameters(0).Value = animal
        Using rdr As OleDbDataReader = cmd.ExecuteReader()
            If rdr.Read() Then
                If Not rdr.IsDBNull(0) Then result(0) = rdr.GetInt32(0)
                If Not rdr.IsDBNull(1) Then result(1) = rdr.GetString(1)
            End If
        End Using
        Return result
    End Function

#End Region

End Class
