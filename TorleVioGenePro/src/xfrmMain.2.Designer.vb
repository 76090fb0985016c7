Partial Class xfrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents xbbiFExit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents xbtnEditBreedingPolicies As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dsPolicyList As dsBreedPolicies
    Friend WithEvents xluPolicies As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents xchkGShowGeneral As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents xchkAhowBLUPAcc As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents xbbiCalcInbreeding As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents xbbiCalcRelationsships As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents dsQA As dsQuickAnimals
    Friend WithEvents dsAnimals As dsAnimalDetails
End Class
