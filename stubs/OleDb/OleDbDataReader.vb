' Stands in for System.Data.OleDb.OleDbDataReader: reads a SQLite result and gives Jet's types
' (Int32, Single, Double, Boolean, DateTime, String) from the declared column types.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbDataReader
        Inherits DbDataReader

        Private mInner As SqliteDataReader
        Private mCmd As SqliteCommand
        Private mCloseCon As OleDbConnection
        Private mTypes() As Type

        Friend Sub New(ByVal inner As SqliteDataReader, ByVal cmd As SqliteCommand, ByVal closeCon As OleDbConnection)
            mInner = inner
            mCmd = cmd
            mCloseCon = closeCon
        End Sub

        ''' <summary>Jet type for a declared SQLite type; Nothing when the column has none.</summary>
        Private Shared Function JetType(ByVal decl As String) As Type
            decl = If(decl, "").ToUpperInvariant()
            If decl.Contains("(") Then decl = decl.Substring(0, decl.IndexOf("("c))
            Select Case decl.Trim()
                Case "BIT", "BOOLEAN", "YESNO", "LOGICAL" : Return GetType(Boolean)
                Case "INTEGER", "INT", "LONG", "COUNTER", "SMALLINT", "BYTE" : Return GetType(Integer)
                Case "FLOAT", "SINGLE" : Return GetType(Single)
                Case "DOUBLE", "REAL", "NUMERIC", "DECIMAL", "CURRENCY" : Return GetType(Double)
                Case "DATETIME", "DATE", "TIME" : Return GetType(DateTime)
                Case "TEXT", "MEMO", "VARCHAR", "CHAR", "NVARCHAR", "LONGTEXT" : Return GetType(String)
            End Select
            Return Nothing
        End Function

        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
            If mTypes Is Nothing Then ReDim mTypes(mInner.FieldCount - 1)
            If mTypes(ordinal) Is Nothing Then
                Dim t As Type = JetType(mInner.GetDataTypeName(ordinal))
                If t Is Nothing Then t = mInner.GetFieldType(ordinal)
                If t Is GetType(Long) Then t = GetType(Integer)
                If t Is Nothing OrElse t Is GetType(Object) OrElse t Is GetType(DBNull) Then t = GetType(String)
                mTypes(ordinal) = t
            End If
            Return mTypes(ordinal)
        End Function

        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            Dim v As Object = mInner.GetValue(ordinal)
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
            Dim t As Type = GetFieldType(ordinal)
            If v.GetType() Is t Then Return v
            If t Is GetType(Boolean) Then
                If TypeOf v Is String Then Return CBool(v)
                Return Convert.ToDouble(v) <> 0
            End If
            If t Is GetType(DateTime) Then Return JetSql.ToDate(v)
            ' An Int32 column whose stored value lies outside Int32 gives a Double here. A value
            ' that Convert.ChangeType cannot turn into the column type comes back unchanged.
            ' OleDbDataReader gives values of the type that GetFieldType reports.
            If t Is GetType(Integer) AndAlso TypeOf v Is Long AndAlso (CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue) Then Return CDbl(v)
            Try
                Return Convert.ChangeType(v, t, Globalization.CultureInfo.InvariantCulture)
            Catch ex As Exception
                Return v
            End Try
        End Function

        Public Overrides Function GetValues(ByVal values() As Object) As Integer
            Dim n As Integer = Math.Min(values.Length, FieldCount)
            For i As Integer = 0 To n - 1
                values(i) = GetValue(i)
            Next
            Return n
        End Function

        Public Overrides Function Read() As Boolean
            Return mInner.Read()
        End Function

        Public Overrides Sub Close()
            If mInner.IsClosed Then Return
            mInner.Close()
            mCmd.Dispose()
            If mCloseCon IsNot Nothing Then mCloseCon.Close()
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        ''' <summary>
        ''' Strings and numbers are converted here, where OleDbDataReader performs no conversion and
        ''' throws InvalidCastException unless the field already holds a Boolean.
        ''' </summary>
        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            Dim v As Object = mInner.GetValue(ordinal)
            If TypeOf v Is Boolean Then Return CBool(v)
            If TypeOf v Is String Then Return CBool(v)
            Return Convert.ToDouble(v) <> 0
        End Function

        ''' <summary>
        ''' This getter and the other typed getters below convert whatever SQLite stored, so 3.7
        ''' gives 4 here. OleDbDataReader performs no conversion and throws InvalidCastException
        ''' when the field holds another type.
        ''' </summary>
        Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
            Return Convert.ToInt32(mInner.GetValue(ordinal))
        End Function

        Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
            Return Convert.ToDouble(mInner.GetValue(ordinal))
        End Function

        Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
            Return Convert.ToSingle(mInner.GetValue(ordinal))
        End Function

        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            Return Convert.ToString(GetValue(ordinal))
        End Function

        Public Overrides Function GetDateTime(ByVal ordinal As Integer) As DateTime
            Return CType(JetSql.ToDate(mInner.GetValue(ordinal)), DateTime)
        End Function

        Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
            Return Convert.ToInt16(mInner.GetValue(ordinal))
        End Function

        Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
            Return Convert.ToInt64(mInner.GetValue(ordinal))
        End Function

        Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
            Return Convert.ToDecimal(mInner.GetValue(ordinal))
        End Function

        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return Convert.ToByte(mInner.GetValue(ordinal))
        End Function

        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return GetString(ordinal)(0)
        End Function

        Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
            Return mInner.GetGuid(ordinal)
        End Function

        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Byte, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return mInner.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Char, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return mInner.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        ''' <summary>
        ''' Gives the .NET type's name, such as Int32 or String, where OleDbDataReader gives the
        ''' provider's type name, such as DBTYPE_I4.
        ''' </summary>
        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return GetFieldType(ordinal).Name
        End Function

        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            Return mInner.GetName(ordinal)
        End Function

        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            Return mInner.GetOrdinal(name)
        End Function

        Public Overrides Function GetSchemaTable() As DataTable
            Return mInner.GetSchemaTable()
        End Function

        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return mInner.IsDBNull(ordinal)
        End Function

        Public Overrides Function NextResult() As Boolean
            Return mInner.NextResult()
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me)
        End Function

        Default Public Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return GetValue(GetOrdinal(name))
            End Get
        End Property

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return 0
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return mInner.FieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return mInner.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return mInner.IsClosed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return mInner.RecordsAffected
            End Get
        End Property
    End Class

End Namespace
