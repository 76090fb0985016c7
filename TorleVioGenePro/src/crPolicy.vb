Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' The report frmShowCrystal shows for its ReportTypes of the same name; its layout is the
''' report engine's.
''' </summary>
Public Class crPolicy
    Inherits ReportClass
End Class
