' Declares part of a DevExpress XtraForm that holds an OleDb transaction field and the designer's
' component container.
Imports DevExpress.Data
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.BandedGrid

Partial Public Class xfrmExternalAnimals
    Inherits DevExpress.XtraEditors.XtraForm

    Private transMain As OleDb.OleDbTransaction

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

End Class
