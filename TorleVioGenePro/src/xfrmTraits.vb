''' <summary>
''' The breeding-policy editor: adds, renames and deletes the policies of this source, and sets
''' each trait's range (minimum, optimal, maximum), include, warn and priority, with the trait's
''' distribution in the herd beside it (xucTraitDistribution).
''' </summary>
Public Class xfrmTraits

    Private CurPolicyID As Integer = -1
    Private CurName As String = ""
    ''' <summary>
    ''' Set while the policy and its traits are loaded, so the loading itself changes nothing.
    ''' </summary>
    Private loading As Boolean

    Public Sub New(ByVal PolicyID As Object)
        InitializeComponent()
        oleCon.ConnectionString = varGPMain.ConString
        ' A change the grid makes to the focused trait shows in the distribution too.
        AddHandler dsBPTraits.BreedPolicyTraits.ColumnChanged, AddressOf ShowTrait
        ReloadPolicies(PolicyID)
    End Sub

    Private Sub xfrmTraits_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        varGPMain.LoadResStrings("", Me)
        varGPMain.LoadResStrings("", New ArrayList(New Object() {colTrait, colUsed, colWarn, colPriority, colMinVal, colOptimal, colMaxVal}))
        ShowTrait()
    End Sub

    Private Function Changed() As Boolean
        Return dsBPTraits.HasChanges() OrElse (CurPolicyID <> -1 AndAlso Trim(xtxtName.Text) <> CurName)
    End Function

    ''' <summary>
    ''' Lists the source's policies and opens the given one, else the first.
    ''' </summary>
    Private Sub ReloadPolicies(ByVal PolicyID As Object)
        loading = True
        varGPMain.LoadQuickBreedPolicies(dsPolicies)
        varGPMain.SelectFirstxLU(xluPolicy, dsPolicies, "ID", 0, -999, PolicyID)
        loading = False
        LoadPolicy()
    End Sub

    ''' <summary>
    ''' Loads the chosen policy's traits, with their order, visibility, averages and whether they
    ''' can be included.
    ''' </summary>
    Private Sub LoadPolicy()
        loading = True
        dsBPTraits.Clear()
        CurPolicyID = If(xluPolicy.EditValue Is Nothing, -1, CInt(xluPolicy.EditValue))
        CurName = If(CurPolicyID = -1, "", xluPolicy.Text)
        xtxtName.Text = CurName
        daBPTraits.SelectCommand.Parameters(0).Value = CurPolicyID
        daBPTraits.Fill(dsBPTraits)
        varGPMain.SortPolicyTraits(dsBPTraits)
        varGPMain.LinkBreedAVG(dsBPTraits)
        varGPMain.DisableNonPolicyTraits(dsBPTraits)
        For Each dr As DataRow In dsBPTraits.BreedPolicyTraits.Rows
            With varGPMain.GetTraitByDBFieldPos(dr("TraitNum"))
                dr("TraitStr") = .Code & " - " & .Name
            End With
        Next
        dsBPTraits.AcceptChanges()
        bsBPTraits.Sort = "SortOrder"
        varGPMain.SetTraitVisibilityFilter(dsBPTraits, bsBPTraits)
        loading = False
        ShowTrait()
    End Sub

    Private Sub xluPolicy_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles xluPolicy.EditValueChanged
        If loading Then Exit Sub
        If Changed() AndAlso varGPMain.Confirm(clGPCommonMain.ConfirmTypes.NotSavedSaveNow) Then SavePolicy()
        LoadPolicy()
    End Sub

    ''' <summary>
    ''' Shows the focused trait's distribution and range.
    ''' </summary>
    Private Sub ShowTrait() Handles xGVTraits.FocusedRowChanged
        Dim dr As DataRow = xGVTraits.GetDataRow(xGVTraits.FocusedRowHandle)
        If loading OrElse dr Is Nothing Then Exit Sub
        loading = True
        xucDist.ChangeTrait(dr("TraitStr"), dr("TraitNum"), dr("Used"), dr("Warn"), dr("Priority"), dr("MinVal"), dr("Optimal"), dr("MaxVal"), dr("HasHerdAVG"), dr("HerdAVG"), dr("HasBreedAVG"), dr("BreedAVG"), -1)
        loading = False
    End Sub

    ''' <summary>
    ''' The range, include, warn and priority set in the distribution go to the focused trait; a
    ''' trait that cannot be included stays out.
    ''' </summary>
    Private Sub xucDist_RangesChanged(ByVal Use As Boolean, ByVal Warn As Boolean, ByVal Priority As Integer, ByVal min As Double, ByVal Optimal As Double, ByVal max As Double) Handles xucDist.RangesChanged
        Dim dr As DataRow = xGVTraits.GetDataRow(xGVTraits.FocusedRowHandle)
        If loading OrElse dr Is Nothing Then Exit Sub
        loading = True
        dr("Used") = Use And dr("CanInclude")
        dr("Warn") = Warn
        dr("Priority") = Priority
        dr("MinVal") = min
        dr("Optimal") = Optimal
        dr("MaxVal") = max
        loading = False
    End Sub

    ''' <summary>
    ''' Saves the name and the traits of the open policy in one transaction, after asking when
    ''' mating runs use it. Returns False when nothing was saved.
    ''' </summary>
    Private Function SavePolicy() As Boolean
        Dim cmd As New OleDb.OleDbCommand("SELECT Count(*) FROM PolicyRuns WHERE PolicyID=?", oleCon)
        Dim trans As OleDb.OleDbTransaction

        If CurPolicyID = -1 Then Return False
        xGVTraits.UpdateCurrentRow()
        oleCon.Open()
        cmd.Parameters.Add("PolicyID", OleDb.OleDbType.Integer).Value = CurPolicyID
        If CInt(cmd.ExecuteScalar()) > 0 AndAlso Not varGPMain.Confirm(clGPCommonMain.ConfirmTypes.PolicyAtRunsContinueSave) Then
            oleCon.Close()
            Return False
        End If
        trans = oleCon.BeginTransaction()
        Try
            cmd.Transaction = trans
            daBPTraits.UpdateCommand.Transaction = trans
            cmd.CommandText = "UPDATE BreedPolicies SET Name=?, Modified=?, ModifiedTicks=? WHERE ID=?"
            cmd.Parameters.Clear()
            cmd.Parameters.Add("Name", OleDb.OleDbType.VarWChar).Value = Trim(xtxtName.Text)
            cmd.Parameters.Add("Modified", OleDb.OleDbType.DBDate).Value = Now
            cmd.Parameters.Add("ModifiedTicks", OleDb.OleDbType.Double).Value = CDbl(Now.Ticks)
            cmd.Parameters.Add("ID", OleDb.OleDbType.Integer).Value = CurPolicyID
            cmd.ExecuteNonQuery()
            daBPTraits.Update(dsBPTraits)
            trans.Commit()
        Catch ex As Exception
            trans.Rollback()
            oleCon.Close()
            varGPMain.ShowError(ex)
            Return False
        End Try
        oleCon.Close()
        CurName = Trim(xtxtName.Text)
        Return True
    End Function

    Private Sub xbtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xbtnSave.Click
        If SavePolicy() Then
            ReloadPolicies(CurPolicyID)
            varGPMain.ShowMessage(clGPCommonMain.MessageTypes.SaveSuccess)
        End If
    End Sub

    ''' <summary>
    ''' Makes a policy under the name typed, with every trait of the source left out of it.
    ''' </summary>
    Private Sub xbtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xbtnAdd.Click
        Dim cmd As New OleDb.OleDbCommand("INSERT INTO BreedPolicies (Name, Modified, ModifiedTicks, SourceType, UseEBVIndexes) VALUES (?, ?, ?, ?, ?)", varGPMain.GetNewCon)
        Dim newID As Integer
        Dim name As String = Trim(xtxtName.Text)

        If name = "" Then Exit Sub
        ' The name typed is the new policy's, so the open one keeps its own.
        xtxtName.Text = CurName
        If Changed() AndAlso varGPMain.Confirm(clGPCommonMain.ConfirmTypes.NotSavedSaveNow) Then SavePolicy()
        cmd.Parameters.Add("Name", OleDb.OleDbType.VarWChar).Value = name
        cmd.Parameters.Add("Modified", OleDb.OleDbType.DBDate).Value = Now
        cmd.Parameters.Add("ModifiedTicks", OleDb.OleDbType.Double).Value = CDbl(Now.Ticks)
        cmd.Parameters.Add("SourceType", OleDb.OleDbType.Integer).Value = varGPMain.SourceType
        cmd.Parameters.Add("UseEBVIndexes", OleDb.OleDbType.Boolean).Value = varGPMain.data.UseEBVIndexes
        cmd.ExecuteNonQuery()
        cmd.CommandText = "SELECT @@IDENTITY"
        cmd.Parameters.Clear()
        newID = cmd.ExecuteScalar()
        ' The defaults the database upgrades give a policy's traits.
        cmd.CommandText = "INSERT INTO BreedPolicyTraits (PolicyID, TraitNum, Used, Optimal, MinVal, MaxVal, Priority, MinPropability, Warn) VALUES (?, ?, ?, 0, 0, 0, 3, 30, ?)"
        cmd.Parameters.Add("PolicyID", OleDb.OleDbType.Integer).Value = newID
        cmd.Parameters.Add("TraitNum", OleDb.OleDbType.Integer)
        cmd.Parameters.Add("Used", OleDb.OleDbType.Boolean).Value = False
        cmd.Parameters.Add("Warn", OleDb.OleDbType.Boolean).Value = False
        For Each t As clDataProvider.TraitDef In varGPMain.TraitList
            cmd.Parameters(1).Value = t.DBFieldPos
            cmd.ExecuteNonQuery()
        Next
        cmd.Connection.Close()
        dsBPTraits.Clear()
        ReloadPolicies(newID)
    End Sub

    Private Sub xbtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xbtnDelete.Click
        If CurPolicyID = -1 OrElse varGPMain.Confirm(clGPCommonMain.ConfirmTypes.DeleteBreedPolicy) = False Then Exit Sub

        Dim cmd As New OleDb.OleDbCommand("DELETE FROM BreedPolicyTraits WHERE PolicyID=?", varGPMain.GetNewCon)
        cmd.Parameters.Add("PolicyID", OleDb.OleDbType.Integer).Value = CurPolicyID
        cmd.ExecuteNonQuery()
        cmd.CommandText = "DELETE FROM BreedPolicies WHERE ID=?"
        cmd.ExecuteNonQuery()
        cmd.Connection.Close()
        dsBPTraits.Clear()
        ReloadPolicies(Nothing)
    End Sub

    Private Sub xbtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xbtnExit.Click
        If Changed() AndAlso varGPMain.Confirm(clGPCommonMain.ConfirmTypes.NotSavedSaveNow) Then SavePolicy()
        Me.Close()
    End Sub

End Class
