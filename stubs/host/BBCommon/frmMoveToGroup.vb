' Stands in for the host program's BBCommon.frmMoveToGroup, which the providers' ShowGroupMove load
' by reflection from BBCommon.dll in the host folder: it moves the listed animals into a group of
' the host database (GroupsSecondary, GroupedAnimals).
Imports Mono.Data.Sqlite

Public Class frmMoveToGroup
    Inherits Form

    Private m_Main As Object
    Private m_Animals As New ArrayList
    Private lstAnimals As New ListBox
    Private cboGroup As New ComboBox
    Private WithEvents btnOK As New Button
    Private btnCancel As New Button

    ''' <summary>
    ''' Main is the host's HostMain (SetObjRef 2), called late-bound: the providers load this
    ''' assembly again with LoadFile, so its types need not be the caller's. Animals holds
    ''' Object() {animal ID, dam ID, sire ID} per animal. The flags and Extra are not used here.
    ''' </summary>
    Public Sub New(ByVal Main As Object, ByVal Animals As ArrayList, ByVal Flag1 As Boolean, ByVal Flag2 As Boolean, ByVal Extra As Object)
        m_Main = Main
        For Each ani As Object() In Animals
            m_Animals.Add(ani(0))
        Next

        Text = "Move to Group"
        ClientSize = New Size(320, 300)
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterParent
        MinimizeBox = False
        MaximizeBox = False
        lstAnimals.SetBounds(10, 10, 300, 200)
        cboGroup.SetBounds(10, 220, 300, 24)
        cboGroup.DropDownStyle = ComboBoxStyle.DropDownList
        btnOK.SetBounds(150, 260, 75, 28)
        btnOK.Text = "OK"
        btnCancel.SetBounds(235, 260, 75, 28)
        btnCancel.Text = "Cancel"
        btnCancel.DialogResult = DialogResult.Cancel
        Controls.AddRange(New Control() {lstAnimals, cboGroup, btnOK, btnCancel})
        AcceptButton = btnOK
        CancelButton = btnCancel

        Using con As SqliteConnection = m_Main.GetNewCon()
            Dim cmd As New SqliteCommand("SELECT FarmCode FROM StudData WHERE ID=@ID", con)
            For Each id As Object In m_Animals
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@ID", id)
                lstAnimals.Items.Add(If(cmd.ExecuteScalar(), id))
            Next
            Dim groups As New DataTable
            Using da As New SqliteDataAdapter("SELECT SG.ID, PG.Code || ' - ' || SG.Code || ' ' || IFNULL(SG.Name, '') AS Name FROM GroupsSecondary SG INNER JOIN GroupsPrimary PG ON SG.PrimaryGroup = PG.ID WHERE SG.PrimaryGroup <> -100 AND SG.InUse ORDER BY PG.Code, SG.Code", con)
                da.Fill(groups)
            End Using
            cboGroup.DisplayMember = "Name"
            cboGroup.ValueMember = "ID"
            cboGroup.DataSource = groups
        End Using
    End Sub

    ' Each animal leaves the other groups of the chosen group's primary group and joins the chosen one.
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        If cboGroup.SelectedValue Is Nothing Then Exit Sub
        Using con As SqliteConnection = m_Main.GetNewCon(), tr As SqliteTransaction = con.BeginTransaction()
            Dim cmd As New SqliteCommand("DELETE FROM GroupedAnimals WHERE Animal=@Animal AND SecondaryGroup IN (SELECT ID FROM GroupsSecondary WHERE PrimaryGroup = (SELECT PrimaryGroup FROM GroupsSecondary WHERE ID=@Group)); " &
                                         "INSERT INTO GroupedAnimals (Animal, SecondaryGroup) VALUES (@Animal, @Group)", con, tr)
            For Each id As Object In m_Animals
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@Animal", id)
                cmd.Parameters.AddWithValue("@Group", cboGroup.SelectedValue)
                cmd.ExecuteNonQuery()
            Next
            tr.Commit()
        End Using
        DialogResult = DialogResult.OK
    End Sub

End Class
