' Stands in for System.Data.OleDb.OleDbConnection, OleDbTransaction and OleDbException (Jet 4.0 /
' ACE): the Jet connection string's Data Source names a SQLite file, opened through Mono.Data.Sqlite.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Private mConString As String = ""
        Friend Inner As SqliteConnection
        Friend ActiveTransaction As OleDbTransaction

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            mConString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return mConString
            End Get
            Set(ByVal value As String)
                mConString = value
            End Set
        End Property

        ''' <summary>The file named by Data Source (quotes removed, \ made /); Jet OLEDB:* keys are ignored.</summary>
        Public Overrides ReadOnly Property DataSource As String
            Get
                For Each part As String In mConString.Split(";"c)
                    Dim eq As Integer = part.IndexOf("="c)
                    If eq > 0 AndAlso part.Substring(0, eq).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then
                        Dim f As String = part.Substring(eq + 1).Trim().Trim(""""c, "'"c)
                        Return If(IO.Path.DirectorySeparatorChar = "/"c, f.Replace("\"c, "/"c), f)
                    End If
                Next
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' Fixed string, even while closed; OleDbConnection asks the provider and throws
                ' InvalidOperationException when the connection is closed.
                Return "04.00.0000"
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(Inner Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        Public Overrides Sub Open()
            If Inner IsNot Nothing Then Throw New InvalidOperationException("The connection is already open.")
            If Not IO.File.Exists(DataSource) Then Throw New OleDbException("Could not find file '" & DataSource & "'.", Nothing)
            JetSql.RegisterFunctions()
            ' Several connections to one file are open at once, as with Jet: WAL and a busy timeout.
            Dim con As New SqliteConnection("Data Source=" & DataSource & ";Version=3;FailIfMissing=True;Journal Mode=WAL")
            con.Open()
            Using cmd As New SqliteCommand("PRAGMA busy_timeout=20000", con)
                cmd.ExecuteNonQuery()
            End Using
            Inner = con
        End Sub

        Public Overrides Sub Close()
            If Inner Is Nothing Then Return
            Inner.Close()
            Inner.Dispose()
            Inner = Nothing
            ActiveTransaction = Nothing
        End Sub

        Public Shadows Function BeginTransaction() As OleDbTransaction
            Return CType(BeginDbTransaction(IsolationLevel.ReadCommitted), OleDbTransaction)
        End Function

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            ' The requested isolation level is ignored and the transaction always reports
            ' ReadCommitted, whereas OleDbConnection passes the level to the provider.
            If Inner Is Nothing Then Throw New InvalidOperationException("The connection is closed.")
            ' IMMEDIATE takes the write lock at once, so two connections never deadlock on upgrade.
            Exec("BEGIN IMMEDIATE")
            ActiveTransaction = New OleDbTransaction(Me)
            Return ActiveTransaction
        End Function

        Friend Sub Exec(ByVal sql As String)
            Using cmd As New SqliteCommand(sql, Inner)
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class OleDbTransaction
        Inherits DbTransaction

        Private mCon As OleDbConnection

        Friend Sub New(ByVal con As OleDbConnection)
            mCon = con
        End Sub

        Public Shadows ReadOnly Property Connection As OleDbConnection
            Get
                Return mCon
            End Get
        End Property

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return mCon
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return IsolationLevel.ReadCommitted
            End Get
        End Property

        ''' <summary>
        ''' Dispose is not overridden, so disposing an unfinished transaction leaves it open on the
        ''' connection until Commit, Rollback or Close, whereas OleDbTransaction.Dispose rolls it
        ''' back.
        ''' </summary>
        Public Overrides Sub Commit()
            Finish("COMMIT")
        End Sub

        Public Overrides Sub Rollback()
            Finish("ROLLBACK")
        End Sub

        Private Sub Finish(ByVal sql As String)
            If mCon Is Nothing OrElse mCon.ActiveTransaction IsNot Me Then Throw New InvalidOperationException("This OleDbTransaction has completed; it is no longer usable.")
            mCon.Exec(sql)
            mCon.ActiveTransaction = Nothing
            mCon = Nothing
        End Sub
    End Class

    Public Class OleDbException
        Inherits DbException

        Public Sub New(ByVal message As String, ByVal inner As Exception)
            MyBase.New(message, inner)
        End Sub
    End Class

End Namespace
