' Computes the inbreeding percentage that a calf of a given sire and dam would have, using the
' parent IDs stored in the Animals table. AddParents walks the pedigree recursively up to a set
' number of generations. It fills a working list keyed by generation and ID, and it caches each
' animal's parents in aniTree for later calls on the same instance. CalcNewInbreedPerc merges that
' list into one row per animal and has OrderParentsFirst put parents ahead of their offspring. It
' then appends the sire and dam and fills a table of pairwise relationship values, from which the
' result is read. The result can also be written to AnimalRelationships.
Imports System.Data.OleDb
Imports System.Collections.Generic

Public Class clInbreed

    ''' <summary>
    ''' Maps an animal ID to {DamID, SireID} and is shared by every call on this instance; entries
    ''' are never removed, so parentage that has been read once is reused.
    ''' </summary>
    Dim aniTree As New SortedList

    ''' <summary>
    ''' Records AniID's parents as generation-curGen entries in anis, keyed "gen_ID" with the value
    ''' {generation, ID, damID, sireID}. It writes those parents into the child's entry named by
    ''' key, then recurses one generation further; -1 means unknown and ends that branch.
    ''' </summary>
    Private Sub AddParents(AniID As Integer, key As String,
                            curGen As Integer, MaxGen As Integer,
                            ByRef cmd As OleDb.OleDbCommand,
                            ByRef anis As SortedList)
        ' Entries created at generation MaxGen keep -1 parents, because their own recursion stops
        ' here.
        If curGen > MaxGen Then Exit Sub
        If AniID <> -1 Then
            Dim DamID As Integer = -1
            Dim SireID As Integer = -1

            If Not aniTree.ContainsKey(AniID) Then
                cmd.CommandText = "SELECT DamID, SireID FROM Animals WHERE ID = " & AniID
                Dim reader As OleDb.OleDbDataReader = cmd.ExecuteReader
                If reader.Read Then
                    DamID = reader.GetInt32(0)
                    SireID = reader.GetInt32(1)
                    aniTree.Add(AniID, {DamID, SireID})
                End If
                ' Closed before recursing because the same command runs the next query. When no
                ' row is found, nothing is cached and both parents stay -1.
                reader.Close()
            Else
                DamID = CInt(aniTree(AniID)(0))
                SireID = CInt(aniTree(AniID)(1))
            End If

            If DamID <> -1 Then
                ' At the top level key is "", which is never present, so only ancestors get their
                ' parent slots filled.
                If anis.ContainsKey(key) Then
                    anis(key)(2) = DamID
                End If
                ' An animal reached by two paths at the same generation is stored once; at
                ' different generations it gets separate entries.
                If Not anis.ContainsKey(curGen & "_" & DamID) Then
                    anis.Add(curGen & "_" & DamID, New Object() {curGen, DamID, -1, -1})
                End If
                AddParents(DamID, curGen & "_" & DamID, curGen + 1, MaxGen, cmd, anis)
            End If
            If SireID <> -1 Then
                If anis.ContainsKey(key) Then
                    anis(key)(3) = SireID
                End If
                If Not anis.ContainsKey(curGen & "_" & SireID) Then
                    anis.Add(curGen & "_" & SireID, New Object() {curGen, SireID, -1, -1})
                End If
                AddParents(SireID, curGen & "_" & SireID, curGen + 1, MaxGen, cmd, anis)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns the rows reordered so that every known parent comes before its offspring.
    ''' </summary>
    Private Function OrderParentsFirst(rows As ArrayList) As ArrayList
        Dim ordered As New ArrayList
        Dim placed As New HashSet(Of Integer)
        Dim added As Boolean = True
        ' Each pass places rows whose parents are -1 or already placed, and the loop stops when a
        ' pass places nothing. Example: for rows C(A,B), A, B, the first pass skips C and places A
        ' and B, and the second pass places C.
        While added And ordered.Count < rows.Count
            added = False
            For Each r As Object In rows
                If Not placed.Contains(CInt(r(0))) AndAlso
                   (CInt(r(1)) = -1 OrElse placed.Contains(CInt(r(1)))) AndAlso
                   (CInt(r(2)) = -1 OrElse placed.Contains(CInt(r(2)))) Then
                    ordered.Add(r)
                    placed.Add(CInt(r(0)))
                    added = True
                End If
            Next
        End While
        ' Rows that were never placed, such as ones in a parent cycle, are appended in their
        ' original order.
        For Each r As Object In rows
            If Not placed.Contains(CInt(r(0))) Then ordered.Add(r)
        Next
        Return ordered
    End Function

    Public Function CalcNewInbreedPerc(
        ByRef cmd As OleDb.OleDbCommand,
        DamID As Integer,
        SireID As Integer,
        IsRelation As Boolean,
        Optional Generations As Integer = 5
    ) As Double

        Dim retVal As Double = 0.0
        Dim anis As New SortedList
        Dim rows As New ArrayList
        Dim F As New SortedList

        If SireID <> -1 Or DamID <> -1 Then
            AddParents(SireID, "", 1, Generations, cmd, anis)
            AddParents(DamID, "", 1, Generations, cmd, anis)

            Dim k, l, i, j As Integer
            Dim f_ As Double = 0.0
            Dim fx As Double = 0.0
            Dim fy As Double = 0.0
            Dim fxy As Double = 0.0
            Dim key As String = ""
            Dim mixLR As String = ""
            Dim tmp_2 As String = ""
            Dim tmp1 As String = ""
            Dim tmp2 As String = ""
            Dim Listed As Boolean
            Dim parentDamID As Integer
            Dim parentSireID As Integer
            Dim reader As OleDb.OleDbDataReader

            ' Oldest generation first, and each ID is kept once, with parents taken from any
            ' copy that knows them. The rows are then ordered so parents always come before
            ' their offspring, which the table below depends on.
            For j = Generations To 1 Step -1
                For Each Row As Object In anis.Keys
                    If anis(Row)(0) = j Then
                        Listed = False
                        For i = 0 To rows.Count - 1
                            If rows(i)(0) = anis(Row)(1) Then
                                ' An animal seen at generation 5 and at generation 2 is listed
                                ' from its generation-5 copy, whose parents are -1 because of the
                                ' cutoff; the generation-2 copy supplies them here.
                                If rows(i)(1) = -1 Then rows(i)(1) = anis(Row)(2)
                                If rows(i)(2) = -1 Then rows(i)(2) = anis(Row)(3)
                                Listed = True
                                Exit For
                            End If
                        Next
                        If Listed = False Then
                            rows.Add(New Object() {anis(Row)(1), anis(Row)(2), anis(Row)(3)})
                        End If
                    End If
                Next
            Next

            rows = OrderParentsFirst(rows)

            ' The sire and dam go last, after their ancestors. Unlike AddParents, an ID with no
            ' table row is cached here with -1 parents. These two rows hold {ID, sire, dam} rather
            ' than {ID, dam, sire}, which is harmless because the table treats both parent columns
            ' alike.
            If Not aniTree.ContainsKey(SireID) Then
                parentDamID = -1
                parentSireID = -1
                cmd.CommandText = "SELECT DamID, SireID FROM Animals WHERE ID = " & SireID
                reader = cmd.ExecuteReader
                If reader.Read Then
                    parentDamID = reader.GetInt32(0)
                    parentSireID = reader.GetInt32(1)
                End If
                reader.Close()
                aniTree.Add(SireID, {parentDamID, parentSireID})
            Else
                parentDamID = CInt(aniTree(SireID)(0))
                parentSireID = CInt(aniTree(SireID)(1))
            End If
            rows.Add(New Object() {SireID, parentSireID, parentDamID})

            If Not aniTree.ContainsKey(DamID) Then
                parentDamID = -1
                parentSireID = -1
                cmd.CommandText = "SELECT DamID, SireID FROM Animals WHERE ID = " & DamID
                reader = cmd.ExecuteReader
                If reader.Read Then
                    parentDamID = reader.GetInt32(0)
                    parentSireID = reader.GetInt32(1)
                End If
                reader.Close()
                aniTree.Add(DamID, {parentDamID, parentSireID})
            Else
                parentDamID = CInt(aniTree(DamID)(0))
                parentSireID = CInt(aniTree(DamID)(1))
            End If
            rows.Add(New Object() {DamID, parentSireID, parentDamID})

            ' Fills F using the tabular method for the numerator relationship. The diagonal is
            ' a(X,X) = 1 + 0.5·a(parent1,parent2), and for a later row Y, a(X,Y) =
            ' 0.5·(a(X,parent1 of Y) + a(X,parent2 of Y)). Y's parents sit earlier in the list, so
            ' their values are already in F, and an unknown parent adds 0.
            For k = 0 To rows.Count - 1
                For l = k To rows.Count - 1
                    tmp1 = rows(k)(0) & "_" & rows(l)(0)
                    tmp2 = rows(l)(0) & "_" & rows(k)(0)
                    f_ = 0.0
                    fx = 0.0
                    fy = 0.0
                    fxy = 0.0
                    If k = l Then
                        mixLR = rows(k)(1) & "_" & rows(k)(2)
                        If rows(k)(1) <> -1 And rows(k)(2) <> -1 And F.ContainsKey(mixLR) Then
                            fxy = F(mixLR)
                        Else
                            mixLR = rows(k)(1) & "_" & rows(k)(2)
                            If rows(k)(1) <> -1 And rows(k)(2) <> -1 And F.ContainsKey(mixLR) Then
                                fxy = F(mixLR)
                            End If
                        End If
                        f_ = 1 + (0.5 * fxy)
                    Else
                        key = rows(k)(0) & "_" & rows(l)(1)
                        If rows(l)(1) <> -1 And F.ContainsKey(key) Then
                            fx = F(key)
                        Else
                            key = rows(k)(1) & "_" & rows(l)(0)
                            If rows(l)(1) <> -1 And F.ContainsKey(key) Then
                                fx = F(key)
                            End If
                        End If
                        tmp_2 = rows(k)(0) & "_" & rows(l)(2)
                        If rows(l)(2) <> -1 And F.ContainsKey(tmp_2) Then
                            fy = F(tmp_2)
                        Else
                            tmp_2 = rows(k)(2) & "_" & rows(l)(0)
                            If rows(l)(2) <> -1 And F.ContainsKey(tmp_2) Then
                                fy = F(tmp_2)
                            End If
                        End If
                        f_ = 0.5 * (fx + fy)
                    End If
                    ' Each value is stored under both "a_b" and "b_a" so lookups work in either
                    ' order; if an ID pair repeats, the first value is kept.
                    If Not F.ContainsKey(tmp1) Then F.Add(tmp1, f_)
                    If Not F.ContainsKey(tmp2) Then F.Add(tmp2, f_)
                Next
            Next
            ' A calf's inbreeding is half its parents' relationship, and the +1 and −1 cancel.
            ' Example: full siblings from unrelated, non-inbred parents P and Q give a(sib,P) =
            ' 0.5·(1+0) = 0.5 and a(sib1,sib2) = 0.5·(0.5+0.5) = 0.5, so the result is 0.25,
            ' returned as 25.
            tmp_2 = SireID & "_" & DamID
            f_ = 1 + (0.5 * F(tmp_2)) - 1
            retVal = Math.Round((f_ * 100), 2)
        Else
            retVal = 0
        End If

        ' This runs even when both IDs were -1, inserting 0. The invariant culture keeps the
        ' decimal point as '.' in the SQL text whatever the locale.
        If IsRelation = True Then
            cmd.CommandText = "INSERT INTO AnimalRelationships (BullID, CowID, Relationship) " &
                "VALUES(" & SireID & "," & DamID & "," & retVal.ToString(Globalization.CultureInfo.InvariantCulture) & ")"
            cmd.ExecuteNonQuery()
        End If

        Return retVal
    End Function

End Class
