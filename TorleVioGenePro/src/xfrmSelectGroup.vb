' Lets the user pick animals of the active herd by birthdate range, status, group, policy-run
' membership, pairing or breeding-bull flag, and returns their IDs. The constructor records
' whether bulls or cows are being chosen and loads the policy runs. Load fills the status and
' group lookups and sets default dates. The checkbox handlers enable each lookup and keep the
' three policy-run options exclusive. On save, one SQL statement is built from the ticked options,
' and the matching IDs fill anis before the dialog closes with OK, so callers read anis only after
' that result.
Imports DevExpress.XtraEditors

Public Class xfrmSelectGroup

    Private MaleAnimals As Boolean

    ''' <summary>
    ''' Holds the selected animal IDs as Integers, filled only by the save handler.
    ''' </summary>
    Public anis As New ArrayList

    Sub New(ByVal Male As Boolean)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        MaleAnimals = Male
        ' One policy-run dataset backs all three run lookups below.
        varGPMain.LoadQuickPolicyRuns(dsPolicyRuns)
        ' The breeding-bull filter only applies to male selections.
        xchkBreedingBulls.Visible = Male
    End Sub

    Private Sub xfrmSelectGroup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim GetData As New OleDb.OleDbCommand("", varGPMain.GetNewCon)

        GetData.CommandText = "SELECT DISTINCT D.Status As Code FROM Animals A, AnimalDetails D WHERE A.ID=D.Animal AND A.HerdID=" & varGPMain.ActiveDB
        varGPMain.LoadDataset(dsStatus, GetData, 0, False, True, "")
        GetData.CommandText = "SELECT DISTINCT G.GroupName As Code FROM Animals A, AnimalGroups G WHERE A.ID=G.Animal AND A.HerdID=" & varGPMain.ActiveDB
        varGPMain.LoadDataset(dsGroups, GetData, 0, False, True, "")
        GetData.Connection.Close()
        ' Defaults to the past year, e.g. today minus one year up to today.
        Me.xdtFrom.EditValue = DateAdd(DateInterval.Year, -1, Date.Today)
        Me.xdtTo.EditValue = Date.Today
        varGPMain.SelectFirstxLU(xluStatus, dsStatus, "Code", 0, "nada", Nothing)
        varGPMain.SelectFirstxLU(xluGroup, dsGroups, "Code", 0, "nada", Nothing)
        varGPMain.SelectFirstxLU(xluPolicyRun, dsPolicyRuns, "ID", 0, -999, Nothing)
        varGPMain.SelectFirstxLU(Me.xluPairedPolicyRun, Me.dsPolicyRuns, "ID", 0, -999, Nothing)
        varGPMain.SelectFirstxLU(xluUnpaired, dsPolicyRuns, "ID", 0, -999, Nothing)
        varGPMain.LoadResStrings("", Me, Nothing)

    End Sub


    Private Sub xchkBirthdate_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles xchkBirthdate.CheckedChanged
        xdtFrom.Enabled = xchkBirthdate.Checked
        xdtTo.Enabled = xchkBirthdate.Checked
    End Sub

    Private Sub xchkStatus_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles xchkStatus.CheckedChanged
        xluStatus.Enabled = xchkStatus.Checked
    End Sub

    Private Sub xchkGroup_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles xchkGroup.CheckedChanged
        xluGroup.Enabled = xchkGroup.Checked
    End Sub

    Private Sub xchkPolicyRunAnimals_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles xchkPolicyRunAnimals.CheckedChanged
        xluPolicyRun.Enabled = xchkPolicyRunAnimals.Checked
        ' All three policy-run options alias their table as P, so unchecking the others keeps the
        ' FROM list from naming P twice.
        If xchkPolicyRunAnimals.Checked Then
            xchkPairedPolicyRun.Checked = False
            xchkUnpaired.Checked = False
        End If
    End Sub

    Private Sub xchkPairedPolicyRun_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles xchkPairedPolicyRun.CheckedChanged
        xluPairedPolicyRun.Enabled = xchkPairedPolicyRun.Checked
        If xchkPairedPolicyRun.Checked Then
            xchkPolicyRunAnimals.Checked = False
            xchkUnpaired.Checked = False
        End If
    End Sub

    Private Sub xchkUnpaired_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles xchkUnpaired.CheckedChanged
        xluUnpaired.Enabled = xchkUnpaired.Checked
        If xchkUnpaired.Checked Then
            xchkPolicyRunAnimals.Checked = False
            xchkPairedPolicyRun.Checked = False
        End If
    End Sub

    Private Sub xbtnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles xbtnSave.Click
        Dim Search As New OleDb.OleDbCommand, Results As OleDb.OleDbDataReader
        Dim SearchPara, SearchMainTable As String

        Search.Connection = varGPMain.GetNewCon
        ' Every query joins Animals to AnimalDetails and limits it to the active herd; each option
        ' then appends its own join and condition.
        SearchPara = " WHERE A.ID=D.Animal AND A.HerdID=" & varGPMain.ActiveDB
        SearchMainTable = ""
        ' DISTINCT removes repeats caused by extra joins, such as an animal in several groups.
        Search.CommandText = "SELECT DISTINCT A.ID FROM Animals A, AnimalDetails D"
        If Me.xchkBirthdate.Checked Then
            SearchPara &= " AND D.Birthdate>=stDate AND D.Birthdate<=endDate"
            ' OleDb binds parameters by position, so values must be added in the same order their
            ' names appear in SearchPara.
            Search.Parameters.Add("stDate", OleDb.OleDbType.DBDate).Value = Me.xdtFrom.EditValue
            Search.Parameters.Add("endDate", OleDb.OleDbType.DBDate).Value = Me.xdtTo.EditValue
        End If
        If xchkStatus.Checked Then
            SearchPara &= " AND Status=selStatus"
            Search.Parameters.Add("selStatus", OleDb.OleDbType.VarChar).Value = Me.xluStatus.EditValue
        End If
        If xchkGroup.Checked Then
            SearchPara &= " AND AG.Animal=A.ID AND GroupName=selGroup"
            SearchMainTable &= ", AnimalGroups AG"
            Search.Parameters.Add("selGroup", OleDb.OleDbType.VarChar).Value = Me.xluGroup.EditValue
        End If
        If xchkPolicyRunAnimals.Checked Then
            SearchPara &= " AND P.Animal=A.ID AND P.PolicyRunID=selRun"
            Search.Parameters.AddWithValue("selRun", Me.xluPolicyRun.EditValue)
            ' Cows and bulls keep their run membership in separate tables.
            SearchMainTable &= ", " & IIf(MaleAnimals, "PolicyRunBulls P", "PolicyRunCows P")
        End If
        If xchkPairedPolicyRun.Checked Then
            If MaleAnimals Then
                ' Bulls count as paired when some cow in the run used them; cows count when their
                ' BullUsed is not -1.
                SearchPara &= " AND P.BullUsed=A.ID AND P.PolicyRunID=selPairedRun"
            Else
                SearchPara &= " AND P.Animal=A.ID AND P.BullUsed<>-1 AND P.PolicyRunID=selPairedRun"
            End If
            Search.Parameters.AddWithValue("selPairedRun", Me.xluPairedPolicyRun.EditValue)
            SearchMainTable &= ", PolicyRunCows P"
        End If
        If Me.xchkBreedingBulls.Checked Then
            SearchPara &= " AND D.BreedingBull=True"
        End If
        If Me.xchkUnpaired.Checked Then
            If Me.MaleAnimals Then
                ' Bulls in the run that no cow of the same run used. The run ID appears twice, so
                ' it is bound twice under two names.
                SearchPara &= " AND P.Animal=A.ID AND P.PolicyRunID=selUnpairedRun AND P.Animal NOT IN (SELECT DISTINCT C.BullUsed FROM PolicyRunCows C WHERE C.PolicyRunID=selUnpairedRun2)"
                Search.Parameters.AddWithValue("selUnpairedRun", Me.xluUnpaired.EditValue)
                Search.Parameters.AddWithValue("selUnpairedRun2", Me.xluUnpaired.EditValue)
                SearchMainTable &= ", PolicyRunBulls P"
            Else
                ' A BullUsed of -1 marks a cow left without a bull in that run.
                SearchPara &= " AND P.Animal=A.ID AND P.BullUsed=-1 AND P.PolicyRunID=selUnpairedRun"
                Search.Parameters.AddWithValue("selUnpairedRun", Me.xluUnpaired.EditValue)
                SearchMainTable &= ", PolicyRunCows P"
            End If
        End If
        Search.CommandText &= SearchMainTable & SearchPara
        ' Cleared so repeated saves do not add to earlier results.
        anis.Clear()
        Try
            Results = Search.ExecuteReader
            While Results.Read
                ' The ID column is read as a 32-bit integer.
                anis.Add(Results.GetInt32(0))
            End While
        Finally
            ' Results stays Nothing if ExecuteReader throws; the connection is closed either way.
            If Results IsNot Nothing Then Results.Close()
            Search.Connection.Close()
        End Try
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub
End Class
