Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' The mating summary report of frmShowCrystal; its blocks are listed in the crSUBBlocks
''' subreport.
''' </summary>
Public Class crResultSummary
    Inherits ReportClass

    Public Sub New()
        ReportDefinition.ReportObjects.Add(New SubreportObject With {.Name = "crSUBBlocks"})
    End Sub
End Class
