Partial Class xfrmPolicyRunSetup
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents xbbiLoadDefault As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents panExactMatings As System.Windows.Forms.Panel
    Friend WithEvents colAvgProp As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents xbtnReload As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xchkVAR As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents xbbiPrintUnpaired As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lblAvgProp As System.Windows.Forms.Label
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents colInsemCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents xnumMaxCost As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents xchkMaxCost As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents lblTotalCost As System.Windows.Forms.Label
    Friend WithEvents colCow1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPregnant As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents OleDbSelectCommand8 As System.Data.OleDb.OleDbCommand

End Class
