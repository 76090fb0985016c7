' Holds the state of a DevExpress XtraForm: plain fields for a saved flag, the current IDs, screen
' coordinates, timing and an OleDb transaction, then the form's controls, OleDb connection, data
' adapters and typed datasets, and last a running sum and count, the last sire and dam IDs and two
' DataRow references. Every control field is Friend WithEvents, so methods of this class can
' handle their events through Handles clauses.
#Region " Imports "
Imports System.Math
Imports System.Threading
Imports System.Data.OleDb
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.localization
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraEditors
#End Region

Partial Public Class xfrmPolicyRunSetup
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Constants "
    ''' <summary>
    ''' Two distinct negative Integer constants, so they never equal each other. Being Const, their
    ''' values are compiled into each place that reads them.
    ''' </summary>
    Private Const Calf As Integer = -2
    Private Const Optimal As Integer = -3
#End Region

#Region " Variables "
    ''' <summary>
    ''' Until assigned, these fields hold their type defaults: Saved is False, the two IDs and the
    ''' screen coordinates are 0, runTime is 0.0 and startTime is DateTime.MinValue, so code that
    ''' reads them early sees those values.
    ''' </summary>
    Private Saved As Boolean
    Private StartPolicyID As Integer
    Private CurPolicyRunID As Integer
    Private ScreenX As Integer
    Private ScreenY As Integer
    Private runTime As Double
    Private startTime As Date
    ''' <summary>
    ''' While a local transaction is pending on an OleDb connection, each command run on that
    ''' connection must have its Transaction property set to that transaction. Otherwise OleDb
    ''' throws InvalidOperationException.
    ''' </summary>
    Private transMain As OleDbTransaction
#End Region

#Region " DataSets Definitions"
#End Region

    ''' <summary>
    ''' Container for non-visual components, following the usual Windows Forms pattern, so they can
    ''' be disposed together with the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

#Region " Screen Properties Definitions "
    ''' <summary>
    ''' Declaring a field WithEvents means that assigning a new instance to it moves every
    ''' Handles-bound handler from the old instance to the new one. Assigning Nothing detaches them
    ''' all.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents xtabResults As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents xtabBulls As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Typed datasets are DataSet subclasses with generated tables and columns. Each field here is
    ''' its own instance, even where two fields share a type.
    ''' </summary>
    Friend WithEvents dsPolicyList As TorleVio.GenePro.dsBreedPolicies
    Friend WithEvents lblModified As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents xbtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xbtnExit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xtabFemales As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents xtabBlocks As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents xlstBulls As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents xGCBulls As DevExpress.XtraGrid.GridControl
    Friend WithEvents xGVBulls As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents oleCon As System.Data.OleDb.OleDbConnection
    ''' <summary>
    ''' OleDbDataAdapter.Fill opens a closed connection and closes it again afterwards. If the
    ''' connection is already open, Fill leaves it open.
    ''' </summary>
    Friend WithEvents daBulls As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents colAnimal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMaxFemaleAge As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMaxMatings As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPolicyRunID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUseOnCow As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUseOnHeifer As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A repository item is an editor template that grid columns use for in-place editing. One
    ''' instance can serve several columns at once, so changing its settings affects all of them.
    ''' </summary>
    Friend WithEvents xrchkBullUse As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents xbtnAddPolicyRun As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xbtnDelPolicyRun As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents daPolicyRuns As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents dsPolicyRun As TorleVio.GenePro.dsPolicyRuns
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents xlstBlockBulls As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents xlstBlockCows As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents xlstBlock As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents daCows As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' These four commands form a select, insert, update and delete set. When an adapter holding
    ''' such a set runs Update, it picks the insert, update or delete command for each changed row
    ''' from that row's RowState.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents xbtnRemoveBlocks As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xbtnAddBlocks As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xbtnRemoveBulls As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xbtnAddBulls As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xbtnRemoveCows As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xbtnAddCows As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' A LookUpEdit shows the display member of the selected row, while its EditValue holds that
    ''' row's value member. EditValue is Nothing when nothing is chosen.
    ''' </summary>
    Friend WithEvents xluAvailCow As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents xluBlockBull As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents xlstCows As DevExpress.XtraEditors.ListBoxControl
    ''' <summary>
    ''' A SpinEdit's Value is a Decimal, so reading it into Integer or Double needs a conversion.
    ''' </summary>
    Friend WithEvents xnumMinTraitProp As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents OleDbSelectCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents xbbiPostMatings As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' dsPriorities and dsTraitList are two separate dsLists instances, so filling or clearing one
    ''' leaves the other's rows untouched.
    ''' </summary>
    Friend WithEvents dsPriorities As dsLists
    Friend WithEvents dsBullList As TorleVio.GenePro.dsQuickAnimals
    Friend WithEvents dsBulls As TorleVio.GenePro.dsPolicyRunBulls
    Friend WithEvents dsCowList As TorleVio.GenePro.dsQuickAnimals
    Friend WithEvents dsCows As TorleVio.GenePro.dsPolicyRunCows
    Friend WithEvents dsBlocks As TorleVio.GenePro.dsPolicyRunBlocks
    Friend WithEvents dsTraitList As dsLists
    Friend WithEvents dsQA As dsQuickAnimals
    Friend WithEvents dsCalc As TorleVio.GenePro.dsCalc
    ''' <summary>
    ''' dsBullMatings and dsCowMatings share the dsMatingPairs type but are separate instances, so
    ''' the same pair can sit in both without their rows being linked.
    ''' </summary>
    Friend WithEvents dsBullMatings As TorleVio.GenePro.dsMatingPairs
    Friend WithEvents dsCowMatings As TorleVio.GenePro.dsMatingPairs
    Friend WithEvents xbtnNext As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xbtnPrev As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents panAbout As Panel
    Friend WithEvents Label6 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label14 As Label
    ''' <summary>
    ''' Grid bands group columns under a shared header in a banded grid view. A column moves with
    ''' the band it belongs to.
    ''' </summary>
    Friend WithEvents xgbTraits As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents xgbResults As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    ''' <summary>
    ''' These are tree list columns, not grid columns, so they belong to a TreeList control rather
    ''' than to a GridView.
    ''' </summary>
    Friend WithEvents colIDnr2 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colIDnr1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    ''' <summary>
    ''' BarSubItem entries are drop-down menus on a DevExpress bar. Their child links form the
    ''' menu's contents.
    ''' </summary>
    Friend WithEvents xbmFile As DevExpress.XtraBars.BarSubItem
    Friend WithEvents xbmCommands As DevExpress.XtraBars.BarSubItem
    Friend WithEvents xbmSettings As DevExpress.XtraBars.BarSubItem
    Friend WithEvents xbmPrint As DevExpress.XtraBars.BarSubItem
    Friend WithEvents xnumMaxChoice As DevExpress.XtraEditors.SpinEdit
    ''' <summary>
    ''' A CheckEdit's Checked property is a Boolean. Its EditValue follows the check state.
    ''' </summary>
    Friend WithEvents xchkBlockMaxChoice As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents xchkBlockPregnant As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label15 As Label
    Friend WithEvents xgbObjective As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents xtabCalc As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents xchkInbreed As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents xnumP1 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents xnumP2 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents xnumP3 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents xnumP4 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label17 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents xnumP5 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents xbtnAddGroupMales As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xbtnAddGroupCows As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xbtnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xnumMaxBulls As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents xchkMaxBulls As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label13 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Panel4 As Panel
    Friend WithEvents xbtnSelAllFemale As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xbtnSelNoFemale As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xbtnSelAllFemale2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xbtnSelNoFemale2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xbtnSelAllMale As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xbtnSelNoMale As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xbtnSelAllMales2 As DevExpress.XtraEditors.SimpleButton
#End Region

#Region " Summary And Drag Variables "
    ''' <summary>
    ''' A Double sum and an Integer count. As fields they keep their values between calls, so a
    ''' fresh accumulation has to reset both. Dividing the sum by a count of 0 gives NaN or Infinity
    ''' as a Double, not an exception.
    ''' </summary>
    Private CustomSummarySum As Double
    Private CustomSummaryCount As Integer
    ''' <summary>
    ''' Both IDs start at 0 until assigned.
    ''' </summary>
    Private lastSireID As Integer
    Private lastDamID As Integer
    ''' <summary>
    ''' Both rows are Nothing until assigned, so code reading them must check for Nothing first.
    ''' </summary>
    Private dragDam As DataRow
    Private dragSire As DataRow
#End Region

End Class
