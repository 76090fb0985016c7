Partial Public Class xfrmExternalAnimals

    ''' <summary>
    ''' Points oleCon at the main database and fills dsQA before the form is shown.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        ' Runs after InitializeComponent so the designer-created components already exist.
        oleCon.ConnectionString = varGPMain.ConString
        varGPMain.LoadQuickAnimals(dsQA, True, True, True, True, False)

    End Sub

    ''' <summary>
    ''' Translates the form and its bands, and shows the value and accuracy columns of the source's
    ''' traits only, in their view order and named by their codes, as the main window's grid does.
    ''' </summary>
    Private Sub xfrmExternalAnimals_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        varGPMain.LoadResStrings("", Me)
        varGPMain.LoadResStrings("", New ArrayList(New Object() {xGBGeneral, xGBExtra, xGBBLUP, colAnimal, colMale, colBirthdate, colDamID, colSireID, colInbreed, colRegNumber, colPriSection}))
        ' The BLUP band is emptied so that it holds only the trait columns that AddTraitColumns
        ' adds.
        xGBBLUP.Columns.Clear()
        varGPMain.AddTraitColumns(xabgvMain, xGBBLUP, New String() {"colt", "cola"})
        ' Cleared first so that Fill does not add the rows a second time.
        dsAnimals.Clear()
        daAnimals.Fill(dsAnimals)

    End Sub

    Private Sub xbtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xbtnExit.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Saves the animals in one transaction: each one's Animals row (outside every herd, with a
    ''' negative DBID below the others) and then its AnimalDetails row through daAnimals.
    ''' </summary>
    Private Sub xbtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xbtnSave.Click

        Dim cmd As New OleDb.OleDbCommand("", oleCon)
        Dim dbid As Object

        ' Validate and EndCurrentEdit commit the grid's pending edit into its row, so that row's
        ' RowState is already Added or Modified when the loop reads it.
        Me.Validate()
        Me.BindingContext(dsAnimals.AnimalDetails).EndCurrentEdit()
        oleCon.Open()
        ' Every command on this connection takes the same transaction, so the Animals statements
        ' and the adapter's AnimalDetails writes commit or roll back together.
        transMain = oleCon.BeginTransaction()
        cmd.Transaction = transMain
        daAnimals.InsertCommand.Transaction = transMain
        daAnimals.UpdateCommand.Transaction = transMain
        daAnimals.DeleteCommand.Transaction = transMain
        Try
            ' Rows also holds deleted rows, so the Deleted case reads the key from the original
            ' version, because a deleted row has no current values.
            For Each dr As DataRow In dsAnimals.AnimalDetails.Rows
                cmd.Parameters.Clear()
                Select Case dr.RowState
                    Case DataRowState.Added
                        cmd.CommandText = "SELECT Min(DBID) FROM Animals"
                        dbid = cmd.ExecuteScalar()
                        ' The new DBID sits below both -1 and the lowest existing DBID. For
                        ' example, a minimum of -5 gives -6, while a minimum of 3, or an empty
                        ' table, gives -2.
                        dbid = Math.Min(-1, CInt(If(IsDBNull(dbid), -1, dbid))) - 1
                        cmd.CommandText = "INSERT INTO Animals (HerdID, DBID, IDnr, DamDBID, DamID, SireDBID, SireID) VALUES (?, ?, ?, ?, ?, ?, ?)"
                        cmd.Parameters.Add("HerdID", OleDb.OleDbType.Integer).Value = -1
                        cmd.Parameters.Add("DBID", OleDb.OleDbType.Integer).Value = dbid
                        cmd.Parameters.Add("IDnr", OleDb.OleDbType.VarWChar).Value = dr("FarmCode")
                        cmd.Parameters.Add("DamDBID", OleDb.OleDbType.Integer).Value = -1
                        cmd.Parameters.Add("DamID", OleDb.OleDbType.Integer).Value = If(IsDBNull(dr("DamID")), -1, dr("DamID"))
                        cmd.Parameters.Add("SireDBID", OleDb.OleDbType.Integer).Value = -1
                        cmd.Parameters.Add("SireID", OleDb.OleDbType.Integer).Value = If(IsDBNull(dr("SireID")), -1, dr("SireID"))
                        cmd.ExecuteNonQuery()
                        ' This runs on the same connection right after the insert, so it returns
                        ' the new Animals ID. That ID goes into dr("Animal"), which links the
                        ' AnimalDetails row that daAnimals inserts next.
                        cmd.CommandText = "SELECT @@IDENTITY"
                        cmd.Parameters.Clear()
                        dr("Animal") = cmd.ExecuteScalar()
                    Case DataRowState.Modified
                        cmd.CommandText = "UPDATE Animals SET IDnr=?, DamID=?, SireID=? WHERE ID=?"
                        cmd.Parameters.Add("IDnr", OleDb.OleDbType.VarWChar).Value = dr("FarmCode")
                        cmd.Parameters.Add("DamID", OleDb.OleDbType.Integer).Value = If(IsDBNull(dr("DamID")), -1, dr("DamID"))
                        cmd.Parameters.Add("SireID", OleDb.OleDbType.Integer).Value = If(IsDBNull(dr("SireID")), -1, dr("SireID"))
                        cmd.Parameters.Add("ID", OleDb.OleDbType.Integer).Value = dr("Animal")
                        cmd.ExecuteNonQuery()
                    Case DataRowState.Deleted
                        cmd.CommandText = "DELETE FROM Animals WHERE ID=?"
                        cmd.Parameters.Add("ID", OleDb.OleDbType.Integer).Value = dr("Animal", DataRowVersion.Original)
                        cmd.ExecuteNonQuery()
                End Select
            Next
            ' This runs after the loop so that every added row already carries its Animals ID.
            daAnimals.Update(dsAnimals.AnimalDetails)
            transMain.Commit()
            ' The dataset is refilled from the database, and dsQA is reloaded so that its lists
            ' show the changed animals.
            dsAnimals.Clear()
            daAnimals.Fill(dsAnimals)
            varGPMain.LoadQuickAnimals(dsQA, True, True, True, True, False)
        Catch ex As Exception
            ' Rollback undoes all writes, but values already put into rows, such as a new Animal
            ' ID, stay in the dataset.
            transMain.Rollback()
            varGPMain.ShowError(ex)
        End Try
        ' The connection is closed whether the save committed or rolled back.
        oleCon.Close()

    End Sub

End Class
