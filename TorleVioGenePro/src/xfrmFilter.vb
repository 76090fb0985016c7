''' <summary>
''' The user's animal filter dialog of the main window (xfrmMain.frmFilter).
''' </summary>
Public Class xfrmFilter
    Inherits DevExpress.XtraEditors.XtraForm
End Class
