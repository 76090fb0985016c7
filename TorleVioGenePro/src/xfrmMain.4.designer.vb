Partial Class xfrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents xbtnExit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents xbbiCalcMatings As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents xbtnBreedPolicyRuns As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xtabMain As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents xtabTraitsByYear As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents xnumStartYear As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents xnumEndYear As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents xtabInbreeding As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents xchkActive As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents xbbiEditAnimals As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Splitter2 As System.Windows.Forms.Splitter
    Friend WithEvents xchkPolicyRunFilter As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents dsPolicyRuns As GenePro.dsBreedPolicies
    Friend WithEvents xluPolicyRun As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents xchkMales As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents xchkFemales As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chrtTraits As TorleVio.GenePro.ucChart
    Friend WithEvents dsChartTraits As TorleVio.GenePro.dsChartData
    Friend WithEvents xtabAnimals As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents xchkShowPolicyQuidelines As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents xGCTraitByYear As DevExpress.XtraGrid.GridControl
    Friend WithEvents xGVTraitsByYear As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents xbbiRecalcRelations As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents panInbreed2 As System.Windows.Forms.Panel
    Friend WithEvents xnumEndYearIB As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents xnumStartYearIB As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents xchkActiveIB As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents panInbreed1 As System.Windows.Forms.Panel
    Friend WithEvents panIBParams As System.Windows.Forms.Panel
End Class
