' Stands in for the host program's mating object (SetObjRef 0) and its insemination DataSet
' (SetObjRef 1) that the providers' PostMatings fill and hand to SaveDS.
Imports Mono.Data.Sqlite

Public Class HostMating

    Private m_Main As HostMain
    Public ReadOnly Inseminations As New DataSet("Inseminations")

    Public Sub New(ByVal Main As HostMain)
        m_Main = Main
        With Inseminations.Tables.Add("Inseminations").Columns
            With .Add("ID", GetType(Integer))
                .AutoIncrement = True
                .AutoIncrementSeed = 1
            End With
            .Add("Animal", GetType(Integer))
            .Add("Bull", GetType(Integer))
            .Add("InsemType", GetType(Integer))
            .Add("CalfSeason", GetType(Integer))
            .Add("DateIn", GetType(Date))
            .Add("DateOut", GetType(Date))
        End With
    End Sub

    ''' <summary>
    ''' Writes the rows of ds.Tables(0) to the host's Inseminations table; the host gives each
    ''' row its ID. The caller's connection is not used.
    ''' </summary>
    Public Sub SaveDS(ByVal ds As DataSet, ByVal con As Object)
        Using hcon As SqliteConnection = m_Main.GetNewCon(), tr As SqliteTransaction = hcon.BeginTransaction()
            Dim cmd As New SqliteCommand("INSERT INTO Inseminations (Animal, Bull, InsemType, CalfSeason, DateIn, DateOut) VALUES (@Animal, @Bull, @InsemType, @CalfSeason, @DateIn, @DateOut)", hcon, tr)
            For Each row As DataRow In ds.Tables(0).Rows
                If row.RowState <> DataRowState.Deleted Then
                    cmd.Parameters.Clear()
                    For Each col As String In New String() {"Animal", "Bull", "InsemType", "CalfSeason"}
                        cmd.Parameters.AddWithValue("@" & col, row(col))
                    Next
                    For Each col As String In New String() {"DateIn", "DateOut"}
                        cmd.Parameters.AddWithValue("@" & col, If(IsDBNull(row(col)), DBNull.Value, CType(CDate(row(col)).ToString("yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture), Object)))
                    Next
                    cmd.ExecuteNonQuery()
                End If
            Next
            tr.Commit()
        End Using
    End Sub

End Class
