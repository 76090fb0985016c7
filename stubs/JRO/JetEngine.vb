' Stands in for JRO.JetEngine (Jet Replication Objects, COM): CompactDatabase copies the SQLite
' database named by the source connection string, compacted, to the destination's Data Source.
Imports Mono.Data.Sqlite

Namespace JRO

    Public Class JetEngine

        Public Sub CompactDatabase(ByVal SourceConnection As String, ByVal Destconnection As String)
            ' Only the Data Source of each connection string is used. Other keys that JRO honours,
            ' such as Provider or Jet OLEDB:Engine Type, are ignored.
            Dim src As String = DataSource(SourceConnection)
            Dim dest As String = DataSource(Destconnection)
            If Not IO.File.Exists(src) Then Throw New IO.FileNotFoundException("Could not find file '" & src & "'.", src)
            If IO.File.Exists(dest) Then Throw New IO.IOException("Database '" & dest & "' already exists.")
            Using con As New SqliteConnection("Data Source=" & src & ";Version=3;FailIfMissing=True;Journal Mode=WAL")
                con.Open()
                Using cmd As New SqliteCommand("PRAGMA busy_timeout=20000; PRAGMA wal_checkpoint(TRUNCATE);", con)
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "VACUUM INTO @dest"
                    cmd.Parameters.Add(New SqliteParameter("@dest", dest))
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End Sub

        Private Shared Function DataSource(ByVal conString As String) As String
            For Each part As String In conString.Split(";"c)
                Dim eq As Integer = part.IndexOf("="c)
                If eq > 0 AndAlso part.Substring(0, eq).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then
                    Dim f As String = part.Substring(eq + 1).Trim().Trim(""""c, "'"c)
                    Return If(IO.Path.DirectorySeparatorChar = "/"c, f.Replace("\"c, "/"c), f)
                End If
            Next
            Throw New ArgumentException("No Data Source in '" & conString & "'.")
        End Function

    End Class

End Namespace
