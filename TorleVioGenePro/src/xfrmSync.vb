''' <summary>
''' Copies the active herd's traits and animals from the loaded source into the local OLE DB
''' database the first time the form is activated, then closes the form. The Activated handler
''' drives the whole run. It clears old relationship rows or asks for confirmation, and it can wipe
''' the herd's policy runs and animals. Inside one transaction it then rewrites the Traits table,
''' passes each incoming animal to UpdateAnimal, and removes animals that are no longer supplied
''' through DeleteOldAnimal. Last, it relinks dams and sires. Both helpers share the caller's
''' command and its transaction, and they overwrite its CommandText and parameters on each call.
''' </summary>
Public Class xfrmSync
    ''' <summary>
    ''' Activated fires whenever the form regains focus, so this flag makes the sync run only once.
    ''' </summary>
    Private didLoad As Boolean = False
    ''' <summary>
    ''' Stays False until the sync finishes, and OnClosing cancels every close request until then.
    ''' </summary>
    Private canClose As Boolean = False

    Public Sub New()
        InitializeComponent()
        ' The connection gets the shared connection string here, before the Activated handler
        ' opens it.
        oleCon.ConnectionString = varGPMain.ConString
    End Sub

    Private Sub xfrmSync_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        If Not didLoad Then
            didLoad = True
            ' Showing the form and pumping messages lets the window paint before the long blocking
            ' work starts.
            Me.Visible = True
            Application.DoEvents()
            Dim Confirmed As Boolean = True
            Dim i As Integer, dr As DataRow
            ' la collects existing herd animals as {ID, DBID} pairs, and lahs keys every incoming
            ' DBID so that the two sets can be compared later.
            Dim la As New ArrayList()
            Dim lahs As New SortedList
            Dim lats As New SortedList
            Dim tran As OleDb.OleDbTransaction
            Dim mycmd As New OleDb.OleDbCommand("DELETE * FROM Traits WHERE SourceType=" & varGPMain.SourceType, Me.oleCon)
            oleCon.Open()
            ' New herds skip this step and go ahead unconfirmed. Otherwise LastSync decides: on or
            ' before a fixed cutoff, all relationship rows where a herd animal is bull or cow are
            ' deleted without asking; after it, the user must confirm with the stored date.
            If Not varGPMain.data.IsNewHerd Then
                mycmd.CommandText = "SELECT LastSync FROM Herds WHERE ID=" & varGPMain.ActiveDB
                ' The herd row must exist, because its LastSync value is converted directly to a
                ' DateTime.
                Dim dtl As DateTime = mycmd.ExecuteScalar
                If dtl <= DateSerial(2008, 10, 20) Then
                    'delete relationships
                    mycmd.CommandText = "DELETE R.* FROM AnimalRelationships R INNER JOIN Animals A ON R.BullID=A.ID " & _
                        "WHERE A.HerdID=" & varGPMain.ActiveDB
                    mycmd.ExecuteNonQuery()
                    mycmd.CommandText = "DELETE R.* FROM AnimalRelationships R INNER JOIN Animals A ON R.CowID=A.ID " & _
                        "WHERE A.HerdID=" & varGPMain.ActiveDB
                    mycmd.ExecuteNonQuery()
                    Confirmed = True
                Else
                    Confirmed = varGPMain.Confirm(clGPCommonMain.ConfirmTypes.LastSync, New Object() {dtl})
                End If
            End If
            If Confirmed Then
                varGPMain.dsAnimals = varGPMain.data.GetAnimals()
                ' Children are deleted before parents: run blocks, bulls, cows and details before
                ' the runs, then relationships, groups and details before the animals. The
                ' placeholder animal with ID -1 is never removed.
                If varGPMain.data.EmptyBeforeSync Then
                    mycmd.CommandText = "DELETE d.* FROM PolicyRunBlocks d INNER JOIN PolicyRuns R ON d.PolicyRunID=R.ID WHERE R.HerdID=" & varGPMain.ActiveDB
                    mycmd.ExecuteNonQuery()
                    mycmd.CommandText = "DELETE d.* FROM PolicyRunBulls d INNER JOIN PolicyRuns R ON d.PolicyRunID=R.ID WHERE R.HerdID=" & varGPMain.ActiveDB
                    mycmd.ExecuteNonQuery()
                    mycmd.CommandText = "DELETE d.* FROM PolicyRunCows d INNER JOIN PolicyRuns R ON d.PolicyRunID=R.ID WHERE R.HerdID=" & varGPMain.ActiveDB
                    mycmd.ExecuteNonQuery()
                    mycmd.CommandText = "DELETE d.* FROM PolicyRunDetails d INNER JOIN PolicyRuns R ON d.PolicyRunID=R.ID WHERE R.HerdID=" & varGPMain.ActiveDB
                    mycmd.ExecuteNonQuery()
                    mycmd.CommandText = "DELETE R.* FROM PolicyRuns R WHERE R.HerdID=" & varGPMain.ActiveDB
                    mycmd.ExecuteNonQuery()
                    mycmd.CommandText = "DELETE R.* FROM AnimalRelationships R INNER JOIN Animals A ON R.BullID=A.ID " & _
                        "WHERE A.HerdID=" & varGPMain.ActiveDB
                    mycmd.ExecuteNonQuery()
                    mycmd.CommandText = "DELETE R.* FROM AnimalRelationships R INNER JOIN Animals A ON R.CowID=A.ID " & _
                        "WHERE A.HerdID=" & varGPMain.ActiveDB
                    mycmd.ExecuteNonQuery()
                    mycmd.CommandText = "DELETE G.* FROM AnimalGroups G INNER JOIN Animals A ON G.Animal=A.ID " & _
                        "WHERE A.ID<>-1 AND A.HerdID=" & varGPMain.ActiveDB
                    mycmd.ExecuteNonQuery()
                    mycmd.CommandText = "DELETE D.* FROM AnimalDetails D INNER JOIN Animals A ON D.Animal=A.ID " & _
                        "WHERE A.ID<>-1 AND A.HerdID=" & varGPMain.ActiveDB
                    mycmd.ExecuteNonQuery()
                    mycmd.CommandText = "DELETE A.* FROM Animals A WHERE A.ID<>-1 AND A.HerdID=" & varGPMain.ActiveDB
                    mycmd.ExecuteNonQuery()
                End If
                ' These earlier deletes happen before the transaction starts, so they are not
                ' rolled back with it. Every command used from here on, including the adapters'
                ' commands, is enlisted, because OLE DB rejects a command on a connection with a
                ' pending transaction unless it carries that transaction.
                tran = oleCon.BeginTransaction()
                mycmd.Transaction = tran
                daTraits.InsertCommand.Transaction = tran
                daAnimalDetails.SelectCommand.Transaction = tran
                daAnimalDetails.InsertCommand.Transaction = tran
                daAnimalDetails.UpdateCommand.Transaction = tran
                ' Traits for this source type are replaced as a whole. Each TraitList entry
                ' becomes one row with ViewPos as Num, and BreedVar is stored in the CheckSum
                ' column.
                mycmd.CommandText = "DELETE * FROM Traits WHERE SourceType=" & varGPMain.SourceType
                mycmd.ExecuteNonQuery()
                For i = 0 To UBound(varGPMain.TraitList)
                    dr = dsTraits.Traits.NewRow
                    dr("SourceType") = varGPMain.SourceType
                    dr("Num") = varGPMain.TraitList(i).ViewPos
                    dr("Code") = varGPMain.TraitList(i).Code
                    dr("Name") = varGPMain.TraitList(i).Name
                    dr("BreedAVG") = varGPMain.TraitList(i).BreedAvg
                    dr("HerdAVG") = varGPMain.TraitList(i).HerdAvg
                    dr("CheckSum") = varGPMain.TraitList(i).BreedVar
                    dr.EndEdit()
                    dsTraits.Traits.Rows.Add(dr)
                Next
                daTraits.Update(dsTraits)
                ' Policy trait rows whose trait number is no longer among this source's traits are
                ' removed.
                mycmd.CommandText = "DELETE T.* FROM BreedPolicyTraits T, BreedPolicies P " & _
                    "WHERE T.PolicyID=P.ID AND P.SourceType=" & varGPMain.SourceType & _
                    " AND T.TraitNum NOT IN (SELECT Num FROM Traits WHERE SourceType=" & varGPMain.SourceType & ")"
                mycmd.ExecuteNonQuery()

                ' -1 is the value used below for unset herd, dam and sire links, and these inserts
                ' make sure a herd row and an animal row with that ID exist.
                mycmd.CommandText = "SELECT Count(*) FROM Herds WHERE ID=-1"
                If mycmd.ExecuteScalar = 0 Then
                    mycmd.CommandText = "INSERT INTO Herds (ID, SourceType, Name, DBGID, HERDDBID) VALUES(-1,-1,'default empty','',-1)"
                    mycmd.ExecuteNonQuery()
                End If
                mycmd.CommandText = "SELECT Count(*) FROM Animals WHERE ID=-1"
                If mycmd.ExecuteScalar = 0 Then
                    mycmd.CommandText = "INSERT INTO Animals (ID, HerdID, DBID, IDNR, DamID, SireID) VALUES(-1,-1,-1,'',-1,-1)"
                    mycmd.ExecuteNonQuery()
                End If
                ' Existing animals are read before any incoming animal is written, so the snapshot
                ' holds only what was stored before this sync.
                mycmd.CommandText = "SELECT ID, DBID FROM Animals WHERE HerdID=" & varGPMain.ActiveDB & " AND DBID>0"
                Dim dr2 As OleDb.OleDbDataReader = mycmd.ExecuteReader
                While dr2.Read()
                    la.Add(New Object() {dr2.GetInt32(0), dr2.GetInt32(1)})
                End While
                dr2.Close()
                xPG.Position = 0
                ' The maximum covers one step per incoming row plus one per existing animal; for
                ' example, 300 incoming and 280 existing animals give 580.
                xPG.Properties.Maximum = varGPMain.dsAnimals.DPAnimals.Rows.Count + la.Count
                For i = 0 To varGPMain.dsAnimals.DPAnimals.Rows.Count - 1
                    With varGPMain.dsAnimals.DPAnimals.Rows.Item(i)
                        ' SortedList.Add throws on a duplicate key, so two incoming rows with the
                        ' same DBID stop the sync here.
                        lahs.Add(.Item("DBID"), 0)
                        Me.UpdateAnimal(mycmd, varGPMain.dsAnimals.DPAnimals.Rows.Item(i))
                    End With
                Next
                daAnimals.Update(dsAnimals)

                ' An existing animal whose DBID is missing from the incoming keys is deleted with
                ' all its dependents. For example, stored DBIDs 10, 11 and 12 against incoming 10
                ' and 12 remove the animal with DBID 11. The display refreshes every 25 entries.
                For i = 0 To la.Count - 1
                    If Not lahs.ContainsKey(la(i)(1)) Then
                        Me.DeleteOldAnimal(mycmd, CInt(la(i)(0)))
                    End If
                    If ((i Mod 25) = 0) Then
                        xPG.Position = i
                        xPG.Refresh()
                        Application.DoEvents()
                    End If
                Next
                ' All parent links in the herd are reset and then rebuilt, so no link to a removed
                ' or changed parent survives.
                mycmd.CommandText = "UPDATE Animals SET DamID=-1, SireID=-1 WHERE HerdID=" & varGPMain.ActiveDB
                mycmd.ExecuteNonQuery()
                ' For these two providers, parents are matched through the stored source DBIDs.
                ' Any other source matches the trimmed dam or sire code against the trimmed IDnr
                ' and skips empty codes. Both ways match only within the same herd.
                If varGPMain.SourceType = xfrmMain.Provider.DorriFenBEEF Or varGPMain.SourceType = xfrmMain.Provider.DorriFenSHEEP Then
                    mycmd.CommandText = "UPDATE Animals A, Animals D SET A.DamID=D.ID WHERE A.HerdID=D.HerdID AND " & _
                        "A.HerdID=" & varGPMain.ActiveDB & " AND A.DamDBID=D.DBID"
                    mycmd.ExecuteNonQuery()
                    mycmd.CommandText = "UPDATE Animals A, Animals S SET A.SireID=S.ID WHERE A.HerdID=S.HerdID AND " & _
                        "A.HerdID=" & varGPMain.ActiveDB & " AND A.SireDBID=S.DBID"
                    mycmd.ExecuteNonQuery()
                Else
                    mycmd.CommandText = "UPDATE Animals A, Animals D SET A.DamID=D.ID WHERE A.HerdID=D.HerdID AND A.HerdID=" & varGPMain.ActiveDB & _
                        " AND Trim(A.DamCode)=Trim(D.IDnr) AND A.DamCode<>''"
                    mycmd.ExecuteNonQuery()
                    mycmd.CommandText = "UPDATE Animals A, Animals S SET A.SireID=S.ID WHERE A.HerdID=S.HerdID AND A.HerdID=" & varGPMain.ActiveDB & _
                        " AND Trim(A.SireCode)=Trim(S.IDnr) AND A.SireCode<>''"
                    mycmd.ExecuteNonQuery()
                End If

                ' Details rows with an Inbreed of 0 take their BLUBInbreed value; this update is
                ' not limited to the active herd.
                mycmd.CommandText = "UPDATE AnimalDetails SET Inbreed=BLUBInbreed WHERE Inbreed=0"
                mycmd.ExecuteNonQuery()

                ' Today's date becomes the herd's LastSync, which the next run checks in the
                ' confirmation step.
                mycmd.CommandText = "UPDATE Herds SET LastSync=? WHERE ID=" & varGPMain.ActiveDB
                mycmd.Parameters.Add("LastSync", OleDb.OleDbType.DBDate).Value = Date.Today
                mycmd.ExecuteNonQuery()

                la.Clear()
                ' Animals in any herd with DBID -1 and a positive ID are removed the same way as
                ' unmatched herd animals.
                mycmd.CommandText = "SELECT ID FROM Animals WHERE DBID=-1 AND ID>0"
                dr2 = mycmd.ExecuteReader
                While dr2.Read()
                    la.Add(dr2.GetInt32(0))
                End While
                dr2.Close()
                For i = 0 To la.Count - 1
                    Me.DeleteOldAnimal(mycmd, CInt(la(i)))
                Next
                ' Nothing written from the trait rewrite onward is committed before this point.
                tran.Commit()
            End If
            ' This cleanup runs whether or not the sync was confirmed, so a declined run still
            ' releases the connection and closes the form.
            oleCon.Close()
            varGPMain.dsAnimals = Nothing
            Me.canClose = True
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Inserts or updates the Animals row keyed on herd and DBID, keeps or drops its details, and
    ''' then replaces its groups. It advances the progress display once per incoming row.
    ''' </summary>
    Private Sub UpdateAnimal(ByRef cmd As OleDb.OleDbCommand, ByRef dr As DataRow)
        Dim i As Integer

        cmd.CommandText = "SELECT ID FROM Animals WHERE HerdID=" & varGPMain.ActiveDB & " AND DBID=" & dr.Item("DBID")
        Dim AnimalID As Object = cmd.ExecuteScalar()
        'try to retrieve animal with same database id
        If AnimalID Is Nothing Then  'no animal with this dbid previously received
            ' The incoming DamID and SireID are the source's parent DBIDs and go into DamDBID and
            ' SireDBID, with negatives stored as -1 (for example, -5 becomes -1). The local DamID
            ' and SireID start at -1 and are resolved later by the caller.
            cmd.CommandText = "INSERT INTO Animals (HerdID, DBID, IDnr, DamDBID, DamID, SireDBID, SireID, DamCode, SireCode) VALUES(" & varGPMain.ActiveDB & "," & dr.Item("DBID") & _
                ",?," & IIf(dr.Item("DamID") < 0, -1, dr.Item("DamID")) & ",-1," & IIf(dr.Item("SireID") < 0, -1, dr.Item("SireID")) & ",-1, pDam, pSire)"
            cmd.Parameters.Add("IDnr", OleDb.OleDbType.VarChar).Value = dr("IDnr")
            cmd.Parameters.Add("pDam", OleDb.OleDbType.VarChar).Value = dr("DamCode")
            cmd.Parameters.Add("pSire", OleDb.OleDbType.VarChar).Value = dr("SireCode")
            cmd.ExecuteNonQuery()
            ' Parameters are cleared because the same command object is reused for the next
            ' statements.
            cmd.Parameters.Clear()
            ' @@IDENTITY gives the last autonumber generated on this connection, so it must run
            ' straight after the insert.
            cmd.CommandText = "SELECT @@IDENTITY"
            AnimalID = cmd.ExecuteScalar()
        Else
            cmd.CommandText = "UPDATE Animals SET IDnr=?, DamDBID=" & IIf(dr.Item("DamID") < 0, -1, dr.Item("DamID")) & _
                ",SireDBID=" & IIf(dr.Item("SireID") < 0, -1, dr.Item("SireID")) & _
                ", DamCode=pDam, SireCode=pSire WHERE ID=" & AnimalID
            cmd.Parameters.Add("IDnr", OleDb.OleDbType.VarChar).Value = dr("IDnr")
            cmd.Parameters.Add("pDam", OleDb.OleDbType.VarChar).Value = dr("DamCode")
            cmd.Parameters.Add("pSire", OleDb.OleDbType.VarChar).Value = dr("SireCode")
            cmd.ExecuteNonQuery()
            cmd.Parameters.Clear()
        End If
        ' Details are kept only for an active animal, a male breeding bull or an owner animal. For
        ' example, an inactive female that is not an owner animal loses its details row, and its
        ' group rows are left as they were.
        If (Not dr.Item("Active")) And Not (dr.Item("BreedingBull") And dr.Item("Male")) And Not dr.Item("OwnerAnimal") Then
            cmd.CommandText = "DELETE FROM AnimalDetails WHERE Animal=" & AnimalID
            cmd.ExecuteNonQuery()
        Else
            ' The dataset is cleared so that Rows(0) below is the row just fetched and the update
            ' does not save the previous animal's row again.
            Me.dsAnimalDetails.Clear()
            cmd.CommandText = "SELECT ID FROM AnimalDetails WHERE Animal=" & AnimalID
            Dim skid As Object = cmd.ExecuteScalar()
            Dim dr2 As DataRow ''use this row to fill animaldetails
            If skid Is Nothing Then
                'New animal
                dr2 = Me.dsAnimalDetails.AnimalDetails.NewRow
                ' New details rows start with TypedBLUP False, so the trait values below are
                ' always copied for them.
                dr2("TypedBLUP") = False
            Else
                ' The adapter's first select parameter takes the ID of the details row found
                ' above.
                Me.daAnimalDetails.SelectCommand.Parameters(0).Value = skid
                Me.daAnimalDetails.Fill(Me.dsAnimalDetails)
                dr2 = Me.dsAnimalDetails.AnimalDetails.Rows(0)
            End If
            dr2("Animal") = AnimalID
            dr2("Male") = dr("Male")
            dr2("Birthdate") = dr("Birthdate")
            dr2("RegNumber") = dr("RegNumber")
            dr2("PriSection") = dr("PriSection")
            dr2("SubSection") = dr("SubSection")
            dr2("Inbreed") = dr("Inbreed")
            dr2("BLUBInbreed") = dr("BLUBInbreed")
            dr2("Active") = dr("Active")
            dr2("CalvingSeason") = dr("CalvingSeason")
            dr2("GroupCode") = dr("GroupCode")
            dr2("Status") = dr("Status")
            ' A female is never stored as a breeding bull, whatever the source says.
            dr2("BreedingBull") = IIf(dr("Male"), dr("BreedingBull"), False)
            dr2("NumCalves") = dr("NumCalves")
            ' Any active animal is stored as an owner animal.
            dr2("OwnerAnimal") = dr("Active") Or dr("OwnerAnimal")
            dr2("Pregnant") = dr("Pregnant")
            ' Missing genomic values are stored as 0.
            dr2("GenomPoll") = IIf(IsDBNull(dr("GenomPoll")), 0, dr("GenomPoll"))
            dr2("GenomBlack") = IIf(IsDBNull(dr("GenomBlack")), 0, dr("GenomBlack"))
            dr2("GenomRed") = IIf(IsDBNull(dr("GenomRed")), 0, dr("GenomRed"))
            dr2("GenomMyostatin") = IIf(IsDBNull(dr("GenomMyostatin")), 0, dr("GenomMyostatin"))
            ' A stored TypedBLUP flag is kept only while every accuracy for the loaded traits is
            ' zero or empty. Any nonzero accuracy clears it, and the trait values are then copied.
            If dr2("TypedBLUP") Then
                'GenePro2.1 bulls have TypedBLUP set with 0's
                For i = 0 To UBound(varGPMain.TraitList)
                    ' Accuracy columns are one-based, so trait index 0 is checked in column a1.
                    If Not IsDBNull(dr("a" & (i + 1))) AndAlso dr("a" & (i + 1)) <> 0 Then
                        dr2("TypedBLUP") = False
                        Exit For
                    End If
                Next
            End If
            If Not dr2("TypedBLUP") Then
                ' All 45 value and accuracy columns are copied whatever the trait count, and nulls
                ' are first replaced by 0 in the incoming row itself.
                For i = 1 To 45
                    If IsDBNull(dr("t" & i)) Then dr("t" & i) = 0
                    If IsDBNull(dr("a" & i)) Then dr("a" & i) = 0
                    dr2("t" & i) = dr("t" & i)
                    dr2("a" & i) = dr("a" & i)
                Next
            End If
            dr.EndEdit()
            ' Only a new row is added; a fetched row was edited in place and is written back as a
            ' modification.
            If skid Is Nothing Then Me.dsAnimalDetails.AnimalDetails.Rows.Add(dr2) 'New animal
            Me.daAnimalDetails.Update(Me.dsAnimalDetails)

            ' Groups are replaced as a whole: the Groups field is split on null characters and
            ' each part becomes one row with apostrophes removed. For example, "A", a null
            ' character and "B" give two rows, A and B.
            cmd.CommandText = "DELETE * FROM AnimalGroups WHERE Animal=" & AnimalID
            cmd.ExecuteNonQuery()
            Dim ag() As String = Split(dr.Item("Groups"), vbNullChar)
            For i = 0 To UBound(ag)
                cmd.CommandText = "INSERT INTO AnimalGroups(Animal, GroupName) VALUES(" & AnimalID & _
                    ",'" & Replace(ag(i), "'", "") & "')"
                cmd.ExecuteNonQuery()
            Next
        End If
        ' The display moves one step for every incoming animal, whether its details were kept or
        ' dropped.
        xPG.Position += 1
        xPG.Refresh()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Rows that refer to the animal are cleared before the animal itself. Its policy-run bull,
    ''' cow, block and detail rows and its relationships are deleted, cows that used it as the bull
    ''' get BullUsed -1, and children's dam or sire links are reset to -1. Its details and groups
    ''' are deleted, and the Animals row goes last.
    ''' </summary>
    Private Sub DeleteOldAnimal(ByRef cmd As OleDb.OleDbCommand, ByVal Animal As Integer)
        'Animal no longer imported
        cmd.CommandText = "DELETE FROM PolicyRunBulls WHERE Animal=" & Animal
        cmd.ExecuteNonQuery()
        cmd.CommandText = "DELETE FROM PolicyRunCows WHERE Animal=" & Animal
        cmd.ExecuteNonQuery()
        cmd.CommandText = "UPDATE PolicyRunCows SET BullUsed=-1 WHERE BullUsed=" & Animal
        cmd.ExecuteNonQuery()
        cmd.CommandText = "DELETE FROM PolicyRunBlocks WHERE Bull=" & Animal & " OR Cow=" & Animal
        cmd.ExecuteNonQuery()
        cmd.CommandText = "DELETE FROM PolicyRunDetails WHERE Cow=" & Animal & " OR Bull=" & Animal
        cmd.ExecuteNonQuery()
        cmd.CommandText = "DELETE FROM AnimalRelationships WHERE BullID=" & Animal & " OR CowID=" & Animal
        cmd.ExecuteNonQuery()
        cmd.CommandText = "UPDATE Animals SET DamID=-1 WHERE DamID=" & Animal
        cmd.ExecuteNonQuery()
        cmd.CommandText = "UPDATE Animals SET SireID=-1 WHERE SireID=" & Animal
        cmd.ExecuteNonQuery()
        cmd.CommandText = "DELETE FROM AnimalDetails WHERE Animal=" & Animal
        cmd.ExecuteNonQuery()
        cmd.CommandText = "DELETE FROM AnimalGroups WHERE Animal=" & Animal
        cmd.ExecuteNonQuery()
        cmd.CommandText = "DELETE FROM Animals WHERE ID=" & Animal
        cmd.ExecuteNonQuery()
    End Sub

    Protected Overrides Sub OnClosing(ByVal e As System.ComponentModel.CancelEventArgs)
        ' Every close request is cancelled until the sync sets canClose.
        e.Cancel = Not Me.canClose
    End Sub

End Class
