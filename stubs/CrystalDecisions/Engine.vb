' Stand-in for CrystalDecisions.CrystalReports.Engine (Crystal Reports). There is no report
' layout: a report keeps its data set, its parameters and the texts set on its named objects, and
' exports and prints a plain rendering of them (see Render.vb).
Imports System.ComponentModel
Imports System.IO
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.CrystalReports.Engine
    Public Class ReportDocument
        Inherits Component

        Public ReadOnly Property ExportOptions As New ExportOptions()
        Public ReadOnly Property PrintOptions As New PrintOptions()
        Public ReadOnly Property ReportDefinition As New ReportDefinition()
        Public ReadOnly Property DataDefinition As New DataDefinition()
        Friend DataSource As DataSet

        Public Sub SetDataSource(ByVal dataSet As DataSet)
            DataSource = dataSet
        End Sub

        ''' <summary>
        ''' Unloads the report: its data set is let go.
        ''' </summary>
        Public Sub Close()
            DataSource = Nothing
        End Sub

        Public Sub SetParameterValue(ByVal name As String, ByVal val As Object)
            For Each p As ParameterField In DataDefinition.ParameterFields
                If String.Equals(p.Name, name, StringComparison.OrdinalIgnoreCase) Then
                    p.Value = val
                    Return
                End If
            Next
            DataDefinition.ParameterFields.Add(New ParameterField(name, val))
        End Sub

        ''' <summary>
        ''' The report's header text (object "tH") or else its class name.
        ''' </summary>
        Friend ReadOnly Property Title As String
            Get
                Dim t As TextObject = TryCast(ReportDefinition.ReportObjects.Find("tH"), TextObject)
                If t IsNot Nothing AndAlso t.Text <> "" Then Return t.Text
                Return Me.GetType().Name
            End Get
        End Property

        ''' <summary>
        ''' Writes the rendering in the chosen format to the disk file: PDF, RTF for Word and Rich
        ''' Text, tab-separated text for Excel, HTML for both HTML formats.
        ''' </summary>
        Public Sub Export()
            Dim fileName As String = DirectCast(ExportOptions.DestinationOptions, DiskFileDestinationOptions).DiskFileName
            Select Case ExportOptions.ExportFormatType
                Case ExportFormatType.PortableDocFormat
                    Render.WritePdf(fileName, Render.Wrap(Render.TextLines(Me), 110))
                Case ExportFormatType.WordForWindows, ExportFormatType.RichText
                    File.WriteAllText(fileName, Render.Rtf(Me), System.Text.Encoding.ASCII)
                Case ExportFormatType.Excel
                    File.WriteAllText(fileName, Render.Tsv(Me))
                Case Else
                    File.WriteAllText(fileName, Render.Html(Me))
            End Select
        End Sub

        ''' <summary>
        ''' Prints the rendering through System.Drawing.Printing on PrintOptions.PrinterName (or the
        ''' default printer) and stores the printer used there. All pages are printed.
        ''' </summary>
        Public Sub PrintToPrinter(ByVal nCopies As Integer, ByVal collated As Boolean, ByVal startPageN As Integer, ByVal endPageN As Integer)
            Dim lines As List(Of String) = Render.Wrap(Render.TextLines(Me), 100)
            Dim n As Integer = 0
            Using doc As New Printing.PrintDocument(), fnt As New Font(FontFamily.GenericMonospace, 7)
                If PrintOptions.PrinterName <> "" Then doc.PrinterSettings.PrinterName = PrintOptions.PrinterName
                doc.PrinterSettings.Copies = CShort(nCopies)
                doc.PrinterSettings.Collate = collated
                If PrintOptions.PaperSize = PaperSize.PaperA4 Then doc.DefaultPageSettings.PaperSize = New Printing.PaperSize("A4", 827, 1169)
                AddHandler doc.PrintPage,
                    Sub(sender As Object, e As Printing.PrintPageEventArgs)
                        Dim y As Single = e.MarginBounds.Top
                        Dim lh As Single = fnt.GetHeight(e.Graphics)
                        Do While n < lines.Count AndAlso y + lh <= e.MarginBounds.Bottom
                            e.Graphics.DrawString(lines(n), fnt, Brushes.Black, e.MarginBounds.Left, y)
                            y += lh
                            n += 1
                        Loop
                        e.HasMorePages = n < lines.Count
                    End Sub
                doc.Print()
                PrintOptions.PrinterName = doc.PrinterSettings.PrinterName
            End Using
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName As String
        Public Overridable Property NewGenerator As Boolean
        Public Overridable Property FullResourceName As String
    End Class

    Public Class PrintOptions
        Public Property PaperSize As PaperSize
        Public Property PrinterName As String = ""
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property ReportObjects As New ReportObjects()
        Public ReadOnly Property Sections As New List(Of Section) From {New Section(), New Section(), New Section(), New Section(), New Section()}
    End Class

    Public Class DataDefinition
        Public ReadOnly Property ParameterFields As New List(Of IParameterField)
    End Class

    Friend Class ParameterField
        Implements IParameterField

        Public ReadOnly Property Name As String Implements IParameterField.Name
        Public Property Value As Object Implements IParameterField.Value

        Public Sub New(ByVal n As String, ByVal v As Object)
            Name = n
            Value = v
        End Sub
    End Class

    Public Class Section
    End Class

    Public MustInherit Class ReportObject
        Public Property Name As String
    End Class

    Public Class TextObject
        Inherits ReportObject
        Public Property Text As String = ""
    End Class

    ''' <summary>
    ''' A subreport has no layout file here: it is an empty report whose objects keep their texts.
    ''' </summary>
    Public Class SubreportObject
        Inherits ReportObject
        Private pReport As New ReportDocument()

        Public Function OpenSubreport(ByVal subreportName As String) As ReportDocument
            Return pReport
        End Function
    End Class

    ''' <summary>
    ''' The named objects of a report. A name that is not there yet becomes a TextObject; a report
    ''' class adds its subreports with Add.
    ''' </summary>
    Public Class ReportObjects
        Private pItems As New Dictionary(Of String, ReportObject)(StringComparer.OrdinalIgnoreCase)

        Default Public ReadOnly Property Item(ByVal name As Object) As ReportObject
            Get
                Dim o As ReportObject = Find(CStr(name))
                If o Is Nothing Then
                    o = New TextObject With {.Name = CStr(name)}
                    pItems.Add(o.Name, o)
                End If
                Return o
            End Get
        End Property

        Public Sub Add(ByVal obj As ReportObject)
            pItems(obj.Name) = obj
        End Sub

        Friend Function Find(ByVal name As String) As ReportObject
            Dim o As ReportObject = Nothing
            pItems.TryGetValue(name, o)
            Return o
        End Function
    End Class
End Namespace
