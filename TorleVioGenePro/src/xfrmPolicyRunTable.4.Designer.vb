Partial Class xfrmPolicyRunTable
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(xfrmPolicyRunTable))
        Me.dsCalc = New TorleVio.GenePro.dsCalc()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.xbtnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.xbtnExit = New DevExpress.XtraEditors.SimpleButton()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.xabgvCalc = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colCow1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.xrluAni = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.dsQA = New TorleVio.GenePro.dsQuickAnimals()
        Me.colMated = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.xrchk = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.xgb1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colb1r1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb1lp1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb1s1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb1i1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb1p1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb1o1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb1err1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb1ao1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.xgb2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colb2r1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb2lp1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb2s1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb2i1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb2p1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb2o1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb2err1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb2ao1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.xgb3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colb3r1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb3lp1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb3s1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb3i1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb3p1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb3o1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb3err1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb3ao1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.xgb4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colb4r1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb4lp1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb4s1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb4i1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb4p1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb4o1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb4err1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb4ao1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.xgb5 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colb5r1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb5lp1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb5s1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb5i1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb5p1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb5o1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb5err1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb5ao1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.xgb6 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colb6r1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb6lp1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb6s1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb6i1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb6p1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb6o1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb6err1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb6ao1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.xgb7 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colb7r1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb7lp1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb7s1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb7i1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb7p1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb7o1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb7err1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb7ao1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.xgb8 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colb8r1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb8lp1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb8s1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb8i1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb8p1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb8o1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb8err1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb8ao1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.xgb9 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colb9r1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb9lp1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb9s1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb9i1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb9p1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb9o1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb9err1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb9ao1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.xgb10 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colb10r1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb10lp1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb10s1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb10i1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb10p1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb10o1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb10err1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb10ao1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.xgb11 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colb11r1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb11lp1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb11s1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb11i1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb11p1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb11o1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb11err1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb11ao1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.xgb12 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colb12r1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb12lp1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb12s1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb12i1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb12p1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb12o1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb12err1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb12ao1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.xgb13 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colb13r1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb13lp1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb13s1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb13i1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb13p1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb13o1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb13err1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb13ao1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.xgb14 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colb14r1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb14lp1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb14s1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb14i1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb14p1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb14o1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb14err1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb14ao1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn14 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.xgb15 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colb15r1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb15lp1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb15s1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb15i1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb15p1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb15o1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb15err1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb15ao1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn15 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.xgb16 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colb16r1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb16lp1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb16s1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb16i1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb16p1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb16o1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb16err1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb16ao1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn16 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.xgb17 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colb17r1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb17lp1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb17s1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb17i1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb17p1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb17o1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb17err1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb17ao1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn17 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.xgb18 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colb18r1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb18lp1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb18s1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb18i1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb18p1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb18o1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb18err1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb18ao1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn18 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.xgb19 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colb19r1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb19lp1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb19s1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb19i1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb19p1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb19o1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb19err1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb19ao1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn19 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.xgb20 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colb20r1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb20lp1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb20s1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb20i1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb20p1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb20o1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb20err1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb20ao1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn20 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.xgb21 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colb21r1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb21lp1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb21s1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb21i1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb21p1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb21o1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb21err1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb21ao1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn21 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.xgb22 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colb22r1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb22lp1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb22s1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb22i1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb22p1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb22o1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb22err1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb22ao1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn22 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.xgb23 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colb23r1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb23lp1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb23s1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb23i1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb23p1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb23o1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb23err1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb23ao1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn23 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.xgb24 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colb24r1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb24lp1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb24s1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb24i1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb24p1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb24o1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb24err1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb24ao1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn24 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.xgb25 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colb25r1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb25lp1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb25s1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb25i1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb25p1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb25o1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb25err1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb25ao1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn25 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.xgb26 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colb26r1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb26lp1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb26s1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb26i1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb26p1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb26o1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb26err1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb26ao1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn26 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.xgb27 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colb27r1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb27lp1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb27s1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb27i1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb27p1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb27o1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb27err1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb27ao1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn27 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.xgb28 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colb28r1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb28lp1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb28s1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb28i1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb28p1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb28o1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb28err1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb28ao1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn28 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.xgb29 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colb29r1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb29lp1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb29s1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb29i1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb29p1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb29o1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb29err1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb29ao1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn29 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.xgb30 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colb30r1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb30lp1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb30s1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb30i1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb30p1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb30o1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb30err1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colb30ao1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn30 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblColMinProp = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        CType(Me.dsCalc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xabgvCalc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xrluAni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsQA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xrchk, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'dsCalc
        '
        Me.dsCalc.DataSetName = "dsCalc"
        Me.dsCalc.Locale = New System.Globalization.CultureInfo("en-US")
        Me.dsCalc.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Maroon
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.xbtnPrint)
        Me.Panel1.Controls.Add(Me.xbtnExit)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 692)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1016, 32)
        Me.Panel1.TabIndex = 1
        '
        'xbtnPrint
        '
        Me.xbtnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xbtnPrint.ImageOptions.Image = CType(resources.GetObject("xbtnPrint.ImageOptions.Image"), System.Drawing.Image)
        Me.xbtnPrint.Location = New System.Drawing.Point(789, 0)
        Me.xbtnPrint.Name = "xbtnPrint"
        Me.xbtnPrint.Size = New System.Drawing.Size(107, 30)
        Me.xbtnPrint.TabIndex = 15
        Me.xbtnPrint.Tag = "147"
        Me.xbtnPrint.Text = "Print"
        '
        'xbtnExit
        '
        Me.xbtnExit.Dock = System.Windows.Forms.DockStyle.Right
        Me.xbtnExit.ImageOptions.Image = CType(resources.GetObject("xbtnExit.ImageOptions.Image"), System.Drawing.Image)
        Me.xbtnExit.Location = New System.Drawing.Point(907, 0)
        Me.xbtnExit.Name = "xbtnExit"
        Me.xbtnExit.Size = New System.Drawing.Size(107, 30)
        Me.xbtnExit.TabIndex = 14
        Me.xbtnExit.Tag = "44"
        Me.xbtnExit.Text = "Exit"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.DarkOrange
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Location = New System.Drawing.Point(212, 30)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(40, 21)
        Me.Label15.TabIndex = 35
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Red
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(212, 9)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(40, 21)
        Me.Label14.TabIndex = 34
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(671, 30)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(180, 21)
        Me.Label37.TabIndex = 51
        Me.Label37.Tag = "244"
        Me.Label37.Text = "Progeny Av. Above Policy Max"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(671, 9)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(180, 21)
        Me.Label38.TabIndex = 50
        Me.Label38.Tag = "243"
        Me.Label38.Text = "Progeny Av. Below Policy Min"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Maroon
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Location = New System.Drawing.Point(624, 30)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(40, 21)
        Me.Label39.TabIndex = 49
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Gold
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Location = New System.Drawing.Point(624, 9)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(40, 21)
        Me.Label40.TabIndex = 48
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(58, 30)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(167, 21)
        Me.Label27.TabIndex = 47
        Me.Label27.Tag = "237"
        Me.Label27.Text = "SELECTED FIRST CHOICE"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Blue
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Location = New System.Drawing.Point(12, 30)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(40, 21)
        Me.Label26.TabIndex = 46
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(58, 9)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(167, 21)
        Me.Label25.TabIndex = 45
        Me.Label25.Tag = "236"
        Me.Label25.Text = "Original First Choice"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.DarkGreen
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Location = New System.Drawing.Point(12, 9)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(40, 21)
        Me.Label19.TabIndex = 44
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(58, 93)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(780, 21)
        Me.Label24.TabIndex = 43
        Me.Label24.Tag = "238"
        Me.Label24.Text = "Maximum Number of Cows Exceeded /  Other Selection to bring Progeny Average close" & _
    "r to Breeding Objective"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(464, 30)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(167, 21)
        Me.Label23.TabIndex = 42
        Me.Label23.Tag = "242"
        Me.Label23.Text = "Bull not to be used on Cow"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(464, 9)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(167, 21)
        Me.Label22.TabIndex = 41
        Me.Label22.Tag = "241"
        Me.Label22.Text = "Bull not to be used on Heifer"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(258, 30)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(154, 21)
        Me.Label21.TabIndex = 40
        Me.Label21.Tag = "240"
        Me.Label21.Text = "Mating Blocked"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(258, 9)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(154, 21)
        Me.Label20.TabIndex = 39
        Me.Label20.Tag = "239"
        Me.Label20.Text = "Above Relation Max"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.DimGray
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Location = New System.Drawing.Point(12, 93)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 21)
        Me.Label18.TabIndex = 38
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Purple
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Location = New System.Drawing.Point(418, 30)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(40, 21)
        Me.Label17.TabIndex = 37
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.DeepPink
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Location = New System.Drawing.Point(418, 9)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(40, 21)
        Me.Label16.TabIndex = 36
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.dsCalc.Calc
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.xabgvCalc
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.xrluAni, Me.xrchk})
        Me.GridControl1.Size = New System.Drawing.Size(1016, 569)
        Me.GridControl1.TabIndex = 52
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.xabgvCalc})
        '
        'xabgvCalc
        '
        Me.xabgvCalc.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand1, Me.xgb1, Me.xgb2, Me.xgb3, Me.xgb4, Me.xgb5, Me.xgb6, Me.xgb7, Me.xgb8, Me.xgb9, Me.xgb10, Me.xgb11, Me.xgb12, Me.xgb13, Me.xgb14, Me.xgb15, Me.xgb16, Me.xgb17, Me.xgb18, Me.xgb19, Me.xgb20, Me.xgb21, Me.xgb22, Me.xgb23, Me.xgb24, Me.xgb25, Me.xgb26, Me.xgb27, Me.xgb28, Me.xgb29, Me.xgb30})
        Me.xabgvCalc.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colMated, Me.BandedGridColumn30, Me.BandedGridColumn29, Me.BandedGridColumn28, Me.BandedGridColumn27, Me.BandedGridColumn26, Me.BandedGridColumn25, Me.BandedGridColumn24, Me.BandedGridColumn23, Me.BandedGridColumn22, Me.BandedGridColumn21, Me.BandedGridColumn20, Me.BandedGridColumn19, Me.BandedGridColumn18, Me.BandedGridColumn17, Me.BandedGridColumn16, Me.BandedGridColumn15, Me.BandedGridColumn14, Me.BandedGridColumn13, Me.BandedGridColumn12, Me.BandedGridColumn11, Me.BandedGridColumn10, Me.BandedGridColumn9, Me.BandedGridColumn8, Me.BandedGridColumn7, Me.BandedGridColumn6, Me.BandedGridColumn5, Me.BandedGridColumn4, Me.BandedGridColumn3, Me.BandedGridColumn2, Me.BandedGridColumn1, Me.colCow1, Me.colb1r1, Me.colb2r1, Me.colb3r1, Me.colb4r1, Me.colb5r1, Me.colb6r1, Me.colb7r1, Me.colb8r1, Me.colb9r1, Me.colb10r1, Me.colb11r1, Me.colb12r1, Me.colb13r1, Me.colb14r1, Me.colb15r1, Me.colb16r1, Me.colb17r1, Me.colb18r1, Me.colb19r1, Me.colb21r1, Me.colb20r1, Me.colb22r1, Me.colb23r1, Me.colb24r1, Me.colb25r1, Me.colb26r1, Me.colb27r1, Me.colb28r1, Me.colb29r1, Me.colb30r1, Me.colb1i1, Me.colb2i1, Me.colb3i1, Me.colb4i1, Me.colb5i1, Me.colb6i1, Me.colb7i1, Me.colb8i1, Me.colb9i1, Me.colb10i1, Me.colb11i1, Me.colb12i1, Me.colb13i1, Me.colb14i1, Me.colb15i1, Me.colb16i1, Me.colb17i1, Me.colb18i1, Me.colb19i1, Me.colb20i1, Me.colb21i1, Me.colb22i1, Me.colb23i1, Me.colb24i1, Me.colb25i1, Me.colb26i1, Me.colb27i1, Me.colb28i1, Me.colb29i1, Me.colb30i1, Me.colb1p1, Me.colb2p1, Me.colb3p1, Me.colb4p1, Me.colb5p1, Me.colb6p1, Me.colb7p1, Me.colb8p1, Me.colb9p1, Me.colb10p1, Me.colb11p1, Me.colb12p1, Me.colb13p1, Me.colb14p1, Me.colb15p1, Me.colb16p1, Me.colb17p1, Me.colb18p1, Me.colb19p1, Me.colb20p1, Me.colb21p1, Me.colb22p1, Me.colb23p1, Me.colb24p1, Me.colb25p1, Me.colb26p1, Me.colb27p1, Me.colb28p1, Me.colb29p1, Me.colb30p1, Me.colb1o1, Me.colb2o1, Me.colb3o1, Me.colb4o1, Me.colb5o1, Me.colb6o1, Me.colb7o1, Me.colb8o1, Me.colb9o1, Me.colb10o1, Me.colb11o1, Me.colb12o1, Me.colb13o1, Me.colb14o1, Me.colb15o1, Me.colb16o1, Me.colb17o1, Me.colb18o1, Me.colb19o1, Me.colb20o1, Me.colb21o1, Me.colb22o1, Me.colb23o1, Me.colb24o1, Me.colb25o1, Me.colb26o1, Me.colb27o1, Me.colb28o1, Me.colb29o1, Me.colb30o1, Me.colb1s1, Me.colb2s1, Me.colb3s1, Me.colb4s1, Me.colb5s1, Me.colb6s1, Me.colb7s1, Me.colb8s1, Me.colb9s1, Me.colb10s1, Me.colb11s1, Me.colb12s1, Me.colb13s1, Me.colb14s1, Me.colb15s1, Me.colb16s1, Me.colb17s1, Me.colb18s1, Me.colb19s1, Me.colb20s1, Me.colb21s1, Me.colb22s1, Me.colb23s1, Me.colb24s1, Me.colb25s1, Me.colb26s1, Me.colb27s1, Me.colb28s1, Me.colb29s1, Me.colb30s1, Me.colb1err1, Me.colb2err1, Me.colb3err1, Me.colb4err1, Me.colb5err1, Me.colb6err1, Me.colb7err1, Me.colb8err1, Me.colb9err1, Me.colb10err1, Me.colb11err1, Me.colb12err1, Me.colb13err1, Me.colb14err1, Me.colb15err1, Me.colb16err1, Me.colb17err1, Me.colb18err1, Me.colb19err1, Me.colb20err1, Me.colb21err1, Me.colb22err1, Me.colb23err1, Me.colb24err1, Me.colb25err1, Me.colb26err1, Me.colb27err1, Me.colb28err1, Me.colb29err1, Me.colb30err1, Me.colb1ao1, Me.colb2ao1, Me.colb3ao1, Me.colb4ao1, Me.colb5ao1, Me.colb6ao1, Me.colb7ao1, Me.colb8ao1, Me.colb9ao1, Me.colb10ao1, Me.colb11ao1, Me.colb12ao1, Me.colb13ao1, Me.colb14ao1, Me.colb15ao1, Me.colb16ao1, Me.colb17ao1, Me.colb18ao1, Me.colb19ao1, Me.colb20ao1, Me.colb21ao1, Me.colb22ao1, Me.colb23ao1, Me.colb24ao1, Me.colb25ao1, Me.colb26ao1, Me.colb27ao1, Me.colb28ao1, Me.colb29ao1, Me.colb30ao1, Me.colb1lp1, Me.colb2lp1, Me.colb3lp1, Me.colb4lp1, Me.colb5lp1, Me.colb6lp1, Me.colb7lp1, Me.colb8lp1, Me.colb9lp1, Me.colb10lp1, Me.colb11lp1, Me.colb12lp1, Me.colb13lp1, Me.colb14lp1, Me.colb15lp1, Me.colb16lp1, Me.colb17lp1, Me.colb18lp1, Me.colb19lp1, Me.colb20lp1, Me.colb21lp1, Me.colb22lp1, Me.colb23lp1, Me.colb24lp1, Me.colb25lp1, Me.colb26lp1, Me.colb27lp1, Me.colb28lp1, Me.colb29lp1, Me.colb30lp1})
        Me.xabgvCalc.GridControl = Me.GridControl1
        Me.xabgvCalc.Name = "xabgvCalc"
        Me.xabgvCalc.OptionsView.ShowFooter = True
        Me.xabgvCalc.OptionsView.ShowGroupPanel = False
        '
        'GridBand1
        '
        Me.GridBand1.Columns.Add(Me.colCow1)
        Me.GridBand1.Columns.Add(Me.colMated)
        Me.GridBand1.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridBand1.Name = "GridBand1"
        Me.GridBand1.VisibleIndex = 0
        Me.GridBand1.Width = 130
        '
        'colCow1
        '
        Me.colCow1.AppearanceCell.BackColor = System.Drawing.Color.LemonChiffon
        Me.colCow1.AppearanceCell.Options.UseBackColor = True
        Me.colCow1.Caption = "Cow"
        Me.colCow1.ColumnEdit = Me.xrluAni
        Me.colCow1.FieldName = "Cow"
        Me.colCow1.Name = "colCow1"
        Me.colCow1.OptionsColumn.AllowEdit = False
        Me.colCow1.OptionsColumn.ReadOnly = True
        Me.colCow1.OptionsFilter.AllowAutoFilter = False
        Me.colCow1.OptionsFilter.AllowFilter = False
        Me.colCow1.Tag = "58"
        Me.colCow1.Visible = True
        '
        'xrluAni
        '
        Me.xrluAni.AutoHeight = False
        Me.xrluAni.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.xrluAni.DataSource = Me.dsQA.QuickAnimals
        Me.xrluAni.DisplayMember = "IDnr"
        Me.xrluAni.Name = "xrluAni"
        Me.xrluAni.ValueMember = "ID"
        '
        'dsQA
        '
        Me.dsQA.DataSetName = "dsQuickAnimals"
        Me.dsQA.Locale = New System.Globalization.CultureInfo("en-US")
        Me.dsQA.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'colMated
        '
        Me.colMated.AppearanceHeader.Options.UseTextOptions = True
        Me.colMated.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMated.Caption = "Mated"
        Me.colMated.ColumnEdit = Me.xrchk
        Me.colMated.FieldName = "Mated"
        Me.colMated.Name = "colMated"
        Me.colMated.OptionsColumn.AllowEdit = False
        Me.colMated.OptionsColumn.ReadOnly = True
        Me.colMated.OptionsFilter.AllowAutoFilter = False
        Me.colMated.OptionsFilter.AllowFilter = False
        Me.colMated.Tag = "372"
        Me.colMated.Visible = True
        Me.colMated.Width = 55
        '
        'xrchk
        '
        Me.xrchk.AutoHeight = False
        Me.xrchk.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.xrchk.Name = "xrchk"
        '
        'xgb1
        '
        Me.xgb1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.xgb1.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        Me.xgb1.AppearanceHeader.Options.UseFont = True
        Me.xgb1.AppearanceHeader.Options.UseForeColor = True
        Me.xgb1.Caption = "gridBand1"
        Me.xgb1.Columns.Add(Me.colb1r1)
        Me.xgb1.Columns.Add(Me.colb1lp1)
        Me.xgb1.Columns.Add(Me.colb1s1)
        Me.xgb1.Columns.Add(Me.colb1i1)
        Me.xgb1.Columns.Add(Me.colb1p1)
        Me.xgb1.Columns.Add(Me.colb1o1)
        Me.xgb1.Columns.Add(Me.colb1err1)
        Me.xgb1.Columns.Add(Me.colb1ao1)
        Me.xgb1.Columns.Add(Me.BandedGridColumn1)
        Me.xgb1.Name = "xgb1"
        Me.xgb1.VisibleIndex = 1
        Me.xgb1.Width = 460
        '
        'colb1r1
        '
        Me.colb1r1.Caption = "Relation"
        Me.colb1r1.FieldName = "b1r"
        Me.colb1r1.Name = "colb1r1"
        Me.colb1r1.OptionsColumn.AllowEdit = False
        Me.colb1r1.OptionsColumn.ReadOnly = True
        Me.colb1r1.OptionsFilter.AllowAutoFilter = False
        Me.colb1r1.OptionsFilter.AllowFilter = False
        Me.colb1r1.Tag = "246"
        Me.colb1r1.Visible = True
        '
        'colb1lp1
        '
        Me.colb1lp1.Caption = "LP Total"
        Me.colb1lp1.DisplayFormat.FormatString = "n00"
        Me.colb1lp1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colb1lp1.FieldName = "b1lp"
        Me.colb1lp1.Name = "colb1lp1"
        Me.colb1lp1.OptionsColumn.AllowEdit = False
        Me.colb1lp1.OptionsColumn.ReadOnly = True
        Me.colb1lp1.OptionsFilter.AllowAutoFilter = False
        Me.colb1lp1.OptionsFilter.AllowFilter = False
        Me.colb1lp1.Tag = "347"
        Me.colb1lp1.Visible = True
        '
        'colb1s1
        '
        Me.colb1s1.Caption = "Propability"
        Me.colb1s1.FieldName = "b1s"
        Me.colb1s1.Name = "colb1s1"
        Me.colb1s1.OptionsColumn.AllowEdit = False
        Me.colb1s1.OptionsColumn.ReadOnly = True
        Me.colb1s1.OptionsFilter.AllowAutoFilter = False
        Me.colb1s1.OptionsFilter.AllowFilter = False
        Me.colb1s1.Tag = "247"
        Me.colb1s1.Visible = True
        '
        'colb1i1
        '
        Me.colb1i1.Caption = "Total P"
        Me.colb1i1.FieldName = "b1i"
        Me.colb1i1.Name = "colb1i1"
        Me.colb1i1.OptionsColumn.AllowEdit = False
        Me.colb1i1.OptionsColumn.ReadOnly = True
        Me.colb1i1.OptionsFilter.AllowAutoFilter = False
        Me.colb1i1.OptionsFilter.AllowFilter = False
        Me.colb1i1.Tag = "248"
        '
        'colb1p1
        '
        Me.colb1p1.Caption = "LP Sum"
        Me.colb1p1.FieldName = "b1p"
        Me.colb1p1.Name = "colb1p1"
        Me.colb1p1.OptionsColumn.AllowEdit = False
        Me.colb1p1.OptionsColumn.ReadOnly = True
        Me.colb1p1.OptionsFilter.AllowAutoFilter = False
        Me.colb1p1.OptionsFilter.AllowFilter = False
        '
        'colb1o1
        '
        Me.colb1o1.Caption = "First"
        Me.colb1o1.FieldName = "b1o"
        Me.colb1o1.Name = "colb1o1"
        Me.colb1o1.OptionsColumn.AllowEdit = False
        Me.colb1o1.OptionsColumn.ReadOnly = True
        Me.colb1o1.OptionsFilter.AllowAutoFilter = False
        Me.colb1o1.OptionsFilter.AllowFilter = False
        Me.colb1o1.Tag = "249"
        Me.colb1o1.Visible = True
        '
        'colb1err1
        '
        Me.colb1err1.Caption = "Error"
        Me.colb1err1.FieldName = "b1err"
        Me.colb1err1.Name = "colb1err1"
        Me.colb1err1.OptionsColumn.AllowEdit = False
        Me.colb1err1.OptionsColumn.ReadOnly = True
        Me.colb1err1.OptionsFilter.AllowAutoFilter = False
        Me.colb1err1.OptionsFilter.AllowFilter = False
        Me.colb1err1.Tag = "250"
        Me.colb1err1.Visible = True
        '
        'colb1ao1
        '
        Me.colb1ao1.Caption = "Choice"
        Me.colb1ao1.FieldName = "b1ao"
        Me.colb1ao1.Name = "colb1ao1"
        Me.colb1ao1.OptionsColumn.AllowEdit = False
        Me.colb1ao1.OptionsColumn.ReadOnly = True
        Me.colb1ao1.OptionsFilter.AllowAutoFilter = False
        Me.colb1ao1.OptionsFilter.AllowFilter = False
        Me.colb1ao1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom)})
        Me.colb1ao1.Tag = "251"
        Me.colb1ao1.Visible = True
        '
        'BandedGridColumn1
        '
        Me.BandedGridColumn1.AppearanceCell.BackColor = System.Drawing.Color.Black
        Me.BandedGridColumn1.AppearanceCell.Options.UseBackColor = True
        Me.BandedGridColumn1.MinWidth = 10
        Me.BandedGridColumn1.Name = "BandedGridColumn1"
        Me.BandedGridColumn1.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn1.OptionsColumn.AllowSize = False
        Me.BandedGridColumn1.OptionsColumn.FixedWidth = True
        Me.BandedGridColumn1.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn1.OptionsFilter.AllowAutoFilter = False
        Me.BandedGridColumn1.OptionsFilter.AllowFilter = False
        Me.BandedGridColumn1.Visible = True
        Me.BandedGridColumn1.Width = 10
        '
        'xgb2
        '
        Me.xgb2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xgb2.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
