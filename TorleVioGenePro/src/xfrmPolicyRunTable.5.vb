Partial Public Class xfrmPolicyRunTable
    Inherits DevExpress.XtraEditors.XtraForm
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.colb14o1.OptionsColumn.ReadOnly = True
        Me.colb14o1.OptionsFilter.AllowAutoFilter = False
        Me.colb14o1.OptionsFilter.AllowFilter = False
        Me.colb14o1.Tag = "249"
        Me.colb14o1.Visible = True
        Me.colb14err1.Caption = "Error"
        Me.colb14err1.FieldName = "b14err"
        Me.colb14err1.Name = "colb14err1"
        Me.colb14err1.OptionsColumn.AllowEdit = False
        Me.colb14err1.OptionsColumn.ReadOnly = True
        Me.colb14err1.OptionsFilter.AllowAutoFilter = False
        Me.colb14err1.OptionsFilter.AllowFilter = False
        Me.colb14err1.Tag = "250"
        Me.colb14err1.Visible = True
        Me.colb14ao1.Caption = "Choice"
        Me.colb14ao1.FieldName = "b14ao"
        Me.colb14ao1.Name = "colb14ao1"
        Me.colb14ao1.OptionsColumn.AllowEdit = False
        Me.colb14ao1.OptionsColumn.ReadOnly = True
        Me.colb14ao1.OptionsFilter.AllowAutoFilter = False
        Me.colb14ao1.OptionsFilter.AllowFilter = False
        Me.colb14ao1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom)})
        Me.colb14ao1.Tag = "251"
        Me.colb14ao1.Visible = True
        Me.BandedGridColumn14.AppearanceCell.BackColor = System.Drawing.Color.Black
        Me.BandedGridColumn14.AppearanceCell.Options.UseBackColor = True
        Me.BandedGridColumn14.MinWidth = 10
        Me.BandedGridColumn14.Name = "BandedGridColumn14"
        Me.BandedGridColumn14.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn14.OptionsColumn.AllowSize = False
        Me.BandedGridColumn14.OptionsColumn.FixedWidth = True
        Me.BandedGridColumn14.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn14.OptionsFilter.AllowAutoFilter = False
        Me.BandedGridColumn14.OptionsFilter.AllowFilter = False
        Me.BandedGridColumn14.Visible = True
        Me.BandedGridColumn14.Width = 10
        '
        'xgb15
        '
        Me.xgb15.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.xgb15.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        Me.xgb15.AppearanceHeader.Options.UseFont = True
        Me.xgb15.AppearanceHeader.Options.UseForeColor = True
        Me.xgb15.Caption = "gridBand15"
        Me.xgb15.Columns.Add(Me.colb15r1)
        Me.xgb15.Columns.Add(Me.colb15lp1)
        Me.xgb15.Columns.Add(Me.colb15s1)
        Me.xgb15.Columns.Add(Me.colb15i1)
        Me.xgb15.Columns.Add(Me.colb15p1)
        Me.xgb15.Columns.Add(Me.colb15o1)
        Me.xgb15.Columns.Add(Me.colb15err1)
        Me.xgb15.Columns.Add(Me.colb15ao1)
        Me.xgb15.Columns.Add(Me.BandedGridColumn15)
        Me.xgb15.Name = "xgb15"
        Me.xgb15.VisibleIndex = 15
        Me.xgb15.Width = 460
        '
        'colb15r1
        '
        Me.colb15r1.Caption = "Relation"
        Me.colb15r1.FieldName = "b15r"
        Me.colb15r1.Name = "colb15r1"
        Me.colb15r1.OptionsColumn.AllowEdit = False
        Me.colb15r1.OptionsColumn.ReadOnly = True
        Me.colb15r1.OptionsFilter.AllowAutoFilter = False
        Me.colb15r1.OptionsFilter.AllowFilter = False
        Me.colb15r1.Tag = "246"
        Me.colb15r1.Visible = True
        '
        'colb15lp1
        '
        Me.colb15lp1.Caption = "LP Total"
        Me.colb15lp1.DisplayFormat.FormatString = "n00"
        Me.colb15lp1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colb15lp1.FieldName = "b15lp"
        Me.colb15lp1.Name = "colb15lp1"
        Me.colb15lp1.OptionsColumn.AllowEdit = False
        Me.colb15lp1.OptionsColumn.ReadOnly = True
        Me.colb15lp1.OptionsFilter.AllowAutoFilter = False
        Me.colb15lp1.OptionsFilter.AllowFilter = False
        Me.colb15lp1.Tag = "347"
        Me.colb15lp1.Visible = True
        '
        'colb15s1
        '
        Me.colb15s1.Caption = "Propability"
        Me.colb15s1.FieldName = "b15s"
        Me.colb15s1.Name = "colb15s1"
        Me.colb15s1.OptionsColumn.AllowEdit = False
        Me.colb15s1.OptionsColumn.ReadOnly = True
        Me.colb15s1.OptionsFilter.AllowAutoFilter = False
        Me.colb15s1.OptionsFilter.AllowFilter = False
        Me.colb15s1.Tag = "247"
        Me.colb15s1.Visible = True
        '
        'colb15i1
        '
        Me.colb15i1.Caption = "Total P"
        Me.colb15i1.FieldName = "b15i"
        Me.colb15i1.Name = "colb15i1"
        Me.colb15i1.OptionsColumn.AllowEdit = False
        Me.colb15i1.OptionsColumn.ReadOnly = True
        Me.colb15i1.OptionsFilter.AllowAutoFilter = False
        Me.colb15i1.OptionsFilter.AllowFilter = False
        Me.colb15i1.Tag = "248"
        '
        'colb15p1
        '
        Me.colb15p1.Caption = "LP Sum"
        Me.colb15p1.FieldName = "b15p"
        Me.colb15p1.Name = "colb15p1"
        Me.colb15p1.OptionsColumn.AllowEdit = False
        Me.colb15p1.OptionsColumn.ReadOnly = True
        Me.colb15p1.OptionsFilter.AllowAutoFilter = False
        Me.colb15p1.OptionsFilter.AllowFilter = False
        '
        'colb15o1
        '
        Me.colb15o1.Caption = "First"
        Me.colb15o1.FieldName = "b15o"
        Me.colb15o1.Name = "colb15o1"
        Me.colb15o1.OptionsColumn.AllowEdit = False
        Me.colb15o1.OptionsColumn.ReadOnly = True
        Me.colb15o1.OptionsFilter.AllowAutoFilter = False
        Me.colb15o1.OptionsFilter.AllowFilter = False
        Me.colb15o1.Tag = "249"
        Me.colb15o1.Visible = True
        '
        'colb15err1
        '
        Me.colb15err1.Caption = "Error"
        Me.colb15err1.FieldName = "b15err"
        Me.colb15err1.Name = "colb15err1"
        Me.colb15err1.OptionsColumn.AllowEdit = False
        Me.colb15err1.OptionsColumn.ReadOnly = True
        Me.colb15err1.OptionsFilter.AllowAutoFilter = False
        Me.colb15err1.OptionsFilter.AllowFilter = False
        Me.colb15err1.Tag = "250"
        Me.colb15err1.Visible = True
        '
        'colb15ao1
        '
        Me.colb15ao1.Caption = "Choice"
        Me.colb15ao1.FieldName = "b15ao"
        Me.colb15ao1.Name = "colb15ao1"
        Me.colb15ao1.OptionsColumn.AllowEdit = False
        Me.colb15ao1.OptionsColumn.ReadOnly = True
        Me.colb15ao1.OptionsFilter.AllowAutoFilter = False
        Me.colb15ao1.OptionsFilter.AllowFilter = False
        Me.colb15ao1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom)})
        Me.colb15ao1.Tag = "251"
        Me.colb15ao1.Visible = True
        '
        'BandedGridColumn15
        '
        Me.BandedGridColumn15.AppearanceCell.BackColor = System.Drawing.Color.Black
        Me.BandedGridColumn15.AppearanceCell.Options.UseBackColor = True
        Me.BandedGridColumn15.MinWidth = 10
        Me.BandedGridColumn15.Name = "BandedGridColumn15"
        Me.BandedGridColumn15.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn15.OptionsColumn.AllowSize = False
        Me.BandedGridColumn15.OptionsColumn.FixedWidth = True
        Me.BandedGridColumn15.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn15.OptionsFilter.AllowAutoFilter = False
        Me.BandedGridColumn15.OptionsFilter.AllowFilter = False
        Me.BandedGridColumn15.Visible = True
        Me.BandedGridColumn15.Width = 10
        '
        'xgb16
        '
        Me.xgb16.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.xgb16.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        Me.xgb16.AppearanceHeader.Options.UseFont = True
        Me.xgb16.AppearanceHeader.Options.UseForeColor = True
        Me.xgb16.Caption = "gridBand16"
        Me.xgb16.Columns.Add(Me.colb16r1)
        Me.xgb16.Columns.Add(Me.colb16lp1)
        Me.xgb16.Columns.Add(Me.colb16s1)
        Me.xgb16.Columns.Add(Me.colb16i1)
        Me.xgb16.Columns.Add(Me.colb16p1)
        Me.xgb16.Columns.Add(Me.colb16o1)
        Me.xgb16.Columns.Add(Me.colb16err1)
        Me.xgb16.Columns.Add(Me.colb16ao1)
        Me.xgb16.Columns.Add(Me.BandedGridColumn16)
        Me.xgb16.Name = "xgb16"
        Me.xgb16.VisibleIndex = 16
        Me.xgb16.Width = 460
        '
        'colb16r1
        '
        Me.colb16r1.Caption = "Relation"
        Me.colb16r1.FieldName = "b16r"
        Me.colb16r1.Name = "colb16r1"
        Me.colb16r1.OptionsColumn.AllowEdit = False
        Me.colb16r1.OptionsColumn.ReadOnly = True
        Me.colb16r1.OptionsFilter.AllowAutoFilter = False
        Me.colb16r1.OptionsFilter.AllowFilter = False
        Me.colb16r1.Tag = "246"
        Me.colb16r1.Visible = True
        '
        'colb16lp1
        '
        Me.colb16lp1.Caption = "LP Total"
        Me.colb16lp1.DisplayFormat.FormatString = "n00"
        Me.colb16lp1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colb16lp1.FieldName = "b16lp"
        Me.colb16lp1.Name = "colb16lp1"
        Me.colb16lp1.OptionsColumn.AllowEdit = False
        Me.colb16lp1.OptionsColumn.ReadOnly = True
        Me.colb16lp1.OptionsFilter.AllowAutoFilter = False
        Me.colb16lp1.OptionsFilter.AllowFilter = False
        Me.colb16lp1.Tag = "347"
        Me.colb16lp1.Visible = True
        '
        'colb16s1
        '
        Me.colb16s1.Caption = "Propability"
        Me.colb16s1.FieldName = "b16s"
        Me.colb16s1.Name = "colb16s1"
        Me.colb16s1.OptionsColumn.AllowEdit = False
        Me.colb16s1.OptionsColumn.ReadOnly = True
        Me.colb16s1.OptionsFilter.AllowAutoFilter = False
        Me.colb16s1.OptionsFilter.AllowFilter = False
        Me.colb16s1.Tag = "247"
        Me.colb16s1.Visible = True
        '
        'colb16i1
        '
        Me.colb16i1.Caption = "Total P"
        Me.colb16i1.FieldName = "b16i"
        Me.colb16i1.Name = "colb16i1"
        Me.colb16i1.OptionsColumn.AllowEdit = False
        Me.colb16i1.OptionsColumn.ReadOnly = True
        Me.colb16i1.OptionsFilter.AllowAutoFilter = False
        Me.colb16i1.OptionsFilter.AllowFilter = False
        Me.colb16i1.Tag = "248"
        '
        'colb16p1
        '
        Me.colb16p1.Caption = "LP Sum"
        Me.colb16p1.FieldName = "b16p"
        Me.colb16p1.Name = "colb16p1"
        Me.colb16p1.OptionsColumn.AllowEdit = False
        Me.colb16p1.OptionsColumn.ReadOnly = True
        Me.colb16p1.OptionsFilter.AllowAutoFilter = False
        Me.colb16p1.OptionsFilter.AllowFilter = False
        '
        'colb16o1
        '
        Me.colb16o1.Caption = "First"
        Me.colb16o1.FieldName = "b16o"
        Me.colb16o1.Name = "colb16o1"
        Me.colb16o1.OptionsColumn.AllowEdit = False
        Me.colb16o1.OptionsColumn.ReadOnly = True
        Me.colb16o1.OptionsFilter.AllowAutoFilter = False
        Me.colb16o1.OptionsFilter.AllowFilter = False
        Me.colb16o1.Tag = "249"
        Me.colb16o1.Visible = True
        '
        'colb16err1
        '
        Me.colb16err1.Caption = "Error"
        Me.colb16err1.FieldName = "b16err"
        Me.colb16err1.Name = "colb16err1"
        Me.colb16err1.OptionsColumn.AllowEdit = False
        Me.colb16err1.OptionsColumn.ReadOnly = True
        Me.colb16err1.OptionsFilter.AllowAutoFilter = False
        Me.colb16err1.OptionsFilter.AllowFilter = False
        Me.colb16err1.Tag = "250"
        Me.colb16err1.Visible = True
        '
        'colb16ao1
        '
        Me.colb16ao1.Caption = "Choice"
        Me.colb16ao1.FieldName = "b16ao"
        Me.colb16ao1.Name = "colb16ao1"
        Me.colb16ao1.OptionsColumn.AllowEdit = False
        Me.colb16ao1.OptionsColumn.ReadOnly = True
        Me.colb16ao1.OptionsFilter.AllowAutoFilter = False
        Me.colb16ao1.OptionsFilter.AllowFilter = False
        Me.colb16ao1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom)})
        Me.colb16ao1.Tag = "251"
        Me.colb16ao1.Visible = True
        '
        'BandedGridColumn16
        '
        Me.BandedGridColumn16.AppearanceCell.BackColor = System.Drawing.Color.Black
        Me.BandedGridColumn16.AppearanceCell.Options.UseBackColor = True
        Me.BandedGridColumn16.MinWidth = 10
        Me.BandedGridColumn16.Name = "BandedGridColumn16"
        Me.BandedGridColumn16.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn16.OptionsColumn.AllowSize = False
        Me.BandedGridColumn16.OptionsColumn.FixedWidth = True
        Me.BandedGridColumn16.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn16.OptionsFilter.AllowAutoFilter = False
        Me.BandedGridColumn16.OptionsFilter.AllowFilter = False
        Me.BandedGridColumn16.Visible = True
        Me.BandedGridColumn16.Width = 10
        '
        'xgb17
        '
        Me.xgb17.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.xgb17.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        Me.xgb17.AppearanceHeader.Options.UseFont = True
        Me.xgb17.AppearanceHeader.Options.UseForeColor = True
        Me.xgb17.Caption = "gridBand17"
        Me.xgb17.Columns.Add(Me.colb17r1)
        Me.xgb17.Columns.Add(Me.colb17lp1)
        Me.xgb17.Columns.Add(Me.colb17s1)
        Me.xgb17.Columns.Add(Me.colb17i1)
        Me.xgb17.Columns.Add(Me.colb17p1)
        Me.xgb17.Columns.Add(Me.colb17o1)
        Me.xgb17.Columns.Add(Me.colb17err1)
        Me.xgb17.Columns.Add(Me.colb17ao1)
        Me.xgb17.Columns.Add(Me.BandedGridColumn17)
        Me.xgb17.Name = "xgb17"
        Me.xgb17.VisibleIndex = 17
        Me.xgb17.Width = 460
        '
        'colb17r1
        '
        Me.colb17r1.Caption = "Relation"
        Me.colb17r1.FieldName = "b17r"
        Me.colb17r1.Name = "colb17r1"
        Me.colb17r1.OptionsColumn.AllowEdit = False
        Me.colb17r1.OptionsColumn.ReadOnly = True
        Me.colb17r1.OptionsFilter.AllowAutoFilter = False
        Me.colb17r1.OptionsFilter.AllowFilter = False
        Me.colb17r1.Tag = "246"
        Me.colb17r1.Visible = True
        '
        'colb17lp1
        '
        Me.colb17lp1.Caption = "LP Total"
        Me.colb17lp1.DisplayFormat.FormatString = "n00"
        Me.colb17lp1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colb17lp1.FieldName = "b17lp"
        Me.colb17lp1.Name = "colb17lp1"
        Me.colb17lp1.OptionsColumn.AllowEdit = False
        Me.colb17lp1.OptionsColumn.ReadOnly = True
        Me.colb17lp1.OptionsFilter.AllowAutoFilter = False
        Me.colb17lp1.OptionsFilter.AllowFilter = False
        Me.colb17lp1.Tag = "347"
        Me.colb17lp1.Visible = True
        '
        'colb17s1
        '
        Me.colb17s1.Caption = "Propability"
        Me.colb17s1.FieldName = "b17s"
        Me.colb17s1.Name = "colb17s1"
        Me.colb17s1.OptionsColumn.AllowEdit = False
        Me.colb17s1.OptionsColumn.ReadOnly = True
        Me.colb17s1.OptionsFilter.AllowAutoFilter = False
        Me.colb17s1.OptionsFilter.AllowFilter = False
        Me.colb17s1.Tag = "247"
        Me.colb17s1.Visible = True
        '
        'colb17i1
        '
        Me.colb17i1.Caption = "Total P"
        Me.colb17i1.FieldName = "b17i"
        Me.colb17i1.Name = "colb17i1"
        Me.colb17i1.OptionsColumn.AllowEdit = False
        Me.colb17i1.OptionsColumn.ReadOnly = True
        Me.colb17i1.OptionsFilter.AllowAutoFilter = False
        Me.colb17i1.OptionsFilter.AllowFilter = False
        Me.colb17i1.Tag = "248"
        '
        'colb17p1
        '
        Me.colb17p1.Caption = "LP Sum"
        Me.colb17p1.FieldName = "b17p"
        Me.colb17p1.Name = "colb17p1"
        Me.colb17p1.OptionsColumn.AllowEdit = False
        Me.colb17p1.OptionsColumn.ReadOnly = True
        Me.colb17p1.OptionsFilter.AllowAutoFilter = False
        Me.colb17p1.OptionsFilter.AllowFilter = False
        '
        'colb17o1
        '
        Me.colb17o1.Caption = "First"
        Me.colb17o1.FieldName = "b17o"
        Me.colb17o1.Name = "colb17o1"
        Me.colb17o1.OptionsColumn.AllowEdit = False
        Me.colb17o1.OptionsColumn.ReadOnly = True
        Me.colb17o1.OptionsFilter.AllowAutoFilter = False
        Me.colb17o1.OptionsFilter.AllowFilter = False
        Me.colb17o1.Tag = "249"
        Me.colb17o1.Visible = True
        '
        'colb17err1
        '
        Me.colb17err1.Caption = "Error"
        Me.colb17err1.FieldName = "b17err"
        Me.colb17err1.Name = "colb17err1"
        Me.colb17err1.OptionsColumn.AllowEdit = False
        Me.colb17err1.OptionsColumn.ReadOnly = True
        Me.colb17err1.OptionsFilter.AllowAutoFilter = False
        Me.colb17err1.OptionsFilter.AllowFilter = False
        Me.colb17err1.Tag = "250"
        Me.colb17err1.Visible = True
        '
        'colb17ao1
        '
        Me.colb17ao1.Caption = "Choice"
        Me.colb17ao1.FieldName = "b17ao"
        Me.colb17ao1.Name = "colb17ao1"
        Me.colb17ao1.OptionsColumn.AllowEdit = False
        Me.colb17ao1.OptionsColumn.ReadOnly = True
        Me.colb17ao1.OptionsFilter.AllowAutoFilter = False
        Me.colb17ao1.OptionsFilter.AllowFilter = False
        Me.colb17ao1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom)})
        Me.colb17ao1.Tag = "251"
        Me.colb17ao1.Visible = True
        '
        'BandedGridColumn17
        '
        Me.BandedGridColumn17.AppearanceCell.BackColor = System.Drawing.Color.Black
        Me.BandedGridColumn17.AppearanceCell.Options.UseBackColor = True
        Me.BandedGridColumn17.MinWidth = 10
        Me.BandedGridColumn17.Name = "BandedGridColumn17"
        Me.BandedGridColumn17.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn17.OptionsColumn.AllowSize = False
        Me.BandedGridColumn17.OptionsColumn.FixedWidth = True
        Me.BandedGridColumn17.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn17.OptionsFilter.AllowAutoFilter = False
        Me.BandedGridColumn17.OptionsFilter.AllowFilter = False
        Me.BandedGridColumn17.Visible = True
        Me.BandedGridColumn17.Width = 10
        '
        'xgb18
        '
        Me.xgb18.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.xgb18.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        Me.xgb18.AppearanceHeader.Options.UseFont = True
        Me.xgb18.AppearanceHeader.Options.UseForeColor = True
        Me.xgb18.Caption = "gridBand18"
        Me.xgb18.Columns.Add(Me.colb18r1)
        Me.xgb18.Columns.Add(Me.colb18lp1)
        Me.xgb18.Columns.Add(Me.colb18s1)
        Me.xgb18.Columns.Add(Me.colb18i1)
        Me.xgb18.Columns.Add(Me.colb18p1)
        Me.xgb18.Columns.Add(Me.colb18o1)
        Me.xgb18.Columns.Add(Me.colb18err1)
        Me.xgb18.Columns.Add(Me.colb18ao1)
        Me.xgb18.Columns.Add(Me.BandedGridColumn18)
        Me.xgb18.Name = "xgb18"
        Me.xgb18.VisibleIndex = 18
        Me.xgb18.Width = 460
        '
        'colb18r1
        '
        Me.colb18r1.Caption = "Relation"
        Me.colb18r1.FieldName = "b18r"
        Me.colb18r1.Name = "colb18r1"
        Me.colb18r1.OptionsColumn.AllowEdit = False
        Me.colb18r1.OptionsColumn.ReadOnly = True
        Me.colb18r1.OptionsFilter.AllowAutoFilter = False
        Me.colb18r1.OptionsFilter.AllowFilter = False
        Me.colb18r1.Tag = "246"
        Me.colb18r1.Visible = True
        '
        'colb18lp1
        '
        Me.colb18lp1.Caption = "LP Total"
        Me.colb18lp1.DisplayFormat.FormatString = "n00"
        Me.colb18lp1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colb18lp1.FieldName = "b18lp"
        Me.colb18lp1.Name = "colb18lp1"
        Me.colb18lp1.OptionsColumn.AllowEdit = False
        Me.colb18lp1.OptionsColumn.ReadOnly = True
        Me.colb18lp1.OptionsFilter.AllowAutoFilter = False
        Me.colb18lp1.OptionsFilter.AllowFilter = False
        Me.colb18lp1.Tag = "347"
        Me.colb18lp1.Visible = True
        '
        'colb18s1
        '
        Me.colb18s1.Caption = "Propability"
        Me.colb18s1.FieldName = "b18s"
        Me.colb18s1.Name = "colb18s1"
        Me.colb18s1.OptionsColumn.AllowEdit = False
        Me.colb18s1.OptionsColumn.ReadOnly = True
        Me.colb18s1.OptionsFilter.AllowAutoFilter = False
        Me.colb18s1.OptionsFilter.AllowFilter = False
        Me.colb18s1.Tag = "247"
        Me.colb18s1.Visible = True
        '
        'colb18i1
        '
        Me.colb18i1.Caption = "Total P"
        Me.colb18i1.FieldName = "b18i"
        Me.colb18i1.Name = "colb18i1"
        Me.colb18i1.OptionsColumn.AllowEdit = False
        Me.colb18i1.OptionsColumn.ReadOnly = True
        Me.colb18i1.OptionsFilter.AllowAutoFilter = False
        Me.colb18i1.OptionsFilter.AllowFilter = False
        Me.colb18i1.Tag = "248"
        '
        'colb18p1
        '
        Me.colb18p1.Caption = "LP Sum"
        Me.colb18p1.FieldName = "b18p"
        Me.colb18p1.Name = "colb18p1"
        Me.colb18p1.OptionsColumn.AllowEdit = False
        Me.colb18p1.OptionsColumn.ReadOnly = True
        Me.colb18p1.OptionsFilter.AllowAutoFilter = False
        Me.colb18p1.OptionsFilter.AllowFilter = False
        '
        'colb18o1
        '
        Me.colb18o1.Caption = "First"
        Me.colb18o1.FieldName = "b18o"
        Me.colb18o1.Name = "colb18o1"
        Me.colb18o1.OptionsColumn.AllowEdit = False
        Me.colb18o1.OptionsColumn.ReadOnly = True
        Me.colb18o1.OptionsFilter.AllowAutoFilter = False
        Me.colb18o1.OptionsFilter.AllowFilter = False
        Me.colb18o1.Tag = "249"
        Me.colb18o1.Visible = True
        '
        'colb18err1
        '
        Me.colb18err1.Caption = "Error"
        Me.colb18err1.FieldName = "b18err"
        Me.colb18err1.Name = "colb18err1"
        Me.colb18err1.OptionsColumn.AllowEdit = False
        Me.colb18err1.OptionsColumn.ReadOnly = True
        Me.colb18err1.OptionsFilter.AllowAutoFilter = False
        Me.colb18err1.OptionsFilter.AllowFilter = False
        Me.colb18err1.Tag = "250"
        Me.colb18err1.Visible = True
        '
        'colb18ao1
        '
        Me.colb18ao1.Caption = "Choice"
        Me.colb18ao1.FieldName = "b18ao"
        Me.colb18ao1.Name = "colb18ao1"
        Me.colb18ao1.OptionsColumn.AllowEdit = False
        Me.colb18ao1.OptionsColumn.ReadOnly = True
        Me.colb18ao1.OptionsFilter.AllowAutoFilter = False
        Me.colb18ao1.OptionsFilter.AllowFilter = False
        Me.colb18ao1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom)})
        Me.colb18ao1.Tag = "251"
        Me.colb18ao1.Visible = True
        '
        'BandedGridColumn18
        '
        Me.BandedGridColumn18.AppearanceCell.BackColor = System.Drawing.Color.Black
        Me.BandedGridColumn18.AppearanceCell.Options.UseBackColor = True
        Me.BandedGridColumn18.MinWidth = 10
        Me.BandedGridColumn18.Name = "BandedGridColumn18"
        Me.BandedGridColumn18.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn18.OptionsColumn.AllowSize = False
        Me.BandedGridColumn18.OptionsColumn.FixedWidth = True
        Me.BandedGridColumn18.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn18.OptionsFilter.AllowAutoFilter = False
        Me.BandedGridColumn18.OptionsFilter.AllowFilter = False
        Me.BandedGridColumn18.Visible = True
        Me.BandedGridColumn18.Width = 10
        '
        'xgb19
        '
        Me.xgb19.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.xgb19.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        Me.xgb19.AppearanceHeader.Options.UseFont = True
        Me.xgb19.AppearanceHeader.Options.UseForeColor = True
        Me.xgb19.Caption = "gridBand19"
        Me.xgb19.Columns.Add(Me.colb19r1)
        Me.xgb19.Columns.Add(Me.colb19lp1)
        Me.xgb19.Columns.Add(Me.colb19s1)
        Me.xgb19.Columns.Add(Me.colb19i1)
        Me.xgb19.Columns.Add(Me.colb19p1)
        Me.xgb19.Columns.Add(Me.colb19o1)
        Me.xgb19.Columns.Add(Me.colb19err1)
        Me.xgb19.Columns.Add(Me.colb19ao1)
        Me.xgb19.Columns.Add(Me.BandedGridColumn19)
        Me.xgb19.Name = "xgb19"
        Me.xgb19.VisibleIndex = 19
        Me.xgb19.Width = 460
        '
        'colb19r1
        '
        Me.colb19r1.Caption = "Relation"
        Me.colb19r1.FieldName = "b19r"
        Me.colb19r1.Name = "colb19r1"
        Me.colb19r1.OptionsColumn.AllowEdit = False
        Me.colb19r1.OptionsColumn.ReadOnly = True
        Me.colb19r1.OptionsFilter.AllowAutoFilter = False
        Me.colb19r1.OptionsFilter.AllowFilter = False
        Me.colb19r1.Tag = "246"
        Me.colb19r1.Visible = True
        '
        'colb19lp1
        '
        Me.colb19lp1.Caption = "LP Total"
        Me.colb19lp1.DisplayFormat.FormatString = "n00"
        Me.colb19lp1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colb19lp1.FieldName = "b19lp"
        Me.colb19lp1.Name = "colb19lp1"
        Me.colb19lp1.OptionsColumn.AllowEdit = False
        Me.colb19lp1.OptionsColumn.ReadOnly = True
        Me.colb19lp1.OptionsFilter.AllowAutoFilter = False
        Me.colb19lp1.OptionsFilter.AllowFilter = False
        Me.colb19lp1.Tag = "347"
        Me.colb19lp1.Visible = True
        '
        'colb19s1
        '
        Me.colb19s1.Caption = "Propability"
        Me.colb19s1.FieldName = "b19s"
        Me.colb19s1.Name = "colb19s1"
        Me.colb19s1.OptionsColumn.AllowEdit = False
        Me.colb19s1.OptionsColumn.ReadOnly = True
        Me.colb19s1.OptionsFilter.AllowAutoFilter = False
        Me.colb19s1.OptionsFilter.AllowFilter = False
        Me.colb19s1.Tag = "247"
        Me.colb19s1.Visible = True
        '
        'colb19i1
        '
        Me.colb19i1.Caption = "Total P"
        Me.colb19i1.FieldName = "b19i"
        Me.colb19i1.Name = "colb19i1"
        Me.colb19i1.OptionsColumn.AllowEdit = False
        Me.colb19i1.OptionsColumn.ReadOnly = True
        Me.colb19i1.OptionsFilter.AllowAutoFilter = False
        Me.colb19i1.OptionsFilter.AllowFilter = False
        Me.colb19i1.Tag = "248"
        '
        'colb19p1
        '
        Me.colb19p1.Caption = "LP Sum"
        Me.colb19p1.FieldName = "b19p"
        Me.colb19p1.Name = "colb19p1"
        Me.colb19p1.OptionsColumn.AllowEdit = False
        Me.colb19p1.OptionsColumn.ReadOnly = True
        Me.colb19p1.OptionsFilter.AllowAutoFilter = False
        Me.colb19p1.OptionsFilter.AllowFilter = False
        '
        'colb19o1
        '
        Me.colb19o1.Caption = "First"
        Me.colb19o1.FieldName = "b19o"
        Me.colb19o1.Name = "colb19o1"
        Me.colb19o1.OptionsColumn.AllowEdit = False
        Me.colb19o1.OptionsColumn.ReadOnly = True
        Me.colb19o1.OptionsFilter.AllowAutoFilter = False
        Me.colb19o1.OptionsFilter.AllowFilter = False
        Me.colb19o1.Tag = "249"
        Me.colb19o1.Visible = True
        '
        'colb19err1
        '
        Me.colb19err1.Caption = "Error"
        Me.colb19err1.FieldName = "b19err"
        Me.colb19err1.Name = "colb19err1"
        Me.colb19err1.OptionsColumn.AllowEdit = False
        Me.colb19err1.OptionsColumn.ReadOnly = True
        Me.colb19err1.OptionsFilter.AllowAutoFilter = False
        Me.colb19err1.OptionsFilter.AllowFilter = False
        Me.colb19err1.Tag = "250"
        Me.colb19err1.Visible = True
        '
        'colb19ao1
        '
        Me.colb19ao1.Caption = "Choice"
        Me.colb19ao1.FieldName = "b19ao"
        Me.colb19ao1.Name = "colb19ao1"
        Me.colb19ao1.OptionsColumn.AllowEdit = False
        Me.colb19ao1.OptionsColumn.ReadOnly = True
        Me.colb19ao1.OptionsFilter.AllowAutoFilter = False
        Me.colb19ao1.OptionsFilter.AllowFilter = False
        Me.colb19ao1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom)})
        Me.colb19ao1.Tag = "251"
        Me.colb19ao1.Visible = True
        '
        'BandedGridColumn19
        '
        Me.BandedGridColumn19.AppearanceCell.BackColor = System.Drawing.Color.Black
        Me.BandedGridColumn19.AppearanceCell.Options.UseBackColor = True
        Me.BandedGridColumn19.MinWidth = 10
        Me.BandedGridColumn19.Name = "BandedGridColumn19"
        Me.BandedGridColumn19.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn19.OptionsColumn.AllowSize = False
        Me.BandedGridColumn19.OptionsColumn.FixedWidth = True
        Me.BandedGridColumn19.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn19.OptionsFilter.AllowAutoFilter = False
        Me.BandedGridColumn19.OptionsFilter.AllowFilter = False
        Me.BandedGridColumn19.Visible = True
        Me.BandedGridColumn19.Width = 10
        '
        'xgb20
        '
        Me.xgb20.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.xgb20.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        Me.xgb20.AppearanceHeader.Options.UseFont = True
        Me.xgb20.AppearanceHeader.Options.UseForeColor = True
        Me.xgb20.Caption = "gridBand20"
        Me.xgb20.Columns.Add(Me.colb20r1)
        Me.xgb20.Columns.Add(Me.colb20lp1)
        Me.xgb20.Columns.Add(Me.colb20s1)
        Me.xgb20.Columns.Add(Me.colb20i1)
        Me.xgb20.Columns.Add(Me.colb20p1)
        Me.xgb20.Columns.Add(Me.colb20o1)
        Me.xgb20.Columns.Add(Me.colb20err1)
        Me.xgb20.Columns.Add(Me.colb20ao1)
        Me.xgb20.Columns.Add(Me.BandedGridColumn20)
        Me.xgb20.Name = "xgb20"
        Me.xgb20.VisibleIndex = 20
        Me.xgb20.Width = 460
        '
        'colb20r1
        '
        Me.colb20r1.Caption = "Relation"
        Me.colb20r1.FieldName = "b20r"
        Me.colb20r1.Name = "colb20r1"
        Me.colb20r1.OptionsColumn.AllowEdit = False
        Me.colb20r1.OptionsColumn.ReadOnly = True
        Me.colb20r1.OptionsFilter.AllowAutoFilter = False
        Me.colb20r1.OptionsFilter.AllowFilter = False
        Me.colb20r1.Tag = "246"
        Me.colb20r1.Visible = True
        '
        'colb20lp1
        '
        Me.colb20lp1.Caption = "LP Total"
        Me.colb20lp1.DisplayFormat.FormatString = "n00"
        Me.colb20lp1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colb20lp1.FieldName = "b20lp"
        Me.colb20lp1.Name = "colb20lp1"
        Me.colb20lp1.OptionsColumn.AllowEdit = False
        Me.colb20lp1.OptionsColumn.ReadOnly = True
        Me.colb20lp1.OptionsFilter.AllowAutoFilter = False
        Me.colb20lp1.OptionsFilter.AllowFilter = False
        Me.colb20lp1.Tag = "347"
        Me.colb20lp1.Visible = True
        '
        'colb20s1
        '
        Me.colb20s1.Caption = "Propability"
        Me.colb20s1.FieldName = "b20s"
        Me.colb20s1.Name = "colb20s1"
        Me.colb20s1.OptionsColumn.AllowEdit = False
        Me.colb20s1.OptionsColumn.ReadOnly = True
        Me.colb20s1.OptionsFilter.AllowAutoFilter = False
        Me.colb20s1.OptionsFilter.AllowFilter = False
        Me.colb20s1.Tag = "247"
        Me.colb20s1.Visible = True
        '
        'colb20i1
        '
        Me.colb20i1.Caption = "Total P"
        Me.colb20i1.FieldName = "b20i"
        Me.colb20i1.Name = "colb20i1"
        Me.colb20i1.OptionsColumn.AllowEdit = False
        Me.colb20i1.OptionsColumn.ReadOnly = True
        Me.colb20i1.OptionsFilter.AllowAutoFilter = False
        Me.colb20i1.OptionsFilter.AllowFilter = False
        Me.colb20i1.Tag = "248"
        '
        'colb20p1
        '
        Me.colb20p1.Caption = "LP Sum"
        Me.colb20p1.FieldName = "b20p"
        Me.colb20p1.Name = "colb20p1"
        Me.colb20p1.OptionsColumn.AllowEdit = False
        Me.colb20p1.OptionsColumn.ReadOnly = True
        Me.colb20p1.OptionsFilter.AllowAutoFilter = False
        Me.colb20p1.OptionsFilter.AllowFilter = False
        '
        'colb20o1
        '
        Me.colb20o1.Caption = "First"
        Me.colb20o1.FieldName = "b20o"
        Me.colb20o1.Name = "colb20o1"
        Me.colb20o1.OptionsColumn.AllowEdit = False
        Me.colb20o1.OptionsColumn.ReadOnly = True
        Me.colb20o1.OptionsFilter.AllowAutoFilter = False
        Me.colb20o1.OptionsFilter.AllowFilter = False
        Me.colb20o1.Tag = "249"
        Me.colb20o1.Visible = True
        '
        'colb20err1
        '
        Me.colb20err1.Caption = "Error"
        Me.colb20err1.FieldName = "b20err"
        Me.colb20err1.Name = "colb20err1"
        Me.colb20err1.OptionsColumn.AllowEdit = False
        Me.colb20err1.OptionsColumn.ReadOnly = True
        Me.colb20err1.OptionsFilter.AllowAutoFilter = False
        Me.colb20err1.OptionsFilter.AllowFilter = False
        Me.colb20err1.Tag = "250"
        Me.colb20err1.Visible = True
        '
        'colb20ao1
        '
        Me.colb20ao1.Caption = "Choice"
        Me.colb20ao1.FieldName = "b20ao"
        Me.colb20ao1.Name = "colb20ao1"
        Me.colb20ao1.OptionsColumn.AllowEdit = False
        Me.colb20ao1.OptionsColumn.ReadOnly = True
        Me.colb20ao1.OptionsFilter.AllowAutoFilter = False
        Me.colb20ao1.OptionsFilter.AllowFilter = False
    End Sub
End Class
