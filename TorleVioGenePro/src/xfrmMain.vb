Option Strict On
Imports System.Data.OleDb
Imports System.IO.Compression
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Export
Imports DevExpress.Utils
Imports DevExpress.XtraCharts
Imports CrystalDecisions
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Runtime.Remoting
Imports System.Data.SqlClient

Partial Public Class xfrmMain
	Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' A class-level Dim is Private in Visual Basic, so these flags are visible only inside
    ''' xfrmMain. Each starts as False until something assigns it.
    ''' </summary>
    Dim didEmpty, didStart, restart, didLoad, skipYearLoad As Boolean
    ''' <summary>
    ''' Starts at 0 until assigned.
    ''' </summary>
    Dim curFilterID As Integer
	''' <summary>
	''' The t, a and s column fields are numbered 1 through 45 in each set, matching this value.
	''' Raising it without declaring matching columns in all three sets leaves the higher numbers
	''' with no column field.
	''' </summary>
	Public Const MaxTraits As Integer = 45

    ''' <summary>
    ''' Columns 31 to 45 are declared apart from 1 to 30 but use the same colt, cola and cols
    ''' naming. Each number from 1 to 45 has exactly one column under each of the three prefixes.
    ''' </summary>
    Private WithEvents colt31 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    ''' <summary>
    ''' Like colt31 above, each of colt32 through colt40 is WithEvents, so assigning a new column
    ''' object to one of these fields moves any Handles-clause handlers to the new object and stops
    ''' them firing for the old one.
    ''' </summary>
    Private WithEvents colt32 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents colt33 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents colt34 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents colt35 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents colt36 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents colt37 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents colt38 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents colt39 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents colt40 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    ''' <summary>
    ''' The a-prefixed columns for 31 to 40 come here in one run after the t set. Numbers 41 to 45
    ''' for all three prefixes are declared further down, so a search for the full set of a columns
    ''' has to cover both places.
    ''' </summary>
    Private WithEvents cola31 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cola32 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cola33 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cola34 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cola35 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cola36 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cola37 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cola38 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cola39 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cola40 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    ''' <summary>
    ''' The s-prefixed run for 31 to 40 follows the a run, keeping the same t, a, s order that the
    ''' 31 to 40 block uses. The 41 to 45 block below does not keep it.
    ''' </summary>
    Private WithEvents cols31 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cols32 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cols33 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cols34 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cols35 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cols36 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cols37 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cols38 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cols39 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cols40 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    ''' <summary>
    ''' GridBand2 is declared in the middle of the trait columns but is a GridBand, not a
    ''' BandedGridColumn. A BandedGridColumn inherits from GridColumn and adds an owning band, which
    ''' a band such as this one can supply.
    ''' </summary>
    Private WithEvents GridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    ''' <summary>
    ''' From 41 to 45 the prefixes come in the order s, a, t, the reverse of the 31 to 40 block
    ''' above. Code that matches columns to trait numbers must go by the number in the name, not by
    ''' where the field sits.
    ''' </summary>
    Private WithEvents cols41 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cols42 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cols43 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cols44 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cols45 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    ''' <summary>
    ''' cola41 through cola45 complete the a set up to MaxTraits. They sit between the s and t runs
    ''' for the same numbers.
    ''' </summary>
    Private WithEvents cola41 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cola42 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cola43 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cola44 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cola45 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    ''' <summary>
    ''' colt41 through colt45 are the last t columns and bring the t set to MaxTraits.
    ''' </summary>
    Private WithEvents colt41 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents colt42 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents colt43 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents colt44 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents colt45 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    ''' <summary>
    ''' xGBGeneral, xGBExtra and xgbBLUP are GridBand fields like GridBand2. The first two use an
    ''' upper-case GB and the third a lower-case gb, so a case-sensitive text search for one
    ''' spelling misses the other. Visual Basic itself ignores case in identifiers.
    ''' </summary>
    Private WithEvents xGBGeneral As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Private WithEvents xGBExtra As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Private WithEvents xgbBLUP As DevExpress.XtraGrid.Views.BandedGrid.GridBand
	''' <summary>
	''' This field is declared without WithEvents, so no method can attach to its events with a
	''' Handles clause. Any handler for it has to be wired with AddHandler.
	''' </summary>
	Private frmFilter As TorleVio.GenePro.xfrmFilter
	''' <summary>
	''' components is typed as the IContainer interface and declared without WithEvents, so no
	''' Handles clause can refer to it.
	''' </summary>
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' The a columns for 1 to 30 are listed in text order, so cola10 through cola19 come before
	''' cola2. The position of a field in this list says nothing about its number.
	''' </summary>
	Private WithEvents cola1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents cola10 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents cola11 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents cola12 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents cola13 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents cola14 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents cola15 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents cola16 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents cola17 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents cola18 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents cola19 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents cola2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents cola20 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents cola21 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents cola22 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents cola23 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents cola24 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents cola25 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents cola26 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents cola27 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents cola28 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents cola29 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents cola3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents cola30 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents cola4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents cola5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents cola6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents cola7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents cola8 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents cola9 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	''' <summary>
	''' The general columns from colActive to colSubSection are listed alphabetically and are all
	''' BandedGridColumn, like the numbered trait columns.
	''' </summary>
	Private WithEvents colActive As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colAnimal As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colBirthdate As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colBreedingBull As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colCalvingSeason As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colGroupCode As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colInbreed As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colMale As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colNumCalves As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colPregnant As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colPriSection As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colRegNumber As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colStatus As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colSubSection As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	''' <summary>
	''' The t columns for 1 to 30 also follow text order, with colt10 through colt19 between colt1
	''' and colt2.
	''' </summary>
	Private WithEvents colt1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colt10 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colt11 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colt12 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colt13 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colt14 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colt15 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colt16 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colt17 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colt18 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colt19 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colt2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colt20 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colt21 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colt22 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colt23 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colt24 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colt25 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colt26 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colt27 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colt28 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colt29 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colt3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colt30 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colt4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colt5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colt6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colt7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colt8 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	Private WithEvents colt9 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	''' <summary>
	''' colTypedBLUP is the last column in the alphabetical run. colDamID and colSireID come after
	''' it, outside that order, and have no alphabetic neighbours to search by.
	''' </summary>
	Private WithEvents colTypedBLUP As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents colDamID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents colSireID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
	''' <summary>
	''' The connection is Private, so other classes cannot reach it through this field. Because it
	''' is declared WithEvents, its events can be handled with Handles clauses in this form.
	''' </summary>
	Private WithEvents oleCon As System.Data.OleDb.OleDbConnection
    ''' <summary>
    ''' Because daBPTraits is WithEvents, its adapter events (RowUpdating, RowUpdated and FillError)
    ''' can be handled with Handles clauses in this form. An OleDbDataAdapter runs its SelectCommand
    ''' for Fill and its Insert, Update and Delete commands for Update.
    ''' </summary>
    Private WithEvents daBPTraits As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' The four OleDb commands with a 2 suffix are Private. OleDbSelectCommand1 further down is
    ''' Friend, so only that one is visible to other code in the assembly.
    ''' </summary>
    Private WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Private WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Private WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' With Option Strict On, any value read from a command result must be converted explicitly,
    ''' with CType, CInt or similar, before it is assigned to a typed variable. No conversion
    ''' happens implicitly.
    ''' </summary>
    Private WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' This item is Public, unlike the Friend bar items around it, so code outside the assembly can
    ''' reach it. Renaming it or changing its type affects those callers too.
    ''' </summary>
    Public WithEvents xbbiBreedingPolicies As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' The s columns for 1 to 30 are Private and in text order, like the a and t sets, with cols10
    ''' through cols19 placed before cols2.
    ''' </summary>
    Private WithEvents cols1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cols10 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cols11 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cols12 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cols13 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cols14 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cols15 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cols16 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cols17 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cols18 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cols19 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cols2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cols20 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cols21 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cols22 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cols23 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cols24 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cols25 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cols26 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cols27 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cols28 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cols29 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cols3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cols30 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cols4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cols5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cols6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cols7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cols8 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents cols9 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    ''' <summary>
    ''' This item is Public like xbbiBreedingPolicies, so it can be reached from outside the
    ''' assembly.
    ''' </summary>
    Public WithEvents xbbiAbout As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' The 2-suffixed columns further down match colX through colStdDev one for one. There is no
    ''' 2-suffixed counterpart to colSeries.
    ''' </summary>
    Private WithEvents colSeries As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' colX through colStdDev are plain GridColumn, not BandedGridColumn, so they have no owning
    ''' band. They suit a grid view without bands rather than the banded trait views.
    ''' </summary>
    Private WithEvents colX As DevExpress.XtraGrid.Columns.GridColumn
    Private WithEvents colYMax As DevExpress.XtraGrid.Columns.GridColumn
    Private WithEvents colYMid As DevExpress.XtraGrid.Columns.GridColumn
    Private WithEvents colYMin As DevExpress.XtraGrid.Columns.GridColumn
    Private WithEvents colLegend As DevExpress.XtraGrid.Columns.GridColumn
    Private WithEvents colNumAnimals As DevExpress.XtraGrid.Columns.GridColumn
    Private WithEvents colStdDev As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A WinForms Splitter resizes the control docked just before it in the docking order. Moving a
    ''' panel or splitter in the z-order can therefore change which area a splitter drags.
    ''' </summary>
    Friend WithEvents Splitter4 As System.Windows.Forms.Splitter
    ''' <summary>
    ''' panIB, panCRel, panCAvgIB, panCIB, panCIBDist and panInbreedGrid are WinForms Panel fields.
    ''' Each of Label7 to Label10 is declared straight after one of the panels.
    ''' </summary>
    Friend WithEvents panIB As System.Windows.Forms.Panel
    Friend WithEvents panCRel As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents panCAvgIB As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents panCIB As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents panCIBDist As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents panInbreedGrid As System.Windows.Forms.Panel
    ''' <summary>
    ''' xGCInbreedYear is a GridControl, and the banded columns colYear through colAVGInbreed below
    ''' are declared next to it.
    ''' </summary>
    Friend WithEvents xGCInbreedYear As DevExpress.XtraGrid.GridControl
    ''' <summary>
    ''' The field dsInbreed has the same name as its type TorleVio.GenePro.dsInbreed. Inside this
    ''' form the plain name refers to the field, so the type has to be written fully qualified.
    ''' </summary>
    Friend WithEvents dsInbreed As TorleVio.GenePro.dsInbreed
    ''' <summary>
    ''' These five inbreeding columns are Private BandedGridColumn fields, unlike the Friend
    ''' controls around them.
    ''' </summary>
    Private WithEvents colYear As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents colNuminYear As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents colNumInbred As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents colPercInbred As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents colAVGInbreed As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    ''' <summary>
    ''' Splitter5, Splitter7 and Splitter6 are declared out of numeric order. Splitter3 and
    ''' Splitter8 are declared further down.
    ''' </summary>
    Friend WithEvents Splitter5 As System.Windows.Forms.Splitter
    Friend WithEvents Splitter7 As System.Windows.Forms.Splitter
    Friend WithEvents Splitter6 As System.Windows.Forms.Splitter
	''' <summary>
	''' xbbiRegistration is Friend, so any code in the same assembly can reach it. This is narrower
	''' than the Public xbbiBreedingPolicies and xbbiAbout.
	''' </summary>
	Friend WithEvents xbbiRegistration As DevExpress.XtraBars.BarButtonItem
	''' <summary>
	''' xbmFile, xbmActions, xbmOptions and xbmAbout are BarSubItem menus. Their ItemClick event is
	''' separate from the ItemClick events of the BarButtonItems inside them.
	''' </summary>
	Friend WithEvents xbmFile As DevExpress.XtraBars.BarSubItem
	Friend WithEvents xbmActions As DevExpress.XtraBars.BarSubItem
	Friend WithEvents xbmOptions As DevExpress.XtraBars.BarSubItem
	Friend WithEvents xbmAbout As DevExpress.XtraBars.BarSubItem
	''' <summary>
	''' colAverages is a Private BandedGridColumn declared among Friend fields, so only this class
	''' can refer to it.
	''' </summary>
	Private WithEvents colAverages As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    ''' <summary>
    ''' An AdvBandedGridView lets columns within one band sit on more than one row. Layout in such a
    ''' view depends on each column's row and visible index inside its band.
    ''' </summary>
    Friend WithEvents xabgvInbreeding As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents xgbInbreeeding As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents xtabAllGraph As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents xtabGraphSingle As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Splitter3 As System.Windows.Forms.Splitter
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' A LookUpEdit's EditValue holds the value member of the chosen row, or Nothing when no row is
    ''' chosen. Code that reads it under Option Strict On needs an explicit conversion and a check
    ''' for Nothing.
    ''' </summary>
    Friend WithEvents xluSingleTrait As DevExpress.XtraEditors.LookUpEdit
    ''' <summary>
    ''' GridColumn1 is Friend and keeps a generic numbered name, unlike the named columns around it.
    ''' </summary>
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents xGCTraitByYearSingle As DevExpress.XtraGrid.GridControl
    ''' <summary>
    ''' xGVTraitByYearSingle is a plain GridView, and the 2-suffixed columns declared just after
    ''' dsSingleTrait are plain GridColumn as well.
    ''' </summary>
    Friend WithEvents xGVTraitByYearSingle As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Splitter8 As System.Windows.Forms.Splitter
    ''' <summary>
    ''' The field dsSingleTrait has type dsChartData, so a search for the type name does not find
    ''' this field by its own name.
    ''' </summary>
    Friend WithEvents dsSingleTrait As TorleVio.GenePro.dsChartData
    ''' <summary>
    ''' These columns match colX through colStdDev by name, with a 2 suffix.
    ''' </summary>
    Private WithEvents colX2 As DevExpress.XtraGrid.Columns.GridColumn
    Private WithEvents colYMax2 As DevExpress.XtraGrid.Columns.GridColumn
    Private WithEvents colYMid2 As DevExpress.XtraGrid.Columns.GridColumn
    Private WithEvents colYMin2 As DevExpress.XtraGrid.Columns.GridColumn
    Private WithEvents colLegend2 As DevExpress.XtraGrid.Columns.GridColumn
    Private WithEvents colNumAnimals2 As DevExpress.XtraGrid.Columns.GridColumn
    Private WithEvents colStdDev2 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' xtabGraph is an XtraTabControl, while xtabAllGraph and xtabGraphSingle above are XtraTabPage
    ''' fields. The tab prefix is shared by the control and its pages.
    ''' </summary>
    Friend WithEvents xtabGraph As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents panSelectTraits As System.Windows.Forms.Panel
    Friend WithEvents panSelectSingleTrait As System.Windows.Forms.Panel
    ''' <summary>
    ''' OleDbSelectCommand1 is Friend, while every OleDb command with a 2 suffix is Private.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' The five database bar items from xbbiCompact to xbbiEmptyDatabase are Friend and WithEvents,
    ''' so their ItemClick handlers can use Handles clauses.
    ''' </summary>
    Friend WithEvents xbbiCompact As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents xbbiBackup As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents xbbiChangeHerd As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents xbbiEmptyHerd As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents xbbiEmptyDatabase As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    ''' <summary>
    ''' xchkFilter and xbtnChangeFilter share Panel4 with no other fields declared for it.
    ''' </summary>
    Friend WithEvents xchkFilter As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' Since xbtnChangeFilter is WithEvents, a Click handler for it can use a Handles clause,
    ''' unlike the frmFilter field.
    ''' </summary>
    Friend WithEvents xbtnChangeFilter As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' These are fields, not locals, so their values carry over between calls. A new sum or count
    ''' starts from whatever the last use left unless it is reset first. Both start at zero.
    ''' </summary>
    Dim total As Double
    ''' <summary>
    ''' Integer arithmetic in Visual Basic is overflow-checked by default, so incrementing cnt past
    ''' Integer.MaxValue throws OverflowException. If an average is formed as total / cnt, the /
    ''' operator returns Double. With cnt at 0 the result is NaN for a total of 0 and Infinity for a
    ''' total of 5, and no exception is thrown.
    ''' </summary>
    Dim cnt As Integer
    ''' <summary>
    ''' This set holds three flags, a start and end year, and a trait number. All start as False or
    ''' 0 until assigned.
    ''' </summary>
    Dim lastActive, lastMale, lastFemale As Boolean
    ''' <summary>
    ''' A default of 0 compares unequal to any real year or trait number. A comparison between these
    ''' fields and a fresh setting therefore reports a change on first use unless the new value is
    ''' also 0.
    ''' </summary>
    Dim lastStYear, lastEndYear, lastTrait As Integer
    ''' <summary>
    ''' The IB fields copy the flags and years above but have no trait field, so the two sets are
    ''' not interchangeable.
    ''' </summary>
    Dim lastActiveIB, lastMaleIB, lastFemaleIB As Boolean
    ''' <summary>
    ''' lastStYearIB and lastEndYearIB start at 0 independently of lastStYear and lastEndYear.
    ''' Setting one pair does not change the other.
    ''' </summary>
    Dim lastStYearIB, lastEndYearIB As Integer

End Class
