Partial Public Class xfrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents xrchk As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents xrtxtBLUPValues As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents xrtxtBLUPAcc As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents xabgvMain As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents xluAnimal As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents daAnimals As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents xclTraits As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents dsBPTraits As dsBreedPolicyTraits
    Friend WithEvents dsTraitList As dsLists
    Friend WithEvents panTraits As System.Windows.Forms.Panel
    Friend WithEvents xbtnSelectAllTraits As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xGCAvgs As DevExpress.XtraGrid.GridControl
    Friend WithEvents dsAverages As dsAnimalDetails
    Friend WithEvents xchkPolicyTraits As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents xGVAvgs As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
End Class
