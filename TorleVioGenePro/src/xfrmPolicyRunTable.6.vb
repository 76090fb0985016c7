Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Designer
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid
Partial Public Class xfrmPolicyRunTable
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        colb20ao1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom)})
        colb20ao1.Tag = "251"
        colb20ao1.Visible = True
        BandedGridColumn20.AppearanceCell.BackColor = System.Drawing.Color.Black
        BandedGridColumn20.AppearanceCell.Options.UseBackColor = True
        BandedGridColumn20.MinWidth = 10
        BandedGridColumn20.Name = "BandedGridColumn20"
        BandedGridColumn20.OptionsColumn.AllowEdit = False
        BandedGridColumn20.OptionsColumn.AllowSize = False
        BandedGridColumn20.OptionsColumn.FixedWidth = True
        BandedGridColumn20.OptionsColumn.ReadOnly = True
        BandedGridColumn20.OptionsFilter.AllowAutoFilter = False
        BandedGridColumn20.OptionsFilter.AllowFilter = False
        BandedGridColumn20.Visible = True
        BandedGridColumn20.Width = 10
        '
        'xgb21
        '
        xgb21.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        xgb21.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        xgb21.AppearanceHeader.Options.UseFont = True
        xgb21.AppearanceHeader.Options.UseForeColor = True
        xgb21.Caption = "gridBand21"
        xgb21.Columns.Add(colb21r1)
        xgb21.Columns.Add(colb21lp1)
        xgb21.Columns.Add(colb21s1)
        xgb21.Columns.Add(colb21i1)
        xgb21.Columns.Add(colb21p1)
        xgb21.Columns.Add(colb21o1)
        xgb21.Columns.Add(colb21err1)
        xgb21.Columns.Add(colb21ao1)
        xgb21.Columns.Add(BandedGridColumn21)
        xgb21.Name = "xgb21"
        xgb21.VisibleIndex = 21
        xgb21.Width = 460
        '
        'colb21r1
        '
        colb21r1.Caption = "Relation"
        colb21r1.FieldName = "b21r"
        colb21r1.Name = "colb21r1"
        colb21r1.OptionsColumn.AllowEdit = False
        colb21r1.OptionsColumn.ReadOnly = True
        colb21r1.OptionsFilter.AllowAutoFilter = False
        colb21r1.OptionsFilter.AllowFilter = False
        colb21r1.Tag = "246"
        colb21r1.Visible = True
        '
        'colb21lp1
        '
        colb21lp1.Caption = "LP Total"
        colb21lp1.DisplayFormat.FormatString = "n00"
        colb21lp1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colb21lp1.FieldName = "b21lp"
        colb21lp1.Name = "colb21lp1"
        colb21lp1.OptionsColumn.AllowEdit = False
        colb21lp1.OptionsColumn.ReadOnly = True
        colb21lp1.OptionsFilter.AllowAutoFilter = False
        colb21lp1.OptionsFilter.AllowFilter = False
        colb21lp1.Tag = "347"
        colb21lp1.Visible = True
        '
        'colb21s1
        '
        colb21s1.Caption = "Propability"
        colb21s1.FieldName = "b21s"
        colb21s1.Name = "colb21s1"
        colb21s1.OptionsColumn.AllowEdit = False
        colb21s1.OptionsColumn.ReadOnly = True
        colb21s1.OptionsFilter.AllowAutoFilter = False
        colb21s1.OptionsFilter.AllowFilter = False
        colb21s1.Tag = "247"
        colb21s1.Visible = True
        '
        'colb21i1
        '
        colb21i1.Caption = "Total P"
        colb21i1.FieldName = "b21i"
        colb21i1.Name = "colb21i1"
        colb21i1.OptionsColumn.AllowEdit = False
        colb21i1.OptionsColumn.ReadOnly = True
        colb21i1.OptionsFilter.AllowAutoFilter = False
        colb21i1.OptionsFilter.AllowFilter = False
        colb21i1.Tag = "248"
        '
        'colb21p1
        '
        colb21p1.Caption = "LP Sum"
        colb21p1.FieldName = "b21p"
        colb21p1.Name = "colb21p1"
        colb21p1.OptionsColumn.AllowEdit = False
        colb21p1.OptionsColumn.ReadOnly = True
        colb21p1.OptionsFilter.AllowAutoFilter = False
        colb21p1.OptionsFilter.AllowFilter = False
        '
        'colb21o1
        '
        colb21o1.Caption = "First"
        colb21o1.FieldName = "b21o"
        colb21o1.Name = "colb21o1"
        colb21o1.OptionsColumn.AllowEdit = False
        colb21o1.OptionsColumn.ReadOnly = True
        colb21o1.OptionsFilter.AllowAutoFilter = False
        colb21o1.OptionsFilter.AllowFilter = False
        colb21o1.Tag = "249"
        colb21o1.Visible = True
        '
        'colb21err1
        '
        colb21err1.Caption = "Error"
        colb21err1.FieldName = "b21err"
        colb21err1.Name = "colb21err1"
        colb21err1.OptionsColumn.AllowEdit = False
        colb21err1.OptionsColumn.ReadOnly = True
        colb21err1.OptionsFilter.AllowAutoFilter = False
        colb21err1.OptionsFilter.AllowFilter = False
        colb21err1.Tag = "250"
        colb21err1.Visible = True
        '
        'colb21ao1
        '
        colb21ao1.Caption = "Choice"
        colb21ao1.FieldName = "b21ao"
        colb21ao1.Name = "colb21ao1"
        colb21ao1.OptionsColumn.AllowEdit = False
        colb21ao1.OptionsColumn.ReadOnly = True
        colb21ao1.OptionsFilter.AllowAutoFilter = False
        colb21ao1.OptionsFilter.AllowFilter = False
        colb21ao1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom)})
        colb21ao1.Tag = "251"
        colb21ao1.Visible = True
        '
        'BandedGridColumn21
        '
        BandedGridColumn21.AppearanceCell.BackColor = System.Drawing.Color.Black
        BandedGridColumn21.AppearanceCell.Options.UseBackColor = True
        BandedGridColumn21.MinWidth = 10
        BandedGridColumn21.Name = "BandedGridColumn21"
        BandedGridColumn21.OptionsColumn.AllowEdit = False
        BandedGridColumn21.OptionsColumn.AllowSize = False
        BandedGridColumn21.OptionsColumn.FixedWidth = True
        BandedGridColumn21.OptionsColumn.ReadOnly = True
        BandedGridColumn21.OptionsFilter.AllowAutoFilter = False
        BandedGridColumn21.OptionsFilter.AllowFilter = False
        BandedGridColumn21.Visible = True
        BandedGridColumn21.Width = 10
        '
        'xgb22
        '
        xgb22.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        xgb22.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        xgb22.AppearanceHeader.Options.UseFont = True
        xgb22.AppearanceHeader.Options.UseForeColor = True
        xgb22.Caption = "gridBand22"
        xgb22.Columns.Add(colb22r1)
        xgb22.Columns.Add(colb22lp1)
        xgb22.Columns.Add(colb22s1)
        xgb22.Columns.Add(colb22i1)
        xgb22.Columns.Add(colb22p1)
        xgb22.Columns.Add(colb22o1)
        xgb22.Columns.Add(colb22err1)
        xgb22.Columns.Add(colb22ao1)
        xgb22.Columns.Add(BandedGridColumn22)
        xgb22.Name = "xgb22"
        xgb22.VisibleIndex = 22
        xgb22.Width = 460
        '
        'colb22r1
        '
        colb22r1.Caption = "Relation"
        colb22r1.FieldName = "b22r"
        colb22r1.Name = "colb22r1"
        colb22r1.OptionsColumn.AllowEdit = False
        colb22r1.OptionsColumn.ReadOnly = True
        colb22r1.OptionsFilter.AllowAutoFilter = False
        colb22r1.OptionsFilter.AllowFilter = False
        colb22r1.Tag = "246"
        colb22r1.Visible = True
        '
        'colb22lp1
        '
        colb22lp1.Caption = "LP Total"
        colb22lp1.DisplayFormat.FormatString = "n00"
        colb22lp1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colb22lp1.FieldName = "b22lp"
        colb22lp1.Name = "colb22lp1"
        colb22lp1.OptionsColumn.AllowEdit = False
        colb22lp1.OptionsColumn.ReadOnly = True
        colb22lp1.OptionsFilter.AllowAutoFilter = False
        colb22lp1.OptionsFilter.AllowFilter = False
        colb22lp1.Tag = "347"
        colb22lp1.Visible = True
        '
        'colb22s1
        '
        colb22s1.Caption = "Propability"
        colb22s1.FieldName = "b22s"
        colb22s1.Name = "colb22s1"
        colb22s1.OptionsColumn.AllowEdit = False
        colb22s1.OptionsColumn.ReadOnly = True
        colb22s1.OptionsFilter.AllowAutoFilter = False
        colb22s1.OptionsFilter.AllowFilter = False
        colb22s1.Tag = "247"
        colb22s1.Visible = True
        '
        'colb22i1
        '
        colb22i1.Caption = "Total P"
        colb22i1.FieldName = "b22i"
        colb22i1.Name = "colb22i1"
        colb22i1.OptionsColumn.AllowEdit = False
        colb22i1.OptionsColumn.ReadOnly = True
        colb22i1.OptionsFilter.AllowAutoFilter = False
        colb22i1.OptionsFilter.AllowFilter = False
        colb22i1.Tag = "248"
        '
        'colb22p1
        '
        colb22p1.Caption = "LP Sum"
        colb22p1.FieldName = "b22p"
        colb22p1.Name = "colb22p1"
        colb22p1.OptionsColumn.AllowEdit = False
        colb22p1.OptionsColumn.ReadOnly = True
        colb22p1.OptionsFilter.AllowAutoFilter = False
        colb22p1.OptionsFilter.AllowFilter = False
        '
        'colb22o1
        '
        colb22o1.Caption = "First"
        colb22o1.FieldName = "b22o"
        colb22o1.Name = "colb22o1"
        colb22o1.OptionsColumn.AllowEdit = False
        colb22o1.OptionsColumn.ReadOnly = True
        colb22o1.OptionsFilter.AllowAutoFilter = False
        colb22o1.OptionsFilter.AllowFilter = False
        colb22o1.Tag = "249"
        colb22o1.Visible = True
        '
        'colb22err1
        '
        colb22err1.Caption = "Error"
        colb22err1.FieldName = "b22err"
        colb22err1.Name = "colb22err1"
        colb22err1.OptionsColumn.AllowEdit = False
        colb22err1.OptionsColumn.ReadOnly = True
        colb22err1.OptionsFilter.AllowAutoFilter = False
        colb22err1.OptionsFilter.AllowFilter = False
        colb22err1.Tag = "250"
        colb22err1.Visible = True
        '
        'colb22ao1
        '
        colb22ao1.Caption = "Choice"
        colb22ao1.FieldName = "b22ao"
        colb22ao1.Name = "colb22ao1"
        colb22ao1.OptionsColumn.AllowEdit = False
        colb22ao1.OptionsColumn.ReadOnly = True
        colb22ao1.OptionsFilter.AllowAutoFilter = False
        colb22ao1.OptionsFilter.AllowFilter = False
        colb22ao1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom)})
        colb22ao1.Tag = "251"
        colb22ao1.Visible = True
        '
        'BandedGridColumn22
        '
        BandedGridColumn22.AppearanceCell.BackColor = System.Drawing.Color.Black
        BandedGridColumn22.AppearanceCell.Options.UseBackColor = True
        BandedGridColumn22.MinWidth = 10
        BandedGridColumn22.Name = "BandedGridColumn22"
        BandedGridColumn22.OptionsColumn.AllowEdit = False
        BandedGridColumn22.OptionsColumn.AllowSize = False
        BandedGridColumn22.OptionsColumn.FixedWidth = True
        BandedGridColumn22.OptionsColumn.ReadOnly = True
        BandedGridColumn22.OptionsFilter.AllowAutoFilter = False
        BandedGridColumn22.OptionsFilter.AllowFilter = False
        BandedGridColumn22.Visible = True
        BandedGridColumn22.Width = 10
        '
        'xgb23
        '
        xgb23.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        xgb23.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        xgb23.AppearanceHeader.Options.UseFont = True
        xgb23.AppearanceHeader.Options.UseForeColor = True
        xgb23.Caption = "gridBand23"
        xgb23.Columns.Add(colb23r1)
        xgb23.Columns.Add(colb23lp1)
        xgb23.Columns.Add(colb23s1)
        xgb23.Columns.Add(colb23i1)
        xgb23.Columns.Add(colb23p1)
        xgb23.Columns.Add(colb23o1)
        xgb23.Columns.Add(colb23err1)
        xgb23.Columns.Add(colb23ao1)
        xgb23.Columns.Add(BandedGridColumn23)
        xgb23.Name = "xgb23"
        xgb23.VisibleIndex = 23
        xgb23.Width = 460
        '
        'colb23r1
        '
        colb23r1.Caption = "Relation"
        colb23r1.FieldName = "b23r"
        colb23r1.Name = "colb23r1"
        colb23r1.OptionsColumn.AllowEdit = False
        colb23r1.OptionsColumn.ReadOnly = True
        colb23r1.OptionsFilter.AllowAutoFilter = False
        colb23r1.OptionsFilter.AllowFilter = False
        colb23r1.Tag = "246"
        colb23r1.Visible = True
        '
        'colb23lp1
        '
        colb23lp1.Caption = "LP Total"
        colb23lp1.DisplayFormat.FormatString = "n00"
        colb23lp1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colb23lp1.FieldName = "b23lp"
        colb23lp1.Name = "colb23lp1"
        colb23lp1.OptionsColumn.AllowEdit = False
        colb23lp1.OptionsColumn.ReadOnly = True
        colb23lp1.OptionsFilter.AllowAutoFilter = False
        colb23lp1.OptionsFilter.AllowFilter = False
        colb23lp1.Tag = "347"
        colb23lp1.Visible = True
        '
        'colb23s1
        '
        colb23s1.Caption = "Propability"
        colb23s1.FieldName = "b23s"
        colb23s1.Name = "colb23s1"
        colb23s1.OptionsColumn.AllowEdit = False
        colb23s1.OptionsColumn.ReadOnly = True
        colb23s1.OptionsFilter.AllowAutoFilter = False
        colb23s1.OptionsFilter.AllowFilter = False
        colb23s1.Tag = "247"
        colb23s1.Visible = True
        '
        'colb23i1
        '
        colb23i1.Caption = "Total P"
        colb23i1.FieldName = "b23i"
        colb23i1.Name = "colb23i1"
        colb23i1.OptionsColumn.AllowEdit = False
        colb23i1.OptionsColumn.ReadOnly = True
        colb23i1.OptionsFilter.AllowAutoFilter = False
        colb23i1.OptionsFilter.AllowFilter = False
        colb23i1.Tag = "248"
        '
        'colb23p1
        '
        colb23p1.Caption = "LP Sum"
        colb23p1.FieldName = "b23p"
        colb23p1.Name = "colb23p1"
        colb23p1.OptionsColumn.AllowEdit = False
        colb23p1.OptionsColumn.ReadOnly = True
        colb23p1.OptionsFilter.AllowAutoFilter = False
        colb23p1.OptionsFilter.AllowFilter = False
        '
        'colb23o1
        '
        colb23o1.Caption = "First"
        colb23o1.FieldName = "b23o"
        colb23o1.Name = "colb23o1"
        colb23o1.OptionsColumn.AllowEdit = False
        colb23o1.OptionsColumn.ReadOnly = True
        colb23o1.OptionsFilter.AllowAutoFilter = False
        colb23o1.OptionsFilter.AllowFilter = False
        colb23o1.Tag = "249"
        colb23o1.Visible = True
        '
        'colb23err1
        '
        colb23err1.Caption = "Error"
        colb23err1.FieldName = "b23err"
        colb23err1.Name = "colb23err1"
        colb23err1.OptionsColumn.AllowEdit = False
        colb23err1.OptionsColumn.ReadOnly = True
        colb23err1.OptionsFilter.AllowAutoFilter = False
        colb23err1.OptionsFilter.AllowFilter = False
        colb23err1.Tag = "250"
        colb23err1.Visible = True
        '
        'colb23ao1
        '
        colb23ao1.Caption = "Choice"
        colb23ao1.FieldName = "b23ao"
        colb23ao1.Name = "colb23ao1"
        colb23ao1.OptionsColumn.AllowEdit = False
        colb23ao1.OptionsColumn.ReadOnly = True
        colb23ao1.OptionsFilter.AllowAutoFilter = False
        colb23ao1.OptionsFilter.AllowFilter = False
        colb23ao1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom)})
        colb23ao1.Tag = "251"
        colb23ao1.Visible = True
        '
        'BandedGridColumn23
        '
        BandedGridColumn23.AppearanceCell.BackColor = System.Drawing.Color.Black
        BandedGridColumn23.AppearanceCell.Options.UseBackColor = True
        BandedGridColumn23.MinWidth = 10
        BandedGridColumn23.Name = "BandedGridColumn23"
        BandedGridColumn23.OptionsColumn.AllowEdit = False
        BandedGridColumn23.OptionsColumn.AllowSize = False
        BandedGridColumn23.OptionsColumn.FixedWidth = True
        BandedGridColumn23.OptionsColumn.ReadOnly = True
        BandedGridColumn23.OptionsFilter.AllowAutoFilter = False
        BandedGridColumn23.OptionsFilter.AllowFilter = False
        BandedGridColumn23.Visible = True
        BandedGridColumn23.Width = 10
        '
        'xgb24
        '
        xgb24.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        xgb24.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        xgb24.AppearanceHeader.Options.UseFont = True
        xgb24.AppearanceHeader.Options.UseForeColor = True
        xgb24.Caption = "gridBand24"
        xgb24.Columns.Add(colb24r1)
        xgb24.Columns.Add(colb24lp1)
        xgb24.Columns.Add(colb24s1)
        xgb24.Columns.Add(colb24i1)
        xgb24.Columns.Add(colb24p1)
        xgb24.Columns.Add(colb24o1)
        xgb24.Columns.Add(colb24err1)
        xgb24.Columns.Add(colb24ao1)
        xgb24.Columns.Add(BandedGridColumn24)
        xgb24.Name = "xgb24"
        xgb24.VisibleIndex = 24
        xgb24.Width = 460
        '
        'colb24r1
        '
        colb24r1.Caption = "Relation"
        colb24r1.FieldName = "b24r"
        colb24r1.Name = "colb24r1"
        colb24r1.OptionsColumn.AllowEdit = False
        colb24r1.OptionsColumn.ReadOnly = True
        colb24r1.OptionsFilter.AllowAutoFilter = False
        colb24r1.OptionsFilter.AllowFilter = False
        colb24r1.Tag = "246"
        colb24r1.Visible = True
        '
        'colb24lp1
        '
        colb24lp1.Caption = "LP Total"
        colb24lp1.DisplayFormat.FormatString = "n00"
        colb24lp1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colb24lp1.FieldName = "b24lp"
        colb24lp1.Name = "colb24lp1"
        colb24lp1.OptionsColumn.AllowEdit = False
        colb24lp1.OptionsColumn.ReadOnly = True
        colb24lp1.OptionsFilter.AllowAutoFilter = False
        colb24lp1.OptionsFilter.AllowFilter = False
        colb24lp1.Tag = "347"
        colb24lp1.Visible = True
        '
        'colb24s1
        '
        colb24s1.Caption = "Propability"
        colb24s1.FieldName = "b24s"
        colb24s1.Name = "colb24s1"
        colb24s1.OptionsColumn.AllowEdit = False
        colb24s1.OptionsColumn.ReadOnly = True
        colb24s1.OptionsFilter.AllowAutoFilter = False
        colb24s1.OptionsFilter.AllowFilter = False
        colb24s1.Tag = "247"
        colb24s1.Visible = True
        '
        'colb24i1
        '
        colb24i1.Caption = "Total P"
        colb24i1.FieldName = "b24i"
        colb24i1.Name = "colb24i1"
        colb24i1.OptionsColumn.AllowEdit = False
        colb24i1.OptionsColumn.ReadOnly = True
        colb24i1.OptionsFilter.AllowAutoFilter = False
        colb24i1.OptionsFilter.AllowFilter = False
        colb24i1.Tag = "248"
        '
        'colb24p1
        '
        colb24p1.Caption = "LP Sum"
        colb24p1.FieldName = "b24p"
        colb24p1.Name = "colb24p1"
        colb24p1.OptionsColumn.AllowEdit = False
        colb24p1.OptionsColumn.ReadOnly = True
        colb24p1.OptionsFilter.AllowAutoFilter = False
        colb24p1.OptionsFilter.AllowFilter = False
        '
        'colb24o1
        '
        colb24o1.Caption = "First"
        colb24o1.FieldName = "b24o"
        colb24o1.Name = "colb24o1"
        colb24o1.OptionsColumn.AllowEdit = False
        colb24o1.OptionsColumn.ReadOnly = True
        colb24o1.OptionsFilter.AllowAutoFilter = False
        colb24o1.OptionsFilter.AllowFilter = False
        colb24o1.Tag = "249"
        colb24o1.Visible = True
        '
        'colb24err1
        '
        colb24err1.Caption = "Error"
        colb24err1.FieldName = "b24err"
        colb24err1.Name = "colb24err1"
        colb24err1.OptionsColumn.AllowEdit = False
        colb24err1.OptionsColumn.ReadOnly = True
        colb24err1.OptionsFilter.AllowAutoFilter = False
        colb24err1.OptionsFilter.AllowFilter = False
        colb24err1.Tag = "250"
        colb24err1.Visible = True
        '
        'colb24ao1
        '
        colb24ao1.Caption = "Choice"
        colb24ao1.FieldName = "b24ao"
        colb24ao1.Name = "colb24ao1"
        colb24ao1.OptionsColumn.AllowEdit = False
        colb24ao1.OptionsColumn.ReadOnly = True
        colb24ao1.OptionsFilter.AllowAutoFilter = False
        colb24ao1.OptionsFilter.AllowFilter = False
        colb24ao1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom)})
        colb24ao1.Tag = "251"
        colb24ao1.Visible = True
        '
        'BandedGridColumn24
        '
        BandedGridColumn24.AppearanceCell.BackColor = System.Drawing.Color.Black
        BandedGridColumn24.AppearanceCell.Options.UseBackColor = True
        BandedGridColumn24.MinWidth = 10
        BandedGridColumn24.Name = "BandedGridColumn24"
        BandedGridColumn24.OptionsColumn.AllowEdit = False
        BandedGridColumn24.OptionsColumn.AllowSize = False
        BandedGridColumn24.OptionsColumn.FixedWidth = True
        BandedGridColumn24.OptionsColumn.ReadOnly = True
        BandedGridColumn24.OptionsFilter.AllowAutoFilter = False
        BandedGridColumn24.OptionsFilter.AllowFilter = False
        BandedGridColumn24.Visible = True
        BandedGridColumn24.Width = 10
        '
        'xgb25
        '
        xgb25.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        xgb25.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        xgb25.AppearanceHeader.Options.UseFont = True
        xgb25.AppearanceHeader.Options.UseForeColor = True
        xgb25.Caption = "gridBand25"
        xgb25.Columns.Add(colb25r1)
        xgb25.Columns.Add(colb25lp1)
        xgb25.Columns.Add(colb25s1)
        xgb25.Columns.Add(colb25i1)
        xgb25.Columns.Add(colb25p1)
        xgb25.Columns.Add(colb25o1)
        xgb25.Columns.Add(colb25err1)
        xgb25.Columns.Add(colb25ao1)
        xgb25.Columns.Add(BandedGridColumn25)
        xgb25.Name = "xgb25"
        xgb25.VisibleIndex = 25
        xgb25.Width = 460
        '
        'colb25r1
        '
        colb25r1.Caption = "Relation"
        colb25r1.FieldName = "b25r"
        colb25r1.Name = "colb25r1"
        colb25r1.OptionsColumn.AllowEdit = False
        colb25r1.OptionsColumn.ReadOnly = True
        colb25r1.OptionsFilter.AllowAutoFilter = False
        colb25r1.OptionsFilter.AllowFilter = False
        colb25r1.Tag = "246"
        colb25r1.Visible = True
        '
        'colb25lp1
        '
        colb25lp1.Caption = "LP Total"
        colb25lp1.DisplayFormat.FormatString = "n00"
        colb25lp1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colb25lp1.FieldName = "b25lp"
        colb25lp1.Name = "colb25lp1"
        colb25lp1.OptionsColumn.AllowEdit = False
        colb25lp1.OptionsColumn.ReadOnly = True
        colb25lp1.OptionsFilter.AllowAutoFilter = False
        colb25lp1.OptionsFilter.AllowFilter = False
        colb25lp1.Tag = "347"
        colb25lp1.Visible = True
        '
        'colb25s1
        '
        colb25s1.Caption = "Propability"
        colb25s1.FieldName = "b25s"
        colb25s1.Name = "colb25s1"
        colb25s1.OptionsColumn.AllowEdit = False
        colb25s1.OptionsColumn.ReadOnly = True
        colb25s1.OptionsFilter.AllowAutoFilter = False
        colb25s1.OptionsFilter.AllowFilter = False
        colb25s1.Tag = "247"
        colb25s1.Visible = True
        '
        'colb25i1
        '
        colb25i1.Caption = "Total P"
        colb25i1.FieldName = "b25i"
        colb25i1.Name = "colb25i1"
        colb25i1.OptionsColumn.AllowEdit = False
        colb25i1.OptionsColumn.ReadOnly = True
        colb25i1.OptionsFilter.AllowAutoFilter = False
        colb25i1.OptionsFilter.AllowFilter = False
        colb25i1.Tag = "248"
        '
        'colb25p1
        '
        colb25p1.Caption = "LP Sum"
        colb25p1.FieldName = "b25p"
        colb25p1.Name = "colb25p1"
        colb25p1.OptionsColumn.AllowEdit = False
        colb25p1.OptionsColumn.ReadOnly = True
        colb25p1.OptionsFilter.AllowAutoFilter = False
        colb25p1.OptionsFilter.AllowFilter = False
        '
        'colb25o1
        '
        colb25o1.Caption = "First"
        colb25o1.FieldName = "b25o"
        colb25o1.Name = "colb25o1"
        colb25o1.OptionsColumn.AllowEdit = False
        colb25o1.OptionsColumn.ReadOnly = True
        colb25o1.OptionsFilter.AllowAutoFilter = False
        colb25o1.OptionsFilter.AllowFilter = False
        colb25o1.Tag = "249"
        colb25o1.Visible = True
        '
        'colb25err1
        '
        colb25err1.Caption = "Error"
        colb25err1.FieldName = "b25err"
        colb25err1.Name = "colb25err1"
        colb25err1.OptionsColumn.AllowEdit = False
        colb25err1.OptionsColumn.ReadOnly = True
        colb25err1.OptionsFilter.AllowAutoFilter = False
        colb25err1.OptionsFilter.AllowFilter = False
        colb25err1.Tag = "250"
        colb25err1.Visible = True
        '
        'colb25ao1
        '
        colb25ao1.Caption = "Choice"
        colb25ao1.FieldName = "b25ao"
        colb25ao1.Name = "colb25ao1"
        colb25ao1.OptionsColumn.AllowEdit = False
        colb25ao1.OptionsColumn.ReadOnly = True
        colb25ao1.OptionsFilter.AllowAutoFilter = False
        colb25ao1.OptionsFilter.AllowFilter = False
        colb25ao1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom)})
        colb25ao1.Tag = "251"
        colb25ao1.Visible = True
        '
        'BandedGridColumn25
        '
        BandedGridColumn25.AppearanceCell.BackColor = System.Drawing.Color.Black
        BandedGridColumn25.AppearanceCell.Options.UseBackColor = True
        BandedGridColumn25.MinWidth = 10
        BandedGridColumn25.Name = "BandedGridColumn25"
        BandedGridColumn25.OptionsColumn.AllowEdit = False
        BandedGridColumn25.OptionsColumn.AllowSize = False
        BandedGridColumn25.OptionsColumn.FixedWidth = True
        BandedGridColumn25.OptionsColumn.ReadOnly = True
        BandedGridColumn25.OptionsFilter.AllowAutoFilter = False
        BandedGridColumn25.OptionsFilter.AllowFilter = False
        BandedGridColumn25.Visible = True
        BandedGridColumn25.Width = 10
        '
        'xgb26
        '
        xgb26.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        xgb26.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        xgb26.AppearanceHeader.Options.UseFont = True
        xgb26.AppearanceHeader.Options.UseForeColor = True
        xgb26.Caption = "gridBand26"
        xgb26.Columns.Add(colb26r1)
        xgb26.Columns.Add(colb26lp1)
        xgb26.Columns.Add(colb26s1)
        xgb26.Columns.Add(colb26i1)
        xgb26.Columns.Add(colb26p1)
        xgb26.Columns.Add(colb26o1)
        xgb26.Columns.Add(colb26err1)
        xgb26.Columns.Add(colb26ao1)
        xgb26.Columns.Add(BandedGridColumn26)
        xgb26.Name = "xgb26"
        xgb26.VisibleIndex = 26
        xgb26.Width = 460
        '
        'colb26r1
        '
        colb26r1.Caption = "Relation"
        colb26r1.FieldName = "b26r"
        colb26r1.Name = "colb26r1"
        colb26r1.OptionsColumn.AllowEdit = False
        colb26r1.OptionsColumn.ReadOnly = True
        colb26r1.OptionsFilter.AllowAutoFilter = False
        colb26r1.OptionsFilter.AllowFilter = False
        colb26r1.Tag = "246"
        colb26r1.Visible = True
        '
        'colb26lp1
        '
        colb26lp1.Caption = "LP Total"
        colb26lp1.DisplayFormat.FormatString = "n00"
        colb26lp1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colb26lp1.FieldName = "b26lp"
        colb26lp1.Name = "colb26lp1"
        colb26lp1.OptionsColumn.AllowEdit = False
        colb26lp1.OptionsColumn.ReadOnly = True
        colb26lp1.OptionsFilter.AllowAutoFilter = False
        colb26lp1.OptionsFilter.AllowFilter = False
        colb26lp1.Tag = "347"
        colb26lp1.Visible = True
        '
        'colb26s1
        '
        colb26s1.Caption = "Propability"
        colb26s1.FieldName = "b26s"
        colb26s1.Name = "colb26s1"
        colb26s1.OptionsColumn.AllowEdit = False
        colb26s1.OptionsColumn.ReadOnly = True
        colb26s1.OptionsFilter.AllowAutoFilter = False
        colb26s1.OptionsFilter.AllowFilter = False
        colb26s1.Tag = "247"
        colb26s1.Visible = True
        '
        'colb26i1
        '
        colb26i1.Caption = "Total P"
        colb26i1.FieldName = "b26i"
        colb26i1.Name = "colb26i1"
        colb26i1.OptionsColumn.AllowEdit = False
        colb26i1.OptionsColumn.ReadOnly = True
        colb26i1.OptionsFilter.AllowAutoFilter = False
        colb26i1.OptionsFilter.AllowFilter = False
        colb26i1.Tag = "248"
        '
        'colb26p1
        '
        colb26p1.Caption = "LP Sum"
        colb26p1.FieldName = "b26p"
        colb26p1.Name = "colb26p1"
        colb26p1.OptionsColumn.AllowEdit = False
        colb26p1.OptionsColumn.ReadOnly = True
        colb26p1.OptionsFilter.AllowAutoFilter = False
        colb26p1.OptionsFilter.AllowFilter = False
        '
        'colb26o1
        '
        colb26o1.Caption = "First"
        colb26o1.FieldName = "b26o"
        colb26o1.Name = "colb26o1"
        colb26o1.OptionsColumn.AllowEdit = False
        colb26o1.OptionsColumn.ReadOnly = True
        colb26o1.OptionsFilter.AllowAutoFilter = False
        colb26o1.OptionsFilter.AllowFilter = False
        colb26o1.Tag = "249"
        colb26o1.Visible = True
        '
        'colb26err1
        '
        colb26err1.Caption = "Error"
        colb26err1.FieldName = "b26err"
        colb26err1.Name = "colb26err1"
        colb26err1.OptionsColumn.AllowEdit = False
        colb26err1.OptionsColumn.ReadOnly = True
        colb26err1.OptionsFilter.AllowAutoFilter = False
        colb26err1.OptionsFilter.AllowFilter = False
        colb26err1.Tag = "250"
        colb26err1.Visible = True
        '
        'colb26ao1
        '
        colb26ao1.Caption = "Choice"
        colb26ao1.FieldName = "b26ao"
        colb26ao1.Name = "colb26ao1"
        colb26ao1.OptionsColumn.AllowEdit = False
        colb26ao1.OptionsColumn.ReadOnly = True
        colb26ao1.OptionsFilter.AllowAutoFilter = False
        colb26ao1.OptionsFilter.AllowFilter = False
        colb26ao1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom)})
        colb26ao1.Tag = "251"
        colb26ao1.Visible = True
        '
        'BandedGridColumn26
        '
        BandedGridColumn26.AppearanceCell.BackColor = System.Drawing.Color.Black
        BandedGridColumn26.AppearanceCell.Options.UseBackColor = True
        BandedGridColumn26.ColumnEdit = xrchk
        BandedGridColumn26.MinWidth = 10
        BandedGridColumn26.Name = "BandedGridColumn26"
        BandedGridColumn26.OptionsColumn.AllowEdit = False
        BandedGridColumn26.OptionsColumn.AllowSize = False
        BandedGridColumn26.OptionsColumn.FixedWidth = True
        BandedGridColumn26.OptionsColumn.ReadOnly = True
        BandedGridColumn26.OptionsFilter.AllowAutoFilter = False
        BandedGridColumn26.OptionsFilter.AllowFilter = False
        BandedGridColumn26.Visible = True
        BandedGridColumn26.Width = 10
        '
        'xgb27
        '
        xgb27.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
    End Sub

End Class
