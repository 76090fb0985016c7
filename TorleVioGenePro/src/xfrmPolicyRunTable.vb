' Holds the state and control fields of a DevExpress XtraForm that shows a banded calculation grid
' alongside panels, labels and buttons. Four private fields hold form state: a load flag, a Double
' setting, a dsAnimalDetails dataset reference and a reference to an xfrmPolicyRunSetup form. The
' remaining fields are Friend WithEvents controls, so any method with a Handles clause on one of
' them is bound to whatever instance is assigned to that field. Most grid columns follow a
' numbered group naming pattern.
#Region " Imports "

Imports TorleVio.GenePro.clsG
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views
#End Region

Partial Public Class xfrmPolicyRunTable
	Inherits DevExpress.XtraEditors.XtraForm
	''' <summary>
	''' Dim at class level makes this field Private. It starts as False, so any check of it before
	''' it is first set treats the form as not yet loaded.
	''' </summary>
	Dim didload As Boolean
	''' <summary>
	''' This Private Double starts at 0.0, so a read before assignment yields zero rather than
	''' failing.
	''' </summary>
	Dim pInbreedMax As Double
	''' <summary>
	''' This Private reference stays Nothing until assigned, and reaching a member through it before
	''' then raises a NullReferenceException.
	''' </summary>
	Dim pBulls As dsAnimalDetails
       ''' <summary>
       ''' These controls are declared outside the designer region but are still Friend WithEvents.
       ''' Assigning a new instance to one of them moves any Handles-bound handlers onto that new
       ''' instance.
       ''' </summary>
       Friend WithEvents Panel2 As Panel
       Friend WithEvents Label5 As Label
       Friend WithEvents Label13 As Label
       Friend WithEvents Label28 As Label
       Friend WithEvents Label29 As Label

       ''' <summary>
       ''' This Private reference to an xfrmPolicyRunSetup form stays Nothing until something
       ''' assigns it, so calls made through it must come after that assignment.
       ''' </summary>
       Dim pCallWin As xfrmPolicyRunSetup

#Region " Windows Form Designer generated code "

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	''' <summary>
	''' The typed dataset is declared WithEvents, so its events can be handled with Handles clauses
	''' the same way as the controls' events.
	''' </summary>
	Friend WithEvents dsCalc As dsCalc
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Friend WithEvents xbtnExit As DevExpress.XtraEditors.SimpleButton
	Friend WithEvents Label15 As System.Windows.Forms.Label
	Friend WithEvents Label14 As System.Windows.Forms.Label
	Friend WithEvents Label37 As System.Windows.Forms.Label
	Friend WithEvents Label38 As System.Windows.Forms.Label
	Friend WithEvents Label39 As System.Windows.Forms.Label
	Friend WithEvents Label40 As System.Windows.Forms.Label
	Friend WithEvents Label27 As System.Windows.Forms.Label
	Friend WithEvents Label26 As System.Windows.Forms.Label
	Friend WithEvents Label25 As System.Windows.Forms.Label
	Friend WithEvents Label19 As System.Windows.Forms.Label
	Friend WithEvents Label24 As System.Windows.Forms.Label
	Friend WithEvents Label23 As System.Windows.Forms.Label
	Friend WithEvents Label22 As System.Windows.Forms.Label
	Friend WithEvents Label21 As System.Windows.Forms.Label
	Friend WithEvents Label20 As System.Windows.Forms.Label
	Friend WithEvents Label18 As System.Windows.Forms.Label
	Friend WithEvents Label17 As System.Windows.Forms.Label
	Friend WithEvents Label16 As System.Windows.Forms.Label
       ''' <summary>
       ''' An AdvBandedGridView groups columns under bands and can place a single record's cells on
       ''' several lines, which is why the columns below are BandedGridColumn rather than plain
       ''' GridColumn.
       ''' </summary>
       Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
       Friend WithEvents xabgvCalc As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
       Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
       ''' <summary>
       ''' colCow1 stands alone. The columns after it repeat in numbered groups that share one set
       ''' of suffixes.
       ''' </summary>
       Friend WithEvents colCow1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       ''' <summary>
       ''' Groups b1 through b7 each declare the same six suffixes, err1, r1, s1, p1, o1 and i1, in
       ''' that order. Keeping that order makes a missing or renamed column easy to spot when a
       ''' group is added or edited.
       ''' </summary>
       Friend WithEvents colb1err1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       Friend WithEvents colb1r1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       Friend WithEvents colb1s1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       Friend WithEvents colb1p1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       Friend WithEvents colb1o1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       Friend WithEvents colb1i1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       Friend WithEvents colb2err1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       Friend WithEvents colb2r1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       Friend WithEvents colb2s1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       Friend WithEvents colb2p1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       Friend WithEvents colb2o1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       Friend WithEvents colb2i1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       Friend WithEvents colb3err1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       Friend WithEvents colb3r1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       Friend WithEvents colb3s1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       Friend WithEvents colb3p1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       Friend WithEvents colb3o1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       Friend WithEvents colb3i1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       Friend WithEvents colb4err1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       Friend WithEvents colb4r1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       Friend WithEvents colb4s1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       Friend WithEvents colb4p1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       Friend WithEvents colb4o1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       Friend WithEvents colb4i1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       Friend WithEvents colb5err1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       Friend WithEvents colb5r1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       Friend WithEvents colb5s1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       Friend WithEvents colb5p1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       Friend WithEvents colb5o1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       Friend WithEvents colb5i1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       Friend WithEvents colb6err1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       Friend WithEvents colb6r1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       Friend WithEvents colb6s1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       Friend WithEvents colb6p1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       Friend WithEvents colb6o1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       Friend WithEvents colb6i1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       Friend WithEvents colb7err1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       Friend WithEvents colb7r1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       Friend WithEvents colb7s1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       Friend WithEvents colb7p1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       Friend WithEvents colb7o1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       Friend WithEvents colb7i1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       ''' <summary>
       ''' Group b8 declares only its err1 column here.
       ''' </summary>
       Friend WithEvents colb8err1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
       ''' <summary>
       ''' Groups b26 through b30 declare only p1 and i1 columns, so they do not follow the
       ''' six-column pattern of the lower groups.
       ''' </summary>
       Friend WithEvents colb26p1 As BandedGridColumn
       Friend WithEvents colb27i1 As BandedGridColumn
       Friend WithEvents colb27p1 As BandedGridColumn
       Friend WithEvents colb28i1 As BandedGridColumn
       Friend WithEvents colb28p1 As BandedGridColumn
       Friend WithEvents colb29i1 As BandedGridColumn
       Friend WithEvents colb29p1 As BandedGridColumn
       Friend WithEvents colb30i1 As BandedGridColumn
       Friend WithEvents colb30p1 As BandedGridColumn
       ''' <summary>
       ''' These thirty columns keep the designer's default numbered names, so their role can only
       ''' be found from their property settings, not from their names.
       ''' </summary>
       Friend WithEvents BandedGridColumn1 As BandedGridColumn
       Friend WithEvents BandedGridColumn2 As BandedGridColumn
       Friend WithEvents BandedGridColumn3 As BandedGridColumn
       Friend WithEvents BandedGridColumn4 As BandedGridColumn
       Friend WithEvents BandedGridColumn5 As BandedGridColumn
       Friend WithEvents BandedGridColumn6 As BandedGridColumn
       Friend WithEvents BandedGridColumn7 As BandedGridColumn
       Friend WithEvents BandedGridColumn8 As BandedGridColumn
       Friend WithEvents BandedGridColumn9 As BandedGridColumn
       Friend WithEvents BandedGridColumn10 As BandedGridColumn
       Friend WithEvents BandedGridColumn11 As BandedGridColumn
       Friend WithEvents BandedGridColumn12 As BandedGridColumn
       Friend WithEvents BandedGridColumn13 As BandedGridColumn
       Friend WithEvents BandedGridColumn14 As BandedGridColumn
       Friend WithEvents BandedGridColumn15 As BandedGridColumn
       Friend WithEvents BandedGridColumn16 As BandedGridColumn
       Friend WithEvents BandedGridColumn17 As BandedGridColumn
       Friend WithEvents BandedGridColumn18 As BandedGridColumn
       Friend WithEvents BandedGridColumn19 As BandedGridColumn
       Friend WithEvents BandedGridColumn20 As BandedGridColumn
       Friend WithEvents BandedGridColumn21 As BandedGridColumn
       Friend WithEvents BandedGridColumn22 As BandedGridColumn
       Friend WithEvents BandedGridColumn23 As BandedGridColumn
       Friend WithEvents BandedGridColumn24 As BandedGridColumn
       Friend WithEvents BandedGridColumn25 As BandedGridColumn
       Friend WithEvents BandedGridColumn26 As BandedGridColumn
       Friend WithEvents BandedGridColumn27 As BandedGridColumn
       Friend WithEvents BandedGridColumn28 As BandedGridColumn
       Friend WithEvents BandedGridColumn29 As BandedGridColumn
       Friend WithEvents BandedGridColumn30 As BandedGridColumn
       Friend WithEvents Label1 As Label
       Friend WithEvents Label2 As Label
       ''' <summary>
       ''' xbtnPrint and xbtnExit are the form's two SimpleButton fields, and their click behaviour
       ''' attaches through Handles clauses on these names.
       ''' </summary>
       Friend WithEvents xbtnPrint As SimpleButton
       Friend WithEvents Label3 As Label
       Friend WithEvents Label4 As Label
       Friend WithEvents Label6 As Label
       Friend WithEvents Label7 As Label
       Friend WithEvents Label8 As Label
       Friend WithEvents Label9 As Label
       Friend WithEvents Label10 As Label
       Friend WithEvents Label11 As Label
       Friend WithEvents Label12 As Label
       ''' <summary>
       ''' This is the only label with a descriptive name. The others keep numbered designer names,
       ''' so renaming one means updating every reference to it.
       ''' </summary>
       Friend WithEvents lblColMinProp As Label
       ''' <summary>
       ''' colMated is a BandedGridColumn with a descriptive name, separate from the numbered column
       ''' groups.
       ''' </summary>
       Friend WithEvents colMated As BandedGridColumn
       ''' <summary>
       ''' A RepositoryItemCheckEdit is an in-place editor template that a grid column takes up
       ''' through its ColumnEdit property, and it shows a checkbox in the cell. One repository item
       ''' can be shared by several columns.
       ''' </summary>
       Friend WithEvents xrchk As RepositoryItemCheckEdit

#End Region

   End Class
