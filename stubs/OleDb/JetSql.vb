' Stands in for the Jet SQL engine behind System.Data.OleDb: rewrites the Jet SQL the code sends
' into SQLite SQL, and registers the Jet functions the code uses as SQLite functions.
Imports System.Text
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Friend Class JetSql

        Private Class Tok
            Public Text As String
            Public Kind As Char ' W word, S string, N number, P punctuation
            Public Sub New(ByVal t As String, ByVal k As Char)
                Text = t
                Kind = k
            End Sub
        End Class

        Private Shared registered As Boolean = False

        Public Shared Sub RegisterFunctions()
            If registered Then Return
            registered = True
            SqliteFunction.RegisterFunction(GetType(JetYear))
            SqliteFunction.RegisterFunction(GetType(JetStDev))
            SqliteFunction.RegisterFunction(GetType(JetVal))
            SqliteFunction.RegisterFunction(GetType(JetIsNumeric))
        End Sub

        ''' <summary>
        ''' Returns the SQLite text and, for each @pN marker in it, the parameter index it takes.
        ''' Every ? is a parameter of its own; a name in bareNames is one parameter wherever it
        ''' appears. Several statements (a split ALTER TABLE) come back separated by ";".
        ''' </summary>
        Public Shared Function Translate(ByVal sql As String, ByVal bareNames As List(Of String), ByVal markers As List(Of Integer)) As String
            Dim t As List(Of Tok) = Tokenize(sql)
            Dim i As Integer
            For i = 0 To t.Count - 1
                Dim u As String = t(i).Text.ToUpperInvariant()
                If t(i).Kind = "W"c Then
                    ' Jet's True is -1, but here it becomes 1, the value the IsNull rewrite and
                    ' IsNumeric also give. Comparisons with True therefore agree within this
                    ' layer, while arithmetic on True does not match Jet.
                    If u = "TRUE" Then t(i) = New Tok("1", "N"c)
                    If u = "FALSE" Then t(i) = New Tok("0", "N"c)
                    If u = "@@IDENTITY" Then t(i) = New Tok("last_insert_rowid()", "W"c)
                End If
            Next
            FixIsNull(t)
            FixTop(t)
            Dim first As String = If(t.Count > 0, t(0).Text.ToUpperInvariant(), "")
            Dim parts As New List(Of List(Of Tok))
            If first = "DELETE" Then
                FixDelete(t)
            ElseIf first = "UPDATE" Then
                t = FixUpdate(t)
            End If
            If first = "CREATE" OrElse first = "ALTER" Then FixTypes(t)
            If first = "ALTER" AndAlso t.Count > 4 AndAlso t(3).Text.ToUpperInvariant() = "ADD" Then
                parts = SplitAlter(t)
            Else
                parts.Add(t)
            End If
            ' Markers are numbered in order of appearance; a name seen again reuses its position.
            Dim names As New List(Of String)
            Dim sb As New StringBuilder
            For Each p As List(Of Tok) In parts
                If sb.Length > 0 Then sb.Append(" ; ")
                For Each k As Tok In p
                    Dim txt As String = k.Text
                    If k.Kind = "P"c AndAlso txt = "?" Then
                        names.Add(Nothing)
                        markers.Add(names.Count - 1)
                        txt = "@p" & markers.Count
                    ElseIf k.Kind = "W"c AndAlso bareNames.Exists(Function(n) String.Equals(n, k.Text, StringComparison.OrdinalIgnoreCase)) Then
                        Dim n As Integer = names.FindIndex(Function(x) String.Equals(x, k.Text, StringComparison.OrdinalIgnoreCase))
                        If n < 0 Then
                            names.Add(k.Text)
                            n = names.Count - 1
                        End If
                        markers.Add(n)
                        txt = "@p" & markers.Count
                    End If
                    sb.Append(txt).Append(" "c)
                Next
            Next
            Return sb.ToString()
        End Function

        Private Shared Function Tokenize(ByVal s As String) As List(Of Tok)
            Dim r As New List(Of Tok)
            Dim i As Integer = 0
            While i < s.Length
                Dim c As Char = s(i)
                Dim j As Integer
                If Char.IsWhiteSpace(c) Then
                    i += 1
                ElseIf c = "'"c OrElse c = """"c Then
                    ' Jet takes both quotes for string literals; SQLite gets single quotes.
                    Dim sb As New StringBuilder("'")
                    j = i + 1
                    While j < s.Length
                        If s(j) = c Then
                            If j + 1 < s.Length AndAlso s(j + 1) = c Then
                                sb.Append(If(c = "'"c, "''", """"))
                                j += 2
                                Continue While
                            End If
                            Exit While
                        End If
                        sb.Append(If(s(j) = "'"c, "''", s(j).ToString()))
                        j += 1
                    End While
                    r.Add(New Tok(sb.Append("'").ToString(), "S"c))
                    i = j + 1
                ElseIf c = "["c OrElse c = "`"c Then
                    j = s.IndexOf(If(c = "["c, "]"c, "`"c), i + 1)
                    If j < 0 Then j = s.Length
                    r.Add(New Tok("""" & s.Substring(i + 1, j - i - 1) & """", "W"c))
                    i = j + 1
                ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < s.Length AndAlso Char.IsDigit(s(i + 1))) Then
                    j = i
                    While j < s.Length AndAlso (Char.IsDigit(s(j)) OrElse s(j) = "."c)
                        j += 1
                    End While
                    If j < s.Length AndAlso (s(j) = "E"c OrElse s(j) = "e"c) Then
                        j += 1
                        If j < s.Length AndAlso (s(j) = "+"c OrElse s(j) = "-"c) Then j += 1
                        While j < s.Length AndAlso Char.IsDigit(s(j))
                            j += 1
                        End While
                    End If
                    r.Add(New Tok(s.Substring(i, j - i), "N"c))
                    i = j
                ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "@"c Then
                    ' A dotted name (A.ID, D.*) stays one word.
                    j = i
                    While j < s.Length AndAlso (Char.IsLetterOrDigit(s(j)) OrElse s(j) = "_"c OrElse s(j) = "@"c OrElse s(j) = "$"c _
                        OrElse (s(j) = "."c AndAlso j + 1 < s.Length AndAlso (Char.IsLetter(s(j + 1)) OrElse s(j + 1) = "_"c OrElse s(j + 1) = "*"c)) _
                        OrElse (s(j) = "*"c AndAlso s(j - 1) = "."c))
                        j += 1
                    End While
                    r.Add(New Tok(s.Substring(i, j - i), "W"c))
                    i = j
                Else
                    ' Other characters pass through as they are. Jet's & concatenation therefore
                    ' reaches SQLite as its bitwise AND, and a #...# date literal, which Jet reads
                    ' as a date, is left as loose tokens.
                    If i + 1 < s.Length AndAlso "<>|!".IndexOf(c) >= 0 AndAlso "=>|".IndexOf(s(i + 1)) >= 0 Then
                        r.Add(New Tok(s.Substring(i, 2), "P"c))
                        i += 2
                    Else
                        r.Add(New Tok(c.ToString(), "P"c))
                        i += 1
                    End If
                End If
            End While
            Return r
        End Function

        Private Shared Function IsWord(ByVal t As List(Of Tok), ByVal i As Integer, ByVal w As String) As Boolean
            Return i >= 0 AndAlso i < t.Count AndAlso t(i).Kind = "W"c AndAlso String.Equals(t(i).Text, w, StringComparison.OrdinalIgnoreCase)
        End Function

        Private Shared Function Closing(ByVal t As List(Of Tok), ByVal open As Integer) As Integer
            Dim depth As Integer = 0
            For i As Integer = open To t.Count - 1
                If t(i).Text = "(" AndAlso t(i).Kind = "P"c Then depth += 1
                If t(i).Text = ")" AndAlso t(i).Kind = "P"c Then
                    depth -= 1
                    If depth = 0 Then Return i
                End If
            Next
            Return t.Count - 1
        End Function

        ''' <summary>Index of the next top-level word w at or after start, or -1.</summary>
        Private Shared Function FindTop(ByVal t As List(Of Tok), ByVal start As Integer, ByVal w As String) As Integer
            Dim depth As Integer = 0
            For i As Integer = start To t.Count - 1
                If t(i).Text = "(" AndAlso t(i).Kind = "P"c Then depth += 1
                If t(i).Text = ")" AndAlso t(i).Kind = "P"c Then depth -= 1
                If depth = 0 AndAlso IsWord(t, i, w) Then Return i
            Next
            Return -1
        End Function

        Private Shared Function SplitTop(ByVal t As List(Of Tok), ByVal a As Integer, ByVal b As Integer) As List(Of List(Of Tok))
            Dim r As New List(Of List(Of Tok))
            Dim cur As New List(Of Tok)
            Dim depth As Integer = 0
            For i As Integer = a To b - 1
                If t(i).Kind = "P"c AndAlso t(i).Text = "(" Then depth += 1
                If t(i).Kind = "P"c AndAlso t(i).Text = ")" Then depth -= 1
                If depth = 0 AndAlso t(i).Kind = "P"c AndAlso t(i).Text = "," Then
                    r.Add(cur)
                    cur = New List(Of Tok)
                Else
                    cur.Add(t(i))
                End If
            Next
            r.Add(cur)
            Return r
        End Function

        ' IsNull(x) with Jet's one-argument meaning.
        Private Shared Sub FixIsNull(ByVal t As List(Of Tok))
            For i As Integer = t.Count - 2 To 0 Step -1
                If IsWord(t, i, "IsNull") AndAlso t(i + 1).Text = "(" Then
                    Dim e As Integer = Closing(t, i + 1)
                    ' The rewritten test yields 1 or 0, where Jet's IsNull yields -1 or 0.
                    t.InsertRange(e + 1, {New Tok("IS", "W"c), New Tok("NULL", "W"c), New Tok(")", "P"c)})
                    t(i) = New Tok("(", "P"c)
                End If
            Next
        End Sub

        ' SELECT [DISTINCT] TOP n ... becomes ... LIMIT n.
        Private Shared Sub FixTop(ByVal t As List(Of Tok))
            For i As Integer = 0 To t.Count - 2
                ' LIMIT n returns exactly n rows, whereas Jet's TOP n also returns every row tied
                ' with the last one under ORDER BY, so results here can be shorter than Jet's.
                If IsWord(t, i, "TOP") AndAlso t(i + 1).Kind = "N"c AndAlso (IsWord(t, i - 1, "SELECT") OrElse IsWord(t, i - 1, "DISTINCT")) Then
                    Dim n As Tok = t(i + 1)
                    t.RemoveRange(i, 2)
                    Dim e As Integer = t.Count
                    If e > 0 AndAlso t(e - 1).Text = ";" Then e -= 1
                    t.Insert(e, n)
                    t.Insert(e, New Tok("LIMIT", "W"c))
                    Exit For
                End If
            Next
        End Sub

        ' DELETE * FROM T, and DELETE x.* FROM T x [joins] WHERE ...
        Private Shared Sub FixDelete(ByVal t As List(Of Tok))
            If t.Count < 3 Then Return
            If t(1).Text = "*" Then
                t.RemoveAt(1)
            ElseIf t(1).Kind = "W"c AndAlso t(1).Text.EndsWith(".*") AndAlso IsWord(t, 2, "FROM") Then
                Dim qual As String = t(1).Text.Substring(0, t(1).Text.Length - 2)
                Dim table As String = qual
                For i As Integer = 3 To t.Count - 1
                    If t(i).Kind = "W"c AndAlso String.Equals(t(i).Text, qual, StringComparison.OrdinalIgnoreCase) AndAlso t(i - 1).Kind = "W"c Then
                        table = If(IsWord(t, i - 1, "AS"), t(i - 2).Text, t(i - 1).Text)
                        Exit For
                    End If
                Next
                Dim sel As New List(Of Tok) From {New Tok("DELETE", "W"c), New Tok("FROM", "W"c), New Tok(table, "W"c), New Tok("WHERE", "W"c),
                    New Tok("rowid", "W"c), New Tok("IN", "W"c), New Tok("(", "P"c), New Tok("SELECT", "W"c), New Tok(qual & ".rowid", "W"c)}
                Dim rest As List(Of Tok) = t.GetRange(2, t.Count - 2)
                If rest.Count > 0 AndAlso rest(rest.Count - 1).Text = ";" Then rest.RemoveAt(rest.Count - 1)
                t.Clear()
                t.AddRange(sel)
                t.AddRange(rest)
                t.Add(New Tok(")", "P"c))
            End If
        End Sub

        ' UPDATE A a, B b SET a.x=... WHERE ... becomes UPDATE A AS a SET x=... FROM B AS b WHERE ...
        Private Shared Function FixUpdate(ByVal t As List(Of Tok)) As List(Of Tok)
            Dim setAt As Integer = FindTop(t, 1, "SET")
            If setAt < 2 Then Return t
            Dim tables As List(Of List(Of Tok)) = SplitTop(t, 1, setAt)
            If tables.Count = 1 AndAlso tables(0).Count = 1 Then Return t
            Dim whereAt As Integer = FindTop(t, setAt, "WHERE")
            If whereAt < 0 Then whereAt = t.Count
            Dim sets As List(Of List(Of Tok)) = SplitTop(t, setAt + 1, whereAt)
            Dim target As Integer = 0
            Dim lhs As String = sets(0)(0).Text
            If lhs.Contains(".") Then
                Dim q As String = lhs.Substring(0, lhs.IndexOf("."c))
                For i As Integer = 0 To tables.Count - 1
                    If String.Equals(tables(i)(tables(i).Count - 1).Text, q, StringComparison.OrdinalIgnoreCase) Then target = i
                Next
            End If
            Dim r As New List(Of Tok) From {New Tok("UPDATE", "W"c)}
            r.AddRange(WithAs(tables(target)))
            r.Add(New Tok("SET", "W"c))
            For i As Integer = 0 To sets.Count - 1
                If i > 0 Then r.Add(New Tok(",", "P"c))
                Dim s As String = sets(i)(0).Text
                If s.Contains(".") Then sets(i)(0) = New Tok(s.Substring(s.LastIndexOf("."c) + 1), "W"c)
                r.AddRange(sets(i))
            Next
            Dim others As Boolean = False
            For i As Integer = 0 To tables.Count - 1
                If i = target Then Continue For
                r.Add(New Tok(If(others, ",", "FROM"), If(others, "P"c, "W"c)))
                r.AddRange(WithAs(tables(i)))
                others = True
            Next
            r.AddRange(t.GetRange(whereAt, t.Count - whereAt))
            Return r
        End Function

        Private Shared Function WithAs(ByVal tbl As List(Of Tok)) As List(Of Tok)
            If tbl.Count = 2 Then Return New List(Of Tok) From {tbl(0), New Tok("AS", "W"c), tbl(1)}
            Return tbl
        End Function

        ' Jet DDL words: IDENTITY(1,1) -> INTEGER .. PRIMARY KEY AUTOINCREMENT, SINGLE, MEMO, TEXT.
        Private Shared Sub FixTypes(ByVal t As List(Of Tok))
            Dim identity As Boolean = False
            Dim i As Integer = 0
            While i < t.Count
                If IsWord(t, i, "IDENTITY") AndAlso i + 1 < t.Count AndAlso t(i + 1).Text = "(" Then
                    ' The seed and increment inside IDENTITY(...) are dropped. SQLite's
                    ' AUTOINCREMENT starts at 1 and steps by 1, where Jet honours both values.
                    t.RemoveRange(i + 1, Closing(t, i + 1) - i)
                    t(i) = New Tok("INTEGER", "W"c)
                    identity = True
                ElseIf identity AndAlso IsWord(t, i, "KEY") AndAlso IsWord(t, i - 1, "PRIMARY") Then
                    t.Insert(i + 1, New Tok("AUTOINCREMENT", "W"c))
                    identity = False
                ElseIf IsWord(t, i, "SINGLE") Then
                    ' SQLite's FLOAT keeps 8-byte doubles, so values in a Jet SINGLE column are
                    ' not rounded to single precision as Jet would store them.
                    t(i) = New Tok("FLOAT", "W"c)
                ElseIf IsWord(t, i, "MEMO") OrElse IsWord(t, i, "TEXT") Then
                    t(i) = New Tok("TEXT", "W"c)
                    Dim e As Integer = i
                    If i + 1 < t.Count AndAlso t(i + 1).Text = "(" Then e = Closing(t, i + 1)
                    t.Insert(e + 1, New Tok("NOCASE", "W"c))
                    t.Insert(e + 1, New Tok("COLLATE", "W"c))
                End If
                i += 1
            End While
        End Sub

        ' ALTER TABLE T ADD [COLUMN] a x, b y  ->  one ALTER per column.
        Private Shared Function SplitAlter(ByVal t As List(Of Tok)) As List(Of List(Of Tok))
            Dim start As Integer = If(IsWord(t, 4, "COLUMN"), 5, 4)
            Dim r As New List(Of List(Of Tok))
            Dim e As Integer = t.Count
            If t(e - 1).Text = ";" Then e -= 1
            For Each col As List(Of Tok) In SplitTop(t, start, e)
                Dim one As New List(Of Tok)(t.GetRange(0, 3))
                one.Add(New Tok("ADD", "W"c))
                one.Add(New Tok("COLUMN", "W"c))
                one.AddRange(col)
                r.Add(one)
            Next
            Return r
        End Function

        ''' <summary>Parses a date the way it is stored (ISO text) or any text DateTime takes.</summary>
        Public Shared Function ToDate(ByVal v As Object) As Object
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
            If TypeOf v Is DateTime Then Return v
            If TypeOf v Is String Then
                Dim d As DateTime
                ' Text is read with the invariant culture, while Jet reads date text by the
                ' system's regional settings, so day-first text such as 03/04 may parse
                ' differently.
                If DateTime.TryParse(CStr(v), Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, d) Then Return d
                Return DBNull.Value
            End If
            ' A number is taken as a Jet/OLE date serial.
            Return DateTime.FromOADate(Convert.ToDouble(v))
        End Function

    End Class

    <SqliteFunction(Name:="Year", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class JetYear
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            Dim d As Object = JetSql.ToDate(args(0))
            ' Text that is not a date gives Null here, where Jet's Year reports a type-mismatch
            ' error.
            If TypeOf d Is DBNull Then Return d
            Return CType(d, DateTime).Year
        End Function
    End Class

    <SqliteFunction(Name:="Val", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class JetVal
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            If args(0) Is Nothing OrElse TypeOf args(0) Is DBNull Then Return DBNull.Value
            Return Conversion.Val(Convert.ToString(args(0), Globalization.CultureInfo.InvariantCulture))
        End Function
    End Class

    <SqliteFunction(Name:="IsNumeric", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class JetIsNumeric
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            ' True comes back as 1 rather than Jet's -1.
            Return If(Information.IsNumeric(args(0)), 1, 0)
        End Function
    End Class

    ' Sample standard deviation; Null below two values, as Jet gives.
    <SqliteFunction(Name:="StDev", Arguments:=1, FuncType:=FunctionType.Aggregate)>
    Friend Class JetStDev
        Inherits SqliteFunction
        Public Overrides Sub [Step](ByVal args() As Object, ByVal stepNumber As Integer, ByRef contextData As Object)
            If args(0) Is Nothing OrElse TypeOf args(0) Is DBNull Then Return
            If contextData Is Nothing Then contextData = New Double(2) {}
            Dim a() As Double = CType(contextData, Double())
            Dim x As Double = Convert.ToDouble(args(0))
            a(0) += 1
            a(1) += x
            a(2) += x * x
        End Sub
        Public Overrides Function Final(ByVal contextData As Object) As Object
            If contextData Is Nothing Then Return DBNull.Value
            Dim a() As Double = CType(contextData, Double())
            If a(0) < 2 Then Return DBNull.Value
            Return Math.Sqrt(Math.Max(0, (a(2) - a(1) * a(1) / a(0)) / (a(0) - 1)))
        End Function
    End Class

End Namespace
