Partial Class xfrmMain
    Inherits DevExpress.XtraEditors.XtraForm


    Friend WithEvents xcSingleTrait As DevExpress.XtraCharts.ChartControl
    Friend WithEvents bsSingleTrait As System.Windows.Forms.BindingSource

    Friend WithEvents xcIB As DevExpress.XtraCharts.ChartControl
    Friend WithEvents bsIB As System.Windows.Forms.BindingSource
    Friend WithEvents dsIB As dsChartData
    Friend WithEvents xcAvgIB As DevExpress.XtraCharts.ChartControl
    Friend WithEvents bsAvgIB As System.Windows.Forms.BindingSource
    Friend WithEvents dsAvgIB As dsChartData
    Friend WithEvents xcIBDist As DevExpress.XtraCharts.ChartControl
    Friend WithEvents bsIBDist As System.Windows.Forms.BindingSource
    Friend WithEvents dsIBDist As dsChartData
    Friend WithEvents xcRel As DevExpress.XtraCharts.ChartControl
    Friend WithEvents bsRel As System.Windows.Forms.BindingSource
    Friend WithEvents dsRel As dsChartData
    Friend WithEvents bsTraits As Windows.Forms.BindingSource
    Friend WithEvents xchkBreedingBulls As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents xbciFilterEBVType As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents xbbiManual As DevExpress.XtraBars.BarButtonItem

    Friend WithEvents xbciFilterEBVs As DevExpress.XtraBars.BarButtonItem

    Public Sub New()
        didEmpty = False
        didStart = False
        restart = False
        didLoad = False
        skipYearLoad = False
        curFilterID = -1
        lastActive = False
        lastTrait = -1
        lastActiveIB = False
        InitializeComponent()
        MyBase.BringToFront()
        oleCon.ConnectionString = modGeneral.varGPMain.ConString
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
End Class
