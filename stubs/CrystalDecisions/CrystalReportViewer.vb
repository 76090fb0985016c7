' Stand-in for CrystalDecisions.Windows.Forms.CrystalReportViewer (Crystal Reports): shows the plain
' text rendering of its report in a read-only text box and prints it.
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms
    Public Class CrystalReportViewer
        Inherits UserControl

        Private pText As New TextBox With {.Multiline = True, .ReadOnly = True, .WordWrap = False, .ScrollBars = ScrollBars.Both,
                                           .Dock = DockStyle.Fill, .Font = New Font(FontFamily.GenericMonospace, 9)}
        Private pSource As Object

        Public Property ActiveViewIndex As Integer
        Public Property DisplayGroupTree As Boolean
        Public Property ShowRefreshButton As Boolean
        Public Property SelectionFormula As String = ""
        Public Property ViewTimeSelectionFormula As String = ""

        Public Sub New()
            Controls.Add(pText)
        End Sub

        Public Property ReportSource As Object
            Get
                Return pSource
            End Get
            Set(ByVal value As Object)
                pSource = value
                Refresh()
            End Set
        End Property

        Public Overrides Sub Refresh()
            Dim r As ReportDocument = TryCast(pSource, ReportDocument)
            pText.Text = If(r Is Nothing, "", String.Join(vbCrLf, Render.TextLines(r)))
            MyBase.Refresh()
        End Sub

        Public Sub Zoom(ByVal ZoomLevel As Integer)
            pText.Font = New Font(FontFamily.GenericMonospace, 9.0F * ZoomLevel / 100)
            ' Mono gives a text box its own height back when its font changes; dock it again.
            PerformLayout()
        End Sub

        ''' <summary>
        ''' Asks for the printer and copies, then prints the report there.
        ''' </summary>
        Public Sub PrintReport()
            Dim r As ReportDocument = TryCast(pSource, ReportDocument)
            If r Is Nothing Then Return
            Using dlg As New PrintDialog()
                dlg.PrinterSettings = New PrinterSettings()
                If r.PrintOptions.PrinterName <> "" Then dlg.PrinterSettings.PrinterName = r.PrintOptions.PrinterName
                If dlg.ShowDialog(Me) = DialogResult.OK Then
                    r.PrintOptions.PrinterName = dlg.PrinterSettings.PrinterName
                    r.PrintToPrinter(dlg.PrinterSettings.Copies, dlg.PrinterSettings.Collate, 0, 0)
                End If
            End Using
        End Sub
    End Class
End Namespace
