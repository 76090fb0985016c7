' Stands in for System.Data.OleDb.OleDbCommand, OleDbParameter, OleDbParameterCollection and
' OleDbType: runs the Jet SQL through JetSql on the SQLite connection; parameters bind by position.
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Integer] = 3
        [Single] = 4
        [Double] = 5
        [Date] = 7
        [Boolean] = 11
        DBDate = 133
        VarChar = 200
        VarWChar = 202
    End Enum

    Public Class OleDbCommand
        Inherits DbCommand

        Private mText As String = ""
        Private mCon As OleDbConnection
        Private mTrans As OleDbTransaction
        Private mParams As New OleDbParameterCollection
        Private mSource As UpdateRowSource = UpdateRowSource.Both

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            mText = cmdText
            mCon = connection
        End Sub

        Public Overrides Property CommandText As String
            Get
                Return mText
            End Get
            Set(ByVal value As String)
                mText = value
            End Set
        End Property

        Public Shadows Property Connection As OleDbConnection
            Get
                Return mCon
            End Get
            Set(ByVal value As OleDbConnection)
                mCon = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return mCon
            End Get
            Set(ByVal value As DbConnection)
                mCon = CType(value, OleDbConnection)
            End Set
        End Property

        ''' <summary>Kept but not used: SQLite's transaction belongs to the connection, so a
        ''' committed one left here does no harm.</summary>
        Public Shadows Property Transaction As OleDbTransaction
            Get
                Return mTrans
            End Get
            Set(ByVal value As OleDbTransaction)
                ' Stored only: OleDbCommand throws InvalidOperationException when run on a
                ' connection with a pending transaction unless this property names it, while this
                ' stub never checks.
                mTrans = value
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return mTrans
            End Get
            Set(ByVal value As DbTransaction)
                mTrans = CType(value, OleDbTransaction)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return mParams
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return mParams
            End Get
        End Property

        ''' <summary>
        ''' Stored only: Run never passes the timeout to the SQLite command, so a slow statement is
        ''' not stopped after these seconds as it would be by OleDbCommand.
        ''' </summary>
        Public Overrides Property CommandTimeout As Integer = 30
        ''' <summary>
        ''' Ignored: the text is always translated and run as SQL, whereas OleDbCommand also handles
        ''' StoredProcedure and TableDirect.
        ''' </summary>
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean

        Public Overrides Property UpdatedRowSource As UpdateRowSource
            Get
                Return mSource
            End Get
            Set(ByVal value As UpdateRowSource)
                mSource = value
            End Set
        End Property

        ''' <summary>
        ''' Empty: nothing is cancelled here, unlike OleDbCommand, which asks the provider to stop a
        ''' running command.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return CInt(Run(Function(c)
                                Using c
                                    Return c.ExecuteNonQuery()
                                End Using
                            End Function))
        End Function

        ''' <summary>Nothing when there is no row, DBNull for a Null value.</summary>
        Public Overrides Function ExecuteScalar() As Object
            Using r As OleDbDataReader = ExecuteReader()
                If r.FieldCount = 0 OrElse Not r.Read() Then Return Nothing
                Return r.GetValue(0)
            End Using
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return ExecuteReader(CommandBehavior.Default)
        End Function

        Public Shadows Function ExecuteReader(ByVal behavior As CommandBehavior) As OleDbDataReader
            Dim cmd As SqliteCommand = Nothing
            Dim r As SqliteDataReader = CType(Run(Function(c)
                                                      cmd = c
                                                      Return c.ExecuteReader()
                                                  End Function), SqliteDataReader)
            ' Of the behavior flags only CloseConnection has an effect; SingleRow, SchemaOnly,
            ' KeyInfo and the rest are ignored, unlike OleDbCommand.
            Return New OleDbDataReader(r, cmd, If((behavior And CommandBehavior.CloseConnection) <> 0, mCon, Nothing))
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return ExecuteReader(behavior)
        End Function

        ''' <summary>
        ''' Translates and runs. A name SQLite calls "no such column" is, as in Jet, a parameter:
        ''' it is marked and the statement run again (a failed compile has done nothing yet).
        ''' </summary>
        Private Function Run(ByVal exec As Func(Of SqliteCommand, Object)) As Object
            If mCon Is Nothing OrElse mCon.Inner Is Nothing Then Throw New InvalidOperationException("ExecuteReader requires an open and available Connection.")
            Dim bare As New List(Of String)
            Do
                Dim markers As New List(Of Integer)
                Dim sql As String = JetSql.Translate(mText, bare, markers)
                Dim c As New SqliteCommand(sql, mCon.Inner)
                For i As Integer = 0 To markers.Count - 1
                    If markers(i) >= mParams.Count Then Throw New OleDbException("No value given for one or more required parameters.", Nothing)
                    c.Parameters.Add(New SqliteParameter("@p" & (i + 1), mParams(markers(i)).SqliteValue()))
                Next
                Try
                    Return exec(c)
                Catch ex As SqliteException
                    c.Dispose()
                    Dim m As Match = Regex.Match(ex.Message, "no such column: ([A-Za-z_][A-Za-z0-9_]*)\s*$", RegexOptions.Multiline)
                    If m.Success AndAlso Not bare.Contains(m.Groups(1).Value) Then
                        bare.Add(m.Groups(1).Value)
                    Else
                        Trace.WriteLine("OleDb: " & ex.Message & " in: " & mText)
                        Throw New OleDbException(ex.Message, ex)
                    End If
                End Try
            Loop
        End Function
    End Class

    Public Class OleDbParameter
        Inherits DbParameter

        Private mType As OleDbType = OleDbType.VarWChar
        Private mTypeSet As Boolean = False

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType)
            ParameterName = name
            OleDbType = dataType
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal srcColumn As String)
            Me.New(name, dataType)
            Me.Size = size
            SourceColumn = srcColumn
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal srcColumn As String, ByVal srcVersion As DataRowVersion, ByVal value As Object)
            Me.New(parameterName, dbType, size, srcColumn)
            Me.Direction = direction
            Me.IsNullable = isNullable
            SourceVersion = srcVersion
            Me.Value = value
        End Sub

        Public Property OleDbType As OleDbType
            Get
                ' Reports VarWChar until set, even when Value holds a number or date, whereas
                ' OleDbParameter infers its type from Value.
                Return mType
            End Get
            Set(ByVal value As OleDbType)
                mType = value
                mTypeSet = True
            End Set
        End Property

        Public Overrides Property DbType As DbType
            Get
                Select Case mType
                    Case OleDbType.Integer : Return DbType.Int32
                    Case OleDbType.Single : Return DbType.Single
                    Case OleDbType.Double : Return DbType.Double
                    Case OleDbType.Boolean : Return DbType.Boolean
                    Case OleDbType.Date, OleDbType.DBDate : Return DbType.DateTime
                    Case OleDbType.VarChar : Return DbType.AnsiString
                End Select
                Return DbType.String
            End Get
            Set(ByVal value As DbType)
                ' Types are collapsed here: Int16, Int64 and Byte become Integer, Decimal becomes
                ' Double, Date becomes Date and AnsiString becomes VarWChar, whereas
                ' OleDbParameter keeps SmallInt, BigInt, UnsignedTinyInt, Decimal, DBDate and
                ' VarChar.
                Select Case value
                    Case DbType.Int32, DbType.Int16, DbType.Int64, DbType.Byte : OleDbType = OleDbType.Integer
                    Case DbType.Single : OleDbType = OleDbType.Single
                    Case DbType.Double, DbType.Decimal : OleDbType = OleDbType.Double
                    Case DbType.Boolean : OleDbType = OleDbType.Boolean
                    Case DbType.DateTime, DbType.Date : OleDbType = OleDbType.Date
                    Case Else : OleDbType = OleDbType.VarWChar
                End Select
            End Set
        End Property

        Public Overrides Sub ResetDbType()
            mType = OleDbType.VarWChar
            mTypeSet = False
        End Sub

        ''' <summary>
        ''' Only input is supported: Run sends values in but never writes results back, so Output
        ''' and ReturnValue parameters stay unchanged, unlike with OleDbCommand.
        ''' </summary>
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        ''' <summary>The value as stored in SQLite: Booleans 1/0, dates as ISO text, typed by OleDbType.</summary>
        Friend Function SqliteValue() As Object
            Dim v As Object = Value
            ' Nothing is sent as NULL here, whereas OleDb rejects a parameter whose Value is
            ' Nothing as having no default value; there only DBNull means NULL.
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
            Try
                If mTypeSet Then
                    Select Case mType
                        Case OleDbType.Integer : v = If(TypeOf v Is Boolean, If(CBool(v), 1, 0), Convert.ToInt32(v))
                        Case OleDbType.Single, OleDbType.Double : v = Convert.ToDouble(v)
                        Case OleDbType.Boolean : v = Convert.ToBoolean(v)
                        Case OleDbType.Date, OleDbType.DBDate : v = JetSql.ToDate(v)
                        Case Else : v = Convert.ToString(v)
                    End Select
                End If
            Catch ex As Exception
                v = Value
            End Try
            If TypeOf v Is Boolean Then Return If(CBool(v), 1, 0)
            If TypeOf v Is DateTime Then Return CType(v, DateTime).ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
            If TypeOf v Is Single Then Return CDbl(CSng(v))
            Return v
        End Function
    End Class

    Public Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private mList As New List(Of OleDbParameter)

        Public Overloads Function Add(ByVal name As String, ByVal dataType As OleDbType) As OleDbParameter
            Dim p As New OleDbParameter(name, dataType)
            mList.Add(p)
            Return p
        End Function

        Public Function AddWithValue(ByVal name As String, ByVal value As Object) As OleDbParameter
            Dim p As New OleDbParameter(name, value)
            mList.Add(p)
            Return p
        End Function

        Default Public Shadows Property Item(ByVal index As Integer) As OleDbParameter
            Get
                Return mList(index)
            End Get
            Set(ByVal value As OleDbParameter)
                mList(index) = value
            End Set
        End Property

        Public Overrides Function Add(ByVal value As Object) As Integer
            ' Nothing is added as it stands, whereas OleDbParameterCollection throws
            ' ArgumentNullException, and also throws ArgumentException for a parameter already
            ' held by another collection.
            mList.Add(CType(value, OleDbParameter))
            Return mList.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each p As Object In values
                Add(p)
            Next
        End Sub

        Public Overrides Sub Clear()
            mList.Clear()
        End Sub

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return mList.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return mList
            End Get
        End Property

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return mList.Contains(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(mList, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return mList.GetEnumerator()
        End Function

        Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return mList(index)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            ' An unknown name gives index -1 and so ArgumentOutOfRangeException from the list,
            ' whereas OleDbParameterCollection throws IndexOutOfRangeException.
            Return mList(IndexOf(parameterName))
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return mList.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return mList.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            mList.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            mList.Remove(CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            mList.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            mList.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            mList(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            mList(IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub
    End Class

End Namespace
