' Stands in for the host program's (DorriFen herd recording) main object, handed to GenePro through
' SetObjRef 2 and passed on to frmMoveToGroup: it holds the host database file.
Imports Mono.Data.Sqlite

Public Class HostMain

    Public ReadOnly DBFile As String

    Public Sub New(ByVal DBFile As String)
        Me.DBFile = DBFile
    End Sub

    Public Function GetNewCon() As SqliteConnection
        Dim con As New SqliteConnection("Data Source=" & DBFile & ";Version=3;FailIfMissing=True;Journal Mode=WAL")
        con.Open()
        Using cmd As New SqliteCommand("PRAGMA busy_timeout=20000", con)
            cmd.ExecuteNonQuery()
        End Using
        Return con
    End Function

    ''' <summary>
    ''' Makes the host database file from the schema script (hostdb.sql).
    ''' </summary>
    Public Sub CreateDB(ByVal SqlFile As String)
        Using con As New SqliteConnection("Data Source=" & DBFile & ";Version=3")
            con.Open()
            Using cmd As New SqliteCommand(IO.File.ReadAllText(SqlFile), con)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

End Class
