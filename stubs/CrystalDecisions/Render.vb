' Stand-in for the Crystal Reports renderer: a plain rendering of a report's title, parameters and
' data tables, as text lines, HTML, RTF, tab-separated text and a simple PDF.
Imports System.IO
Imports System.Text
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions
    Friend Module Render
        ''' <summary>
        ''' Each block is a caption and rows of cells: the title, the parameters, then every table of
        ''' the data set with its column names as the first row.
        ''' </summary>
        Private Function Blocks(ByVal r As ReportDocument) As List(Of KeyValuePair(Of String, List(Of String())))
            Dim res As New List(Of KeyValuePair(Of String, List(Of String())))
            res.Add(New KeyValuePair(Of String, List(Of String()))(r.Title, New List(Of String())))
            Dim ps As New List(Of String())
            For Each p As [Shared].IParameterField In r.DataDefinition.ParameterFields
                ps.Add(New String() {p.Name, Cell(p.Value)})
            Next
            res.Add(New KeyValuePair(Of String, List(Of String()))("", ps))
            If r.DataSource IsNot Nothing Then
                For Each t As DataTable In r.DataSource.Tables
                    Dim rows As New List(Of String())
                    rows.Add(t.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName).ToArray())
                    For Each row As DataRow In t.Rows
                        ' Every row that is not deleted goes out, in table order. Unlike Crystal
                        ' Reports, this stub applies no layout, grouping, sorting or record
                        ' selection, so each data table is shown whole.
                        If row.RowState <> DataRowState.Deleted Then rows.Add(row.ItemArray.Select(Function(v) Cell(v)).ToArray())
                    Next
                    res.Add(New KeyValuePair(Of String, List(Of String()))(t.TableName, rows))
                Next
            End If
            Return res
        End Function

        Private Function Cell(ByVal v As Object) As String
            If v Is Nothing OrElse IsDBNull(v) Then Return ""
            Return CStr(v).Replace(vbCr, " ").Replace(vbLf, " ")
        End Function

        Public Function TextLines(ByVal r As ReportDocument) As List(Of String)
            Dim lines As New List(Of String)
            For Each b In Blocks(r)
                If b.Key <> "" Then lines.Add(b.Key)
                Dim w(b.Value.Select(Function(x) x.Length).DefaultIfEmpty(0).Max()) As Integer
                For Each row In b.Value
                    For i As Integer = 0 To row.Length - 1
                        w(i) = Math.Max(w(i), row(i).Length)
                    Next
                Next
                For Each row In b.Value
                    lines.Add(String.Join("  ", row.Select(Function(c, i) c.PadRight(w(i)))).TrimEnd())
                Next
                lines.Add("")
            Next
            Return lines
        End Function

        Public Function Wrap(ByVal lines As List(Of String), ByVal width As Integer) As List(Of String)
            Dim res As New List(Of String)
            For Each l In lines
                Do While l.Length > width
                    res.Add(l.Substring(0, width))
                    l = "  " & l.Substring(width)
                Loop
                res.Add(l)
            Next
            Return res
        End Function

        ''' <summary>
        ''' The Excel export here is tab-separated text with the same blocks, not the Excel workbook
        ''' that Crystal Reports writes.
        ''' </summary>
        Public Function Tsv(ByVal r As ReportDocument) As String
            Dim sb As New StringBuilder()
            For Each b In Blocks(r)
                If b.Key <> "" Then sb.AppendLine(b.Key)
                For Each row In b.Value
                    sb.AppendLine(String.Join(vbTab, row))
                Next
                sb.AppendLine()
            Next
            Return sb.ToString()
        End Function

        Public Function Html(ByVal r As ReportDocument) As String
            Dim e As Func(Of String, String) = AddressOf Net.WebUtility.HtmlEncode
            Dim sb As New StringBuilder("<html><head><meta charset=""utf-8""><title>" & e(r.Title) & "</title></head><body>" & vbLf)
            For Each b In Blocks(r)
                If b.Key <> "" Then sb.Append("<h2>" & e(b.Key) & "</h2>" & vbLf)
                If b.Value.Count = 0 Then Continue For
                sb.Append("<table border=""1"" cellspacing=""0"">" & vbLf)
                For Each row In b.Value
                    sb.Append("<tr>" & String.Concat(row.Select(Function(c) "<td>" & e(c) & "</td>")) & "</tr>" & vbLf)
                Next
                sb.Append("</table>" & vbLf)
            Next
            Return sb.Append("</body></html>" & vbLf).ToString()
        End Function

        ''' <summary>
        ''' The Word and Rich Text exports both get this monospace RTF of the text lines, with none
        ''' of the report's formatting that Crystal Reports keeps.
        ''' </summary>
        Public Function Rtf(ByVal r As ReportDocument) As String
            Dim sb As New StringBuilder("{\rtf1\ansi\deff0{\fonttbl{\f0\fmodern Courier New;}}\f0\fs16" & vbLf)
            For Each l In TextLines(r)
                For Each ch As Char In l
                    If ch = "\"c OrElse ch = "{"c OrElse ch = "}"c Then
                        sb.Append("\" & ch)
                    ElseIf AscW(ch) > 126 Then
                        sb.Append("\u" & CShort(AscW(ch) - If(AscW(ch) > 32767, 65536, 0)) & "?")
                    Else
                        sb.Append(ch)
                    End If
                Next
                sb.Append("\par" & vbLf)
            Next
            Return sb.Append("}" & vbLf).ToString()
        End Function

        ''' <summary>
        ''' A4 pages of Courier text, 72 lines each.
        ''' </summary>
        Public Sub WritePdf(ByVal fileName As String, ByVal lines As List(Of String))
            Const PerPage As Integer = 72
            Dim pages As Integer = Math.Max(1, (lines.Count + PerPage - 1) \ PerPage)
            Dim objs As New List(Of String)
            objs.Add("<< /Type /Catalog /Pages 2 0 R >>")
            objs.Add("<< /Type /Pages /Kids [" & String.Join(" ", Enumerable.Range(0, pages).Select(Function(p) (4 + 2 * p) & " 0 R")) & "] /Count " & pages & " >>")
            objs.Add("<< /Type /Font /Subtype /Type1 /BaseFont /Courier /Encoding /WinAnsiEncoding >>")
            For p As Integer = 0 To pages - 1
                Dim s As New StringBuilder("BT /F1 8 Tf 10.5 TL 30 812 Td")
                For Each l In lines.Skip(p * PerPage).Take(PerPage)
                    s.Append(" (" & l.Replace("\", "\\").Replace("(", "\(").Replace(")", "\)") & ") '")
                Next
                s.Append(" ET")
                objs.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] /Resources << /Font << /F1 3 0 R >> >> /Contents " & (5 + 2 * p) & " 0 R >>")
                objs.Add("<< /Length " & s.Length & " >>" & vbLf & "stream" & vbLf & s.ToString() & vbLf & "endstream")
            Next
            Dim enc As Encoding = Encoding.GetEncoding(28591)
            Using f As New FileStream(fileName, FileMode.Create)
                Dim w = Sub(t As String)
                            Dim b As Byte() = enc.GetBytes(t)
                            f.Write(b, 0, b.Length)
                        End Sub
                Dim offsets As New List(Of Long)
                w("%PDF-1.4" & vbLf)
                For i As Integer = 0 To objs.Count - 1
                    offsets.Add(f.Position)
                    w((i + 1) & " 0 obj" & vbLf & objs(i) & vbLf & "endobj" & vbLf)
                Next
                Dim xref As Long = f.Position
                w("xref" & vbLf & "0 " & (objs.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
                For Each o In offsets
                    w(o.ToString("0000000000") & " 00000 n " & vbLf)
                Next
                w("trailer" & vbLf & "<< /Size " & (objs.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
            End Using
        End Sub
    End Module
End Namespace
