Partial Public Class xfrmPolicyRunTable
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        colb8s1.OptionsColumn.AllowEdit = False
        colb8s1.OptionsColumn.ReadOnly = True
        colb8s1.OptionsFilter.AllowAutoFilter = False
        colb8s1.OptionsFilter.AllowFilter = False
        colb8s1.Tag = "247"
        colb8s1.Visible = True
        colb8i1.Caption = "Total P"
        colb8i1.FieldName = "b8i"
        colb8i1.Name = "colb8i1"
        colb8i1.OptionsColumn.AllowEdit = False
        colb8i1.OptionsColumn.ReadOnly = True
        colb8i1.OptionsFilter.AllowAutoFilter = False
        colb8i1.OptionsFilter.AllowFilter = False
        colb8i1.Tag = "248"
        colb8p1.Caption = "LP Sum"
        colb8p1.FieldName = "b8p"
        colb8p1.Name = "colb8p1"
        colb8p1.OptionsColumn.AllowEdit = False
        colb8p1.OptionsColumn.ReadOnly = True
        colb8p1.OptionsFilter.AllowAutoFilter = False
        colb8p1.OptionsFilter.AllowFilter = False
        colb8o1.Caption = "First"
        colb8o1.FieldName = "b8o"
        colb8o1.Name = "colb8o1"
        colb8o1.OptionsColumn.AllowEdit = False
        colb8o1.OptionsColumn.ReadOnly = True
        colb8o1.OptionsFilter.AllowAutoFilter = False
        colb8o1.OptionsFilter.AllowFilter = False
        colb8o1.Tag = "249"
        colb8o1.Visible = True
        colb8err1.Caption = "Error"
        colb8err1.FieldName = "b8err"
        colb8err1.Name = "colb8err1"
        colb8err1.OptionsColumn.AllowEdit = False
        colb8err1.OptionsColumn.ReadOnly = True
        colb8err1.OptionsFilter.AllowAutoFilter = False
        colb8err1.OptionsFilter.AllowFilter = False
        colb8err1.Tag = "250"
        colb8err1.Visible = True
        colb8ao1.Caption = "Choice"
        colb8ao1.FieldName = "b8ao"
        colb8ao1.Name = "colb8ao1"
        colb8ao1.OptionsColumn.AllowEdit = False
        colb8ao1.OptionsColumn.ReadOnly = True
        colb8ao1.OptionsFilter.AllowAutoFilter = False
        colb8ao1.OptionsFilter.AllowFilter = False
        colb8ao1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom)})
        colb8ao1.Tag = "251"
        colb8ao1.Visible = True
        BandedGridColumn8.AppearanceCell.BackColor = System.Drawing.Color.Black
        BandedGridColumn8.AppearanceCell.Options.UseBackColor = True
        BandedGridColumn8.MinWidth = 10
        BandedGridColumn8.Name = "BandedGridColumn8"
        BandedGridColumn8.OptionsColumn.AllowEdit = False
        BandedGridColumn8.OptionsColumn.AllowSize = False
        BandedGridColumn8.OptionsColumn.FixedWidth = True
        BandedGridColumn8.OptionsColumn.ReadOnly = True
        BandedGridColumn8.OptionsFilter.AllowAutoFilter = False
        BandedGridColumn8.OptionsFilter.AllowFilter = False
        BandedGridColumn8.Visible = True
        BandedGridColumn8.Width = 10
        xgb9.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        xgb9.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        xgb9.AppearanceHeader.Options.UseFont = True
        xgb9.AppearanceHeader.Options.UseForeColor = True
        xgb9.Caption = "gridBand9"
        xgb9.Columns.Add(colb9r1)
        xgb9.Columns.Add(colb9lp1)
        xgb9.Columns.Add(colb9s1)
        xgb9.Columns.Add(colb9i1)
        xgb9.Columns.Add(colb9p1)
        xgb9.Columns.Add(colb9o1)
        xgb9.Columns.Add(colb9err1)
        xgb9.Columns.Add(colb9ao1)
        xgb9.Columns.Add(BandedGridColumn9)
        xgb9.Name = "xgb9"
        xgb9.VisibleIndex = 9
        xgb9.Width = 460
        colb9r1.Caption = "Relation"
        colb9r1.FieldName = "b9r"
        colb9r1.Name = "colb9r1"
        colb9r1.OptionsColumn.AllowEdit = False
        colb9r1.OptionsColumn.ReadOnly = True
        colb9r1.OptionsFilter.AllowAutoFilter = False
        colb9r1.OptionsFilter.AllowFilter = False
        colb9r1.Tag = "246"
        colb9r1.Visible = True
        colb9lp1.Caption = "LP Total"
        colb9lp1.DisplayFormat.FormatString = "n00"
        colb9lp1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colb9lp1.FieldName = "b9lp"
        colb9lp1.Name = "colb9lp1"
        colb9lp1.OptionsColumn.AllowEdit = False
        colb9lp1.OptionsColumn.ReadOnly = True
        colb9lp1.OptionsFilter.AllowAutoFilter = False
        colb9lp1.OptionsFilter.AllowFilter = False
        colb9lp1.Tag = "347"
        colb9lp1.Visible = True
        colb9s1.Caption = "Propability"
        colb9s1.FieldName = "b9s"
        colb9s1.Name = "colb9s1"
        colb9s1.OptionsColumn.AllowEdit = False
        colb9s1.OptionsColumn.ReadOnly = True
        colb9s1.OptionsFilter.AllowAutoFilter = False
        colb9s1.OptionsFilter.AllowFilter = False
        colb9s1.Tag = "247"
        colb9s1.Visible = True
        colb9i1.Caption = "Total P"
        colb9i1.FieldName = "b9i"
        colb9i1.Name = "colb9i1"
        colb9i1.OptionsColumn.AllowEdit = False
        colb9i1.OptionsColumn.ReadOnly = True
        colb9i1.OptionsFilter.AllowAutoFilter = False
        colb9i1.OptionsFilter.AllowFilter = False
        colb9i1.Tag = "248"
        colb9p1.Caption = "LP Sum"
        colb9p1.FieldName = "b9p"
        colb9p1.Name = "colb9p1"
        colb9p1.OptionsColumn.AllowEdit = False
        colb9p1.OptionsColumn.ReadOnly = True
        colb9p1.OptionsFilter.AllowAutoFilter = False
        colb9p1.OptionsFilter.AllowFilter = False
        colb9o1.Caption = "First"
        colb9o1.FieldName = "b9o"
        colb9o1.Name = "colb9o1"
        colb9o1.OptionsColumn.AllowEdit = False
        colb9o1.OptionsColumn.ReadOnly = True
        colb9o1.OptionsFilter.AllowAutoFilter = False
        colb9o1.OptionsFilter.AllowFilter = False
        colb9o1.Tag = "249"
        colb9o1.Visible = True
        colb9err1.Caption = "Error"
        colb9err1.FieldName = "b9err"
        colb9err1.Name = "colb9err1"
        colb9err1.OptionsColumn.AllowEdit = False
        colb9err1.OptionsColumn.ReadOnly = True
        colb9err1.OptionsFilter.AllowAutoFilter = False
        colb9err1.OptionsFilter.AllowFilter = False
        colb9err1.Tag = "250"
        colb9err1.Visible = True
        colb9ao1.Caption = "Choice"
        colb9ao1.FieldName = "b9ao"
        colb9ao1.Name = "colb9ao1"
        colb9ao1.OptionsColumn.AllowEdit = False
        colb9ao1.OptionsColumn.ReadOnly = True
        colb9ao1.OptionsFilter.AllowAutoFilter = False
        colb9ao1.OptionsFilter.AllowFilter = False
        colb9ao1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom)})
        colb9ao1.Tag = "251"
        colb9ao1.Visible = True
        BandedGridColumn9.AppearanceCell.BackColor = System.Drawing.Color.Black
        BandedGridColumn9.AppearanceCell.Options.UseBackColor = True
        BandedGridColumn9.MinWidth = 10
        BandedGridColumn9.Name = "BandedGridColumn9"
        BandedGridColumn9.OptionsColumn.AllowEdit = False
        BandedGridColumn9.OptionsColumn.AllowSize = False
        BandedGridColumn9.OptionsColumn.FixedWidth = True
        BandedGridColumn9.OptionsColumn.ReadOnly = True
        BandedGridColumn9.OptionsFilter.AllowAutoFilter = False
        BandedGridColumn9.OptionsFilter.AllowFilter = False
        BandedGridColumn9.Visible = True
        BandedGridColumn9.Width = 10
        xgb10.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        xgb10.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        xgb10.AppearanceHeader.Options.UseFont = True
        xgb10.AppearanceHeader.Options.UseForeColor = True
        xgb10.Caption = "gridBand10"
        xgb10.Columns.Add(colb10r1)
        xgb10.Columns.Add(colb10lp1)
        xgb10.Columns.Add(colb10s1)
        xgb10.Columns.Add(colb10i1)
        xgb10.Columns.Add(colb10p1)
        xgb10.Columns.Add(colb10o1)
        xgb10.Columns.Add(colb10err1)
        xgb10.Columns.Add(colb10ao1)
        xgb10.Columns.Add(BandedGridColumn10)
        xgb10.Name = "xgb10"
        xgb10.VisibleIndex = 10
        xgb10.Width = 460
        colb10r1.Caption = "Relation"
        colb10r1.FieldName = "b10r"
        colb10r1.Name = "colb10r1"
        colb10r1.OptionsColumn.AllowEdit = False
        colb10r1.OptionsColumn.ReadOnly = True
        colb10r1.OptionsFilter.AllowAutoFilter = False
        colb10r1.OptionsFilter.AllowFilter = False
        colb10r1.Tag = "246"
        colb10r1.Visible = True
        colb10lp1.Caption = "LP Total"
        colb10lp1.DisplayFormat.FormatString = "n00"
        colb10lp1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colb10lp1.FieldName = "b10lp"
        colb10lp1.Name = "colb10lp1"
        colb10lp1.OptionsColumn.AllowEdit = False
        colb10lp1.OptionsColumn.ReadOnly = True
        colb10lp1.OptionsFilter.AllowAutoFilter = False
        colb10lp1.OptionsFilter.AllowFilter = False
        colb10lp1.Tag = "347"
        colb10lp1.Visible = True
        colb10s1.Caption = "Propability"
        colb10s1.FieldName = "b10s"
        colb10s1.Name = "colb10s1"
        colb10s1.OptionsColumn.AllowEdit = False
        colb10s1.OptionsColumn.ReadOnly = True
        colb10s1.OptionsFilter.AllowAutoFilter = False
        colb10s1.OptionsFilter.AllowFilter = False
        colb10s1.Tag = "247"
        colb10s1.Visible = True
        colb10i1.Caption = "Total P"
        colb10i1.FieldName = "b10i"
        colb10i1.Name = "colb10i1"
        colb10i1.OptionsColumn.AllowEdit = False
        colb10i1.OptionsColumn.ReadOnly = True
        colb10i1.OptionsFilter.AllowAutoFilter = False
        colb10i1.OptionsFilter.AllowFilter = False
        colb10i1.Tag = "248"
        colb10p1.Caption = "LP Sum"
        colb10p1.FieldName = "b10p"
        colb10p1.Name = "colb10p1"
        colb10p1.OptionsColumn.AllowEdit = False
        colb10p1.OptionsColumn.ReadOnly = True
        colb10p1.OptionsFilter.AllowAutoFilter = False
        colb10p1.OptionsFilter.AllowFilter = False
        colb10o1.Caption = "First"
        colb10o1.FieldName = "b10o"
        colb10o1.Name = "colb10o1"
        colb10o1.OptionsColumn.AllowEdit = False
        colb10o1.OptionsColumn.ReadOnly = True
        colb10o1.OptionsFilter.AllowAutoFilter = False
        colb10o1.OptionsFilter.AllowFilter = False
        colb10o1.Tag = "249"
        colb10o1.Visible = True
        colb10err1.Caption = "Error"
        colb10err1.FieldName = "b10err"
        colb10err1.Name = "colb10err1"
        colb10err1.OptionsColumn.AllowEdit = False
        colb10err1.OptionsColumn.ReadOnly = True
        colb10err1.OptionsFilter.AllowAutoFilter = False
        colb10err1.OptionsFilter.AllowFilter = False
        colb10err1.Tag = "250"
        colb10err1.Visible = True
        colb10ao1.Caption = "Choice"
        colb10ao1.FieldName = "b10ao"
        colb10ao1.Name = "colb10ao1"
        colb10ao1.OptionsColumn.AllowEdit = False
        colb10ao1.OptionsColumn.ReadOnly = True
        colb10ao1.OptionsFilter.AllowAutoFilter = False
        colb10ao1.OptionsFilter.AllowFilter = False
        colb10ao1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom)})
        colb10ao1.Tag = "251"
        colb10ao1.Visible = True
        BandedGridColumn10.AppearanceCell.BackColor = System.Drawing.Color.Black
        BandedGridColumn10.AppearanceCell.Options.UseBackColor = True
        BandedGridColumn10.MinWidth = 10
        BandedGridColumn10.Name = "BandedGridColumn10"
        BandedGridColumn10.OptionsColumn.AllowEdit = False
        BandedGridColumn10.OptionsColumn.AllowSize = False
        BandedGridColumn10.OptionsColumn.FixedWidth = True
        BandedGridColumn10.OptionsColumn.ReadOnly = True
        BandedGridColumn10.OptionsFilter.AllowAutoFilter = False
        BandedGridColumn10.OptionsFilter.AllowFilter = False
        BandedGridColumn10.Visible = True
        BandedGridColumn10.Width = 10
        xgb11.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        xgb11.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        xgb11.AppearanceHeader.Options.UseFont = True
        xgb11.AppearanceHeader.Options.UseForeColor = True
        xgb11.Caption = "gridBand11"
        xgb11.Columns.Add(colb11r1)
        xgb11.Columns.Add(colb11lp1)
        xgb11.Columns.Add(colb11s1)
        xgb11.Columns.Add(colb11i1)
        xgb11.Columns.Add(colb11p1)
        xgb11.Columns.Add(colb11o1)
        xgb11.Columns.Add(colb11err1)
        xgb11.Columns.Add(colb11ao1)
        xgb11.Columns.Add(BandedGridColumn11)
        xgb11.Name = "xgb11"
        xgb11.VisibleIndex = 11
        xgb11.Width = 460
        colb11r1.Caption = "Relation"
        colb11r1.FieldName = "b11r"
        colb11r1.Name = "colb11r1"
        colb11r1.OptionsColumn.AllowEdit = False
        colb11r1.OptionsColumn.ReadOnly = True
        colb11r1.OptionsFilter.AllowAutoFilter = False
        colb11r1.OptionsFilter.AllowFilter = False
        colb11r1.Tag = "246"
        colb11r1.Visible = True
        colb11lp1.Caption = "LP Total"
        colb11lp1.DisplayFormat.FormatString = "n00"
        colb11lp1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colb11lp1.FieldName = "b11lp"
        colb11lp1.Name = "colb11lp1"
        colb11lp1.OptionsColumn.AllowEdit = False
        colb11lp1.OptionsColumn.ReadOnly = True
        colb11lp1.OptionsFilter.AllowAutoFilter = False
        colb11lp1.OptionsFilter.AllowFilter = False
        colb11lp1.Tag = "347"
        colb11lp1.Visible = True
        colb11s1.Caption = "Propability"
        colb11s1.FieldName = "b11s"
        colb11s1.Name = "colb11s1"
        colb11s1.OptionsColumn.AllowEdit = False
        colb11s1.OptionsColumn.ReadOnly = True
        colb11s1.OptionsFilter.AllowAutoFilter = False
        colb11s1.OptionsFilter.AllowFilter = False
        colb11s1.Tag = "247"
        colb11s1.Visible = True
        colb11i1.Caption = "Total P"
        colb11i1.FieldName = "b11i"
        colb11i1.Name = "colb11i1"
        colb11i1.OptionsColumn.AllowEdit = False
        colb11i1.OptionsColumn.ReadOnly = True
        colb11i1.OptionsFilter.AllowAutoFilter = False
        colb11i1.OptionsFilter.AllowFilter = False
        colb11i1.Tag = "248"
        colb11p1.Caption = "LP Sum"
        colb11p1.FieldName = "b11p"
        colb11p1.Name = "colb11p1"
        colb11p1.OptionsColumn.AllowEdit = False
        colb11p1.OptionsColumn.ReadOnly = True
        colb11p1.OptionsFilter.AllowAutoFilter = False
        colb11p1.OptionsFilter.AllowFilter = False
        colb11o1.Caption = "First"
        colb11o1.FieldName = "b11o"
        colb11o1.Name = "colb11o1"
        colb11o1.OptionsColumn.AllowEdit = False
        colb11o1.OptionsColumn.ReadOnly = True
        colb11o1.OptionsFilter.AllowAutoFilter = False
        colb11o1.OptionsFilter.AllowFilter = False
        colb11o1.Tag = "249"
        colb11o1.Visible = True
        colb11err1.Caption = "Error"
        colb11err1.FieldName = "b11err"
        colb11err1.Name = "colb11err1"
        colb11err1.OptionsColumn.AllowEdit = False
        colb11err1.OptionsColumn.ReadOnly = True
        colb11err1.OptionsFilter.AllowAutoFilter = False
        colb11err1.OptionsFilter.AllowFilter = False
        colb11err1.Tag = "250"
        colb11err1.Visible = True
        colb11ao1.Caption = "Choice"
        colb11ao1.FieldName = "b11ao"
        colb11ao1.Name = "colb11ao1"
        colb11ao1.OptionsColumn.AllowEdit = False
        colb11ao1.OptionsColumn.ReadOnly = True
        colb11ao1.OptionsFilter.AllowAutoFilter = False
        colb11ao1.OptionsFilter.AllowFilter = False
        colb11ao1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom)})
        colb11ao1.Tag = "251"
        colb11ao1.Visible = True
        BandedGridColumn11.AppearanceCell.BackColor = System.Drawing.Color.Black
        BandedGridColumn11.AppearanceCell.Options.UseBackColor = True
        BandedGridColumn11.MinWidth = 10
        BandedGridColumn11.Name = "BandedGridColumn11"
        BandedGridColumn11.OptionsColumn.AllowEdit = False
        BandedGridColumn11.OptionsColumn.AllowSize = False
        BandedGridColumn11.OptionsColumn.FixedWidth = True
        BandedGridColumn11.OptionsColumn.ReadOnly = True
        BandedGridColumn11.OptionsFilter.AllowAutoFilter = False
        BandedGridColumn11.OptionsFilter.AllowFilter = False
        BandedGridColumn11.Visible = True
        BandedGridColumn11.Width = 10
        xgb12.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        xgb12.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        xgb12.AppearanceHeader.Options.UseFont = True
        xgb12.AppearanceHeader.Options.UseForeColor = True
        xgb12.Caption = "gridBand12"
        xgb12.Columns.Add(colb12r1)
        xgb12.Columns.Add(colb12lp1)
        xgb12.Columns.Add(colb12s1)
        xgb12.Columns.Add(colb12i1)
        xgb12.Columns.Add(colb12p1)
        xgb12.Columns.Add(colb12o1)
        xgb12.Columns.Add(colb12err1)
        xgb12.Columns.Add(colb12ao1)
        xgb12.Columns.Add(BandedGridColumn12)
        xgb12.Name = "xgb12"
        xgb12.VisibleIndex = 12
        xgb12.Width = 460
        colb12r1.Caption = "Relation"
        colb12r1.FieldName = "b12r"
        colb12r1.Name = "colb12r1"
        colb12r1.OptionsColumn.AllowEdit = False
        colb12r1.OptionsColumn.ReadOnly = True
        colb12r1.OptionsFilter.AllowAutoFilter = False
        colb12r1.OptionsFilter.AllowFilter = False
        colb12r1.Tag = "246"
        colb12r1.Visible = True
        colb12lp1.Caption = "LP Total"
        colb12lp1.DisplayFormat.FormatString = "n00"
        colb12lp1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colb12lp1.FieldName = "b12lp"
        colb12lp1.Name = "colb12lp1"
        colb12lp1.OptionsColumn.AllowEdit = False
        colb12lp1.OptionsColumn.ReadOnly = True
        colb12lp1.OptionsFilter.AllowAutoFilter = False
        colb12lp1.OptionsFilter.AllowFilter = False
        colb12lp1.Tag = "347"
        colb12lp1.Visible = True
        colb12s1.Caption = "Propability"
        colb12s1.FieldName = "b12s"
        colb12s1.Name = "colb12s1"
        colb12s1.OptionsColumn.AllowEdit = False
        colb12s1.OptionsColumn.ReadOnly = True
        colb12s1.OptionsFilter.AllowAutoFilter = False
        colb12s1.OptionsFilter.AllowFilter = False
        colb12s1.Tag = "247"
        colb12s1.Visible = True
        colb12i1.Caption = "Total P"
        colb12i1.FieldName = "b12i"
        colb12i1.Name = "colb12i1"
        colb12i1.OptionsColumn.AllowEdit = False
        colb12i1.OptionsColumn.ReadOnly = True
        colb12i1.OptionsFilter.AllowAutoFilter = False
        colb12i1.OptionsFilter.AllowFilter = False
        colb12i1.Tag = "248"
        colb12p1.Caption = "LP Sum"
        colb12p1.FieldName = "b12p"
        colb12p1.Name = "colb12p1"
        colb12p1.OptionsColumn.AllowEdit = False
        colb12p1.OptionsColumn.ReadOnly = True
        colb12p1.OptionsFilter.AllowAutoFilter = False
        colb12p1.OptionsFilter.AllowFilter = False
        colb12o1.Caption = "First"
        colb12o1.FieldName = "b12o"
        colb12o1.Name = "colb12o1"
        colb12o1.OptionsColumn.AllowEdit = False
        colb12o1.OptionsColumn.ReadOnly = True
        colb12o1.OptionsFilter.AllowAutoFilter = False
        colb12o1.OptionsFilter.AllowFilter = False
        colb12o1.Tag = "249"
        colb12o1.Visible = True
        colb12err1.Caption = "Error"
        colb12err1.FieldName = "b12err"
        colb12err1.Name = "colb12err1"
        colb12err1.OptionsColumn.AllowEdit = False
        colb12err1.OptionsColumn.ReadOnly = True
        colb12err1.OptionsFilter.AllowAutoFilter = False
        colb12err1.OptionsFilter.AllowFilter = False
        colb12err1.Tag = "250"
        colb12err1.Visible = True
        colb12ao1.Caption = "Choice"
        colb12ao1.FieldName = "b12ao"
        colb12ao1.Name = "colb12ao1"
        colb12ao1.OptionsColumn.AllowEdit = False
        colb12ao1.OptionsColumn.ReadOnly = True
        colb12ao1.OptionsFilter.AllowAutoFilter = False
        colb12ao1.OptionsFilter.AllowFilter = False
        colb12ao1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom)})
        colb12ao1.Tag = "251"
        colb12ao1.Visible = True
        BandedGridColumn12.AppearanceCell.BackColor = System.Drawing.Color.Black
        BandedGridColumn12.AppearanceCell.Options.UseBackColor = True
        BandedGridColumn12.MinWidth = 10
        BandedGridColumn12.Name = "BandedGridColumn12"
        BandedGridColumn12.OptionsColumn.AllowEdit = False
        BandedGridColumn12.OptionsColumn.AllowSize = False
        BandedGridColumn12.OptionsColumn.FixedWidth = True
        BandedGridColumn12.OptionsColumn.ReadOnly = True
        BandedGridColumn12.OptionsFilter.AllowAutoFilter = False
        BandedGridColumn12.OptionsFilter.AllowFilter = False
        BandedGridColumn12.Visible = True
        BandedGridColumn12.Width = 10
        xgb13.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        xgb13.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        xgb13.AppearanceHeader.Options.UseFont = True
        xgb13.AppearanceHeader.Options.UseForeColor = True
        xgb13.Caption = "gridBand13"
        xgb13.Columns.Add(colb13r1)
        xgb13.Columns.Add(colb13lp1)
        xgb13.Columns.Add(colb13s1)
        xgb13.Columns.Add(colb13i1)
        xgb13.Columns.Add(colb13p1)
        xgb13.Columns.Add(colb13o1)
        xgb13.Columns.Add(colb13err1)
        xgb13.Columns.Add(colb13ao1)
        xgb13.Columns.Add(BandedGridColumn13)
        xgb13.Name = "xgb13"
        xgb13.VisibleIndex = 13
        xgb13.Width = 460
        colb13r1.Caption = "Relation"
        colb13r1.FieldName = "b13r"
        colb13r1.Name = "colb13r1"
        colb13r1.OptionsColumn.AllowEdit = False
        colb13r1.OptionsColumn.ReadOnly = True
        colb13r1.OptionsFilter.AllowAutoFilter = False
        colb13r1.OptionsFilter.AllowFilter = False
        colb13r1.Tag = "246"
        colb13r1.Visible = True
        colb13lp1.Caption = "LP Total"
        colb13lp1.DisplayFormat.FormatString = "n00"
        colb13lp1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colb13lp1.FieldName = "b13lp"
        colb13lp1.Name = "colb13lp1"
        colb13lp1.OptionsColumn.AllowEdit = False
        colb13lp1.OptionsColumn.ReadOnly = True
        colb13lp1.OptionsFilter.AllowAutoFilter = False
        colb13lp1.OptionsFilter.AllowFilter = False
        colb13lp1.Tag = "347"
        colb13lp1.Visible = True
        colb13s1.Caption = "Propability"
        colb13s1.FieldName = "b13s"
        colb13s1.Name = "colb13s1"
        colb13s1.OptionsColumn.AllowEdit = False
        colb13s1.OptionsColumn.ReadOnly = True
        colb13s1.OptionsFilter.AllowAutoFilter = False
        colb13s1.OptionsFilter.AllowFilter = False
        colb13s1.Tag = "247"
        colb13s1.Visible = True
        colb13i1.Caption = "Total P"
        colb13i1.FieldName = "b13i"
        colb13i1.Name = "colb13i1"
        colb13i1.OptionsColumn.AllowEdit = False
        colb13i1.OptionsColumn.ReadOnly = True
        colb13i1.OptionsFilter.AllowAutoFilter = False
        colb13i1.OptionsFilter.AllowFilter = False
        colb13i1.Tag = "248"
        colb13p1.Caption = "LP Sum"
        colb13p1.FieldName = "b13p"
        colb13p1.Name = "colb13p1"
        colb13p1.OptionsColumn.AllowEdit = False
        colb13p1.OptionsColumn.ReadOnly = True
        colb13p1.OptionsFilter.AllowAutoFilter = False
        colb13p1.OptionsFilter.AllowFilter = False
        colb13o1.Caption = "First"
        colb13o1.FieldName = "b13o"
        colb13o1.Name = "colb13o1"
        colb13o1.OptionsColumn.AllowEdit = False
        colb13o1.OptionsColumn.ReadOnly = True
        colb13o1.OptionsFilter.AllowAutoFilter = False
        colb13o1.OptionsFilter.AllowFilter = False
        colb13o1.Tag = "249"
        colb13o1.Visible = True
        colb13err1.Caption = "Error"
        colb13err1.FieldName = "b13err"
        colb13err1.Name = "colb13err1"
        colb13err1.OptionsColumn.AllowEdit = False
        colb13err1.OptionsColumn.ReadOnly = True
        colb13err1.OptionsFilter.AllowAutoFilter = False
        colb13err1.OptionsFilter.AllowFilter = False
        colb13err1.Tag = "250"
        colb13err1.Visible = True
        colb13ao1.Caption = "Choice"
        colb13ao1.FieldName = "b13ao"
        colb13ao1.Name = "colb13ao1"
        colb13ao1.OptionsColumn.AllowEdit = False
        colb13ao1.OptionsColumn.ReadOnly = True
        colb13ao1.OptionsFilter.AllowAutoFilter = False
        colb13ao1.OptionsFilter.AllowFilter = False
        colb13ao1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom)})
        colb13ao1.Tag = "251"
        colb13ao1.Visible = True
        BandedGridColumn13.AppearanceCell.BackColor = System.Drawing.Color.Black
        BandedGridColumn13.AppearanceCell.Options.UseBackColor = True
        BandedGridColumn13.MinWidth = 10
        BandedGridColumn13.Name = "BandedGridColumn13"
        BandedGridColumn13.OptionsColumn.AllowEdit = False
        BandedGridColumn13.OptionsColumn.AllowSize = False
        BandedGridColumn13.OptionsColumn.FixedWidth = True
        BandedGridColumn13.OptionsColumn.ReadOnly = True
        BandedGridColumn13.OptionsFilter.AllowAutoFilter = False
        BandedGridColumn13.OptionsFilter.AllowFilter = False
        BandedGridColumn13.Visible = True
        BandedGridColumn13.Width = 10
        xgb14.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        xgb14.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        xgb14.AppearanceHeader.Options.UseFont = True
        xgb14.AppearanceHeader.Options.UseForeColor = True
        xgb14.Caption = "gridBand14"
        xgb14.Columns.Add(colb14r1)
        xgb14.Columns.Add(colb14lp1)
        xgb14.Columns.Add(colb14s1)
        xgb14.Columns.Add(colb14i1)
        xgb14.Columns.Add(colb14p1)
        xgb14.Columns.Add(colb14o1)
        xgb14.Columns.Add(colb14err1)
        xgb14.Columns.Add(colb14ao1)
        xgb14.Columns.Add(BandedGridColumn14)
        xgb14.Name = "xgb14"
        xgb14.VisibleIndex = 14
        xgb14.Width = 460
        colb14r1.Caption = "Relation"
        colb14r1.FieldName = "b14r"
        colb14r1.Name = "colb14r1"
        colb14r1.OptionsColumn.AllowEdit = False
        colb14r1.OptionsColumn.ReadOnly = True
        colb14r1.OptionsFilter.AllowAutoFilter = False
        colb14r1.OptionsFilter.AllowFilter = False
        colb14r1.Tag = "246"
        colb14r1.Visible = True
        colb14lp1.Caption = "LP Total"
        colb14lp1.DisplayFormat.FormatString = "n00"
        colb14lp1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colb14lp1.FieldName = "b14lp"
        colb14lp1.Name = "colb14lp1"
        colb14lp1.OptionsColumn.AllowEdit = False
        colb14lp1.OptionsColumn.ReadOnly = True
        colb14lp1.OptionsFilter.AllowAutoFilter = False
        colb14lp1.OptionsFilter.AllowFilter = False
        colb14lp1.Tag = "347"
        colb14lp1.Visible = True
        colb14s1.Caption = "Propability"
        colb14s1.FieldName = "b14s"
        colb14s1.Name = "colb14s1"
        colb14s1.OptionsColumn.AllowEdit = False
        colb14s1.OptionsColumn.ReadOnly = True
        colb14s1.OptionsFilter.AllowAutoFilter = False
        colb14s1.OptionsFilter.AllowFilter = False
        colb14s1.Tag = "247"
        colb14s1.Visible = True
        colb14i1.Caption = "Total P"
        colb14i1.FieldName = "b14i"
        colb14i1.Name = "colb14i1"
        colb14i1.OptionsColumn.AllowEdit = False
        colb14i1.OptionsColumn.ReadOnly = True
        colb14i1.OptionsFilter.AllowAutoFilter = False
        colb14i1.OptionsFilter.AllowFilter = False
        colb14i1.Tag = "248"
        colb14p1.Caption = "LP Sum"
        colb14p1.FieldName = "b14p"
        colb14p1.Name = "colb14p1"
        colb14p1.OptionsColumn.AllowEdit = False
        colb14p1.OptionsColumn.ReadOnly = True
        colb14p1.OptionsFilter.AllowAutoFilter = False
        colb14p1.OptionsFilter.AllowFilter = False
        colb14o1.Caption = "First"
        colb14o1.FieldName = "b14o"
        colb14o1.Name = "colb14o1"
        colb14o1.OptionsColumn.AllowEdit = False
    End Sub

End Class
