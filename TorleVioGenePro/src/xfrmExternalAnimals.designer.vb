Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid
Partial Class xfrmExternalAnimals
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents xbtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xbtnExit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents panHelp As System.Windows.Forms.Panel
    Friend WithEvents panBottum As System.Windows.Forms.Panel
    Friend WithEvents xdnMain As DevExpress.XtraEditors.DataNavigator
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dsAnimals As TorleVio.GenePro.dsAnimalDetails
    Friend WithEvents colt1 As BandedGridColumn
    Friend WithEvents xrtxtBLUPValues As RepositoryItemTextEdit
    Friend WithEvents colt2 As BandedGridColumn
    Friend WithEvents colt3 As BandedGridColumn
    Friend WithEvents colt4 As BandedGridColumn
    Friend WithEvents colt5 As BandedGridColumn
    Friend WithEvents colt6 As BandedGridColumn
    Friend WithEvents colt7 As BandedGridColumn
    Friend WithEvents colt8 As BandedGridColumn
    Friend WithEvents colt9 As BandedGridColumn
    Friend WithEvents colt10 As BandedGridColumn
    Friend WithEvents colt11 As BandedGridColumn
    Friend WithEvents colt12 As BandedGridColumn
    Friend WithEvents colt13 As BandedGridColumn
    Friend WithEvents colt14 As BandedGridColumn
    Friend WithEvents colt15 As BandedGridColumn
    Friend WithEvents colt16 As BandedGridColumn
    Friend WithEvents colt17 As BandedGridColumn
    Friend WithEvents colt18 As BandedGridColumn
    Friend WithEvents colt19 As BandedGridColumn
    Friend WithEvents colt20 As BandedGridColumn
    Friend WithEvents colt21 As BandedGridColumn
    Friend WithEvents colt22 As BandedGridColumn
    Friend WithEvents colt23 As BandedGridColumn
    Friend WithEvents colt24 As BandedGridColumn
    Friend WithEvents colt25 As BandedGridColumn
    Friend WithEvents colt26 As BandedGridColumn
    Friend WithEvents colt27 As BandedGridColumn
    Friend WithEvents colt28 As BandedGridColumn
    Friend WithEvents colt29 As BandedGridColumn
    Friend WithEvents colt30 As BandedGridColumn
    Friend WithEvents GridControl1 As GridControl
    Friend WithEvents xabgvMain As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents colActive As BandedGridColumn
    Friend WithEvents colAnimal As BandedGridColumn
    Friend WithEvents xluAnimal As RepositoryItemLookUpEdit
    Friend WithEvents colStatus As BandedGridColumn
    Friend WithEvents colMale As BandedGridColumn
    Friend WithEvents xrchk As RepositoryItemCheckEdit
    Friend WithEvents colBreedingBull As BandedGridColumn
    Friend WithEvents colID As BandedGridColumn
    Friend WithEvents colTypedBLUP As BandedGridColumn
    Friend WithEvents colBirthdate As BandedGridColumn
    Friend WithEvents colCalvingSeason As BandedGridColumn
    Friend WithEvents colDamID As BandedGridColumn
    Friend WithEvents colSireID As BandedGridColumn
    Friend WithEvents colInbreed As BandedGridColumn
    Friend WithEvents colRegNumber As BandedGridColumn
    Friend WithEvents colPriSection As BandedGridColumn
    Friend WithEvents colSubSection As BandedGridColumn
    Friend WithEvents colNumCalves As BandedGridColumn
    Friend WithEvents colPregnant As BandedGridColumn
    Friend WithEvents colGroupCode As BandedGridColumn
    Friend WithEvents cola1 As BandedGridColumn
    Friend WithEvents xrtxtBLUPAcc As RepositoryItemTextEdit
    Friend WithEvents cola2 As BandedGridColumn
    Friend WithEvents cola3 As BandedGridColumn
    Friend WithEvents cola4 As BandedGridColumn
    Friend WithEvents cola5 As BandedGridColumn
    Friend WithEvents cola6 As BandedGridColumn
    Friend WithEvents cola7 As BandedGridColumn
    Friend WithEvents cola8 As BandedGridColumn
    Friend WithEvents cola9 As BandedGridColumn
    Friend WithEvents cola10 As BandedGridColumn
    Friend WithEvents cola11 As BandedGridColumn
End Class
