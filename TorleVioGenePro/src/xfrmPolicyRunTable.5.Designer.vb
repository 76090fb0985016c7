Partial Class xfrmPolicyRunTable

    Inherits DevExpress.XtraEditors.XtraForm
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(xfrmPolicyRunTable))
        Me.xgb27.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        Me.xgb27.AppearanceHeader.Options.UseFont = True
        Me.xgb27.AppearanceHeader.Options.UseForeColor = True
        Me.xgb27.Caption = "gridBand27"
        Me.xgb27.Columns.Add(Me.colb27r1)
        Me.xgb27.Columns.Add(Me.colb27lp1)
        Me.xgb27.Columns.Add(Me.colb27s1)
        Me.xgb27.Columns.Add(Me.colb27i1)
        Me.xgb27.Columns.Add(Me.colb27p1)
        Me.xgb27.Columns.Add(Me.colb27o1)
        Me.xgb27.Columns.Add(Me.colb27err1)
        Me.xgb27.Columns.Add(Me.colb27ao1)
        Me.xgb27.Columns.Add(Me.BandedGridColumn27)
        Me.xgb27.Name = "xgb27"
        Me.xgb27.VisibleIndex = 27
        Me.xgb27.Width = 460
        '
        'colb27r1
        '
        Me.colb27r1.Caption = "Relation"
        Me.colb27r1.FieldName = "b27r"
        Me.colb27r1.Name = "colb27r1"
        Me.colb27r1.OptionsColumn.AllowEdit = False
        Me.colb27r1.OptionsColumn.ReadOnly = True
        Me.colb27r1.OptionsFilter.AllowAutoFilter = False
        Me.colb27r1.OptionsFilter.AllowFilter = False
        Me.colb27r1.Tag = "246"
        Me.colb27r1.Visible = True
        '
        'colb27lp1
        '
        Me.colb27lp1.Caption = "LP Total"
        Me.colb27lp1.DisplayFormat.FormatString = "n00"
        Me.colb27lp1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colb27lp1.FieldName = "b27lp"
        Me.colb27lp1.Name = "colb27lp1"
        Me.colb27lp1.OptionsColumn.AllowEdit = False
        Me.colb27lp1.OptionsColumn.ReadOnly = True
        Me.colb27lp1.OptionsFilter.AllowAutoFilter = False
        Me.colb27lp1.OptionsFilter.AllowFilter = False
        Me.colb27lp1.Tag = "347"
        Me.colb27lp1.Visible = True
        '
        'colb27s1
        '
        Me.colb27s1.Caption = "Propability"
        Me.colb27s1.FieldName = "b27s"
        Me.colb27s1.Name = "colb27s1"
        Me.colb27s1.OptionsColumn.AllowEdit = False
        Me.colb27s1.OptionsColumn.ReadOnly = True
        Me.colb27s1.OptionsFilter.AllowAutoFilter = False
        Me.colb27s1.OptionsFilter.AllowFilter = False
        Me.colb27s1.Tag = "247"
        Me.colb27s1.Visible = True
        '
        'colb27i1
        '
        Me.colb27i1.Caption = "Total P"
        Me.colb27i1.FieldName = "b27i"
        Me.colb27i1.Name = "colb27i1"
        Me.colb27i1.OptionsColumn.AllowEdit = False
        Me.colb27i1.OptionsColumn.ReadOnly = True
        Me.colb27i1.OptionsFilter.AllowAutoFilter = False
        Me.colb27i1.OptionsFilter.AllowFilter = False
        Me.colb27i1.Tag = "248"
        '
        'colb27p1
        '
        Me.colb27p1.Caption = "LP Sum"
        Me.colb27p1.FieldName = "b27p"
        Me.colb27p1.Name = "colb27p1"
        Me.colb27p1.OptionsColumn.AllowEdit = False
        Me.colb27p1.OptionsColumn.ReadOnly = True
        Me.colb27p1.OptionsFilter.AllowAutoFilter = False
        Me.colb27p1.OptionsFilter.AllowFilter = False
        '
        'colb27o1
        '
        Me.colb27o1.Caption = "First"
        Me.colb27o1.FieldName = "b27o"
        Me.colb27o1.Name = "colb27o1"
        Me.colb27o1.OptionsColumn.AllowEdit = False
        Me.colb27o1.OptionsColumn.ReadOnly = True
        Me.colb27o1.OptionsFilter.AllowAutoFilter = False
        Me.colb27o1.OptionsFilter.AllowFilter = False
        Me.colb27o1.Tag = "249"
        Me.colb27o1.Visible = True
        '
        'colb27err1
        '
        Me.colb27err1.Caption = "Error"
        Me.colb27err1.FieldName = "b27err"
        Me.colb27err1.Name = "colb27err1"
        Me.colb27err1.OptionsColumn.AllowEdit = False
        Me.colb27err1.OptionsColumn.ReadOnly = True
        Me.colb27err1.OptionsFilter.AllowAutoFilter = False
        Me.colb27err1.OptionsFilter.AllowFilter = False
        Me.colb27err1.Tag = "250"
        Me.colb27err1.Visible = True
        '
        'colb27ao1
        '
        Me.colb27ao1.Caption = "Choice"
        Me.colb27ao1.FieldName = "b27ao"
        Me.colb27ao1.Name = "colb27ao1"
        Me.colb27ao1.OptionsColumn.AllowEdit = False
        Me.colb27ao1.OptionsColumn.ReadOnly = True
        Me.colb27ao1.OptionsFilter.AllowAutoFilter = False
        Me.colb27ao1.OptionsFilter.AllowFilter = False
        Me.colb27ao1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count)})
        Me.colb27ao1.Tag = "251"
        Me.colb27ao1.Visible = True
        '
        'BandedGridColumn27
        '
        Me.BandedGridColumn27.AppearanceCell.BackColor = System.Drawing.Color.Black
        Me.BandedGridColumn27.AppearanceCell.Options.UseBackColor = True
        Me.BandedGridColumn27.MinWidth = 10
        Me.BandedGridColumn27.Name = "BandedGridColumn27"
        Me.BandedGridColumn27.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn27.OptionsColumn.AllowSize = False
        Me.BandedGridColumn27.OptionsColumn.FixedWidth = True
        Me.BandedGridColumn27.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn27.OptionsFilter.AllowAutoFilter = False
        Me.BandedGridColumn27.OptionsFilter.AllowFilter = False
        Me.BandedGridColumn27.Visible = True
        Me.BandedGridColumn27.Width = 10
        '
        'xgb28
        '
        Me.xgb28.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.xgb28.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        Me.xgb28.AppearanceHeader.Options.UseFont = True
        Me.xgb28.AppearanceHeader.Options.UseForeColor = True
        Me.xgb28.Caption = "gridBand28"
        Me.xgb28.Columns.Add(Me.colb28r1)
        Me.xgb28.Columns.Add(Me.colb28lp1)
        Me.xgb28.Columns.Add(Me.colb28s1)
        Me.xgb28.Columns.Add(Me.colb28i1)
        Me.xgb28.Columns.Add(Me.colb28p1)
        Me.xgb28.Columns.Add(Me.colb28o1)
        Me.xgb28.Columns.Add(Me.colb28err1)
        Me.xgb28.Columns.Add(Me.colb28ao1)
        Me.xgb28.Columns.Add(Me.BandedGridColumn28)
        Me.xgb28.Name = "xgb28"
        Me.xgb28.VisibleIndex = 28
        Me.xgb28.Width = 460
        '
        'colb28r1
        '
        Me.colb28r1.Caption = "Relation"
        Me.colb28r1.FieldName = "b28r"
        Me.colb28r1.Name = "colb28r1"
        Me.colb28r1.OptionsColumn.AllowEdit = False
        Me.colb28r1.OptionsColumn.ReadOnly = True
        Me.colb28r1.OptionsFilter.AllowAutoFilter = False
        Me.colb28r1.OptionsFilter.AllowFilter = False
        Me.colb28r1.Tag = "246"
        Me.colb28r1.Visible = True
        '
        'colb28lp1
        '
        Me.colb28lp1.Caption = "LP Total"
        Me.colb28lp1.DisplayFormat.FormatString = "n00"
        Me.colb28lp1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colb28lp1.FieldName = "b28lp"
        Me.colb28lp1.Name = "colb28lp1"
        Me.colb28lp1.OptionsColumn.AllowEdit = False
        Me.colb28lp1.OptionsColumn.ReadOnly = True
        Me.colb28lp1.OptionsFilter.AllowAutoFilter = False
        Me.colb28lp1.OptionsFilter.AllowFilter = False
        Me.colb28lp1.Tag = "347"
        Me.colb28lp1.Visible = True
        '
        'colb28s1
        '
        Me.colb28s1.Caption = "Propability"
        Me.colb28s1.FieldName = "b28s"
        Me.colb28s1.Name = "colb28s1"
        Me.colb28s1.OptionsColumn.AllowEdit = False
        Me.colb28s1.OptionsColumn.ReadOnly = True
        Me.colb28s1.OptionsFilter.AllowAutoFilter = False
        Me.colb28s1.OptionsFilter.AllowFilter = False
        Me.colb28s1.Tag = "247"
        Me.colb28s1.Visible = True
        '
        'colb28i1
        '
        Me.colb28i1.Caption = "Total P"
        Me.colb28i1.FieldName = "b28i"
        Me.colb28i1.Name = "colb28i1"
        Me.colb28i1.OptionsColumn.AllowEdit = False
        Me.colb28i1.OptionsColumn.ReadOnly = True
        Me.colb28i1.OptionsFilter.AllowAutoFilter = False
        Me.colb28i1.OptionsFilter.AllowFilter = False
        Me.colb28i1.Tag = "248"
        '
        'colb28p1
        '
        Me.colb28p1.Caption = "LP Sum"
        Me.colb28p1.FieldName = "b28p"
        Me.colb28p1.Name = "colb28p1"
        Me.colb28p1.OptionsColumn.AllowEdit = False
        Me.colb28p1.OptionsColumn.ReadOnly = True
        Me.colb28p1.OptionsFilter.AllowAutoFilter = False
        Me.colb28p1.OptionsFilter.AllowFilter = False
        '
        'colb28o1
        '
        Me.colb28o1.Caption = "First"
        Me.colb28o1.FieldName = "b28o"
        Me.colb28o1.Name = "colb28o1"
        Me.colb28o1.OptionsColumn.AllowEdit = False
        Me.colb28o1.OptionsColumn.ReadOnly = True
        Me.colb28o1.OptionsFilter.AllowAutoFilter = False
        Me.colb28o1.OptionsFilter.AllowFilter = False
        Me.colb28o1.Tag = "249"
        Me.colb28o1.Visible = True
        '
        'colb28err1
        '
        Me.colb28err1.Caption = "Error"
        Me.colb28err1.FieldName = "b28err"
        Me.colb28err1.Name = "colb28err1"
        Me.colb28err1.OptionsColumn.AllowEdit = False
        Me.colb28err1.OptionsColumn.ReadOnly = True
        Me.colb28err1.OptionsFilter.AllowAutoFilter = False
        Me.colb28err1.OptionsFilter.AllowFilter = False
        Me.colb28err1.Tag = "250"
        Me.colb28err1.Visible = True
        '
        'colb28ao1
        '
        Me.colb28ao1.Caption = "Choice"
        Me.colb28ao1.FieldName = "b28ao"
        Me.colb28ao1.Name = "colb28ao1"
        Me.colb28ao1.OptionsColumn.AllowEdit = False
        Me.colb28ao1.OptionsColumn.ReadOnly = True
        Me.colb28ao1.OptionsFilter.AllowAutoFilter = False
        Me.colb28ao1.OptionsFilter.AllowFilter = False
        Me.colb28ao1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count)})
        Me.colb28ao1.Tag = "251"
        Me.colb28ao1.Visible = True
        '
        'BandedGridColumn28
        '
        Me.BandedGridColumn28.AppearanceCell.BackColor = System.Drawing.Color.Black
        Me.BandedGridColumn28.AppearanceCell.Options.UseBackColor = True
        Me.BandedGridColumn28.MinWidth = 10
        Me.BandedGridColumn28.Name = "BandedGridColumn28"
        Me.BandedGridColumn28.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn28.OptionsColumn.AllowSize = False
        Me.BandedGridColumn28.OptionsColumn.FixedWidth = True
        Me.BandedGridColumn28.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn28.OptionsFilter.AllowAutoFilter = False
        Me.BandedGridColumn28.OptionsFilter.AllowFilter = False
        Me.BandedGridColumn28.Visible = True
        Me.BandedGridColumn28.Width = 10
        '
        'xgb29
        '
        Me.xgb29.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.xgb29.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        Me.xgb29.AppearanceHeader.Options.UseFont = True
        Me.xgb29.AppearanceHeader.Options.UseForeColor = True
        Me.xgb29.Caption = "gridBand29"
        Me.xgb29.Columns.Add(Me.colb29r1)
        Me.xgb29.Columns.Add(Me.colb29lp1)
        Me.xgb29.Columns.Add(Me.colb29s1)
        Me.xgb29.Columns.Add(Me.colb29i1)
        Me.xgb29.Columns.Add(Me.colb29p1)
        Me.xgb29.Columns.Add(Me.colb29o1)
        Me.xgb29.Columns.Add(Me.colb29err1)
        Me.xgb29.Columns.Add(Me.colb29ao1)
        Me.xgb29.Columns.Add(Me.BandedGridColumn29)
        Me.xgb29.Name = "xgb29"
        Me.xgb29.VisibleIndex = 29
        Me.xgb29.Width = 460
        '
        'colb29r1
        '
        Me.colb29r1.Caption = "Relation"
        Me.colb29r1.FieldName = "b29r"
        Me.colb29r1.Name = "colb29r1"
        Me.colb29r1.OptionsColumn.AllowEdit = False
        Me.colb29r1.OptionsColumn.ReadOnly = True
        Me.colb29r1.OptionsFilter.AllowAutoFilter = False
        Me.colb29r1.OptionsFilter.AllowFilter = False
        Me.colb29r1.Tag = "246"
        Me.colb29r1.Visible = True
        '
        'colb29lp1
        '
        Me.colb29lp1.Caption = "LP Total"
        Me.colb29lp1.DisplayFormat.FormatString = "n00"
        Me.colb29lp1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colb29lp1.FieldName = "b29lp"
        Me.colb29lp1.Name = "colb29lp1"
        Me.colb29lp1.OptionsColumn.AllowEdit = False
        Me.colb29lp1.OptionsColumn.ReadOnly = True
        Me.colb29lp1.OptionsFilter.AllowAutoFilter = False
        Me.colb29lp1.OptionsFilter.AllowFilter = False
        Me.colb29lp1.Tag = "347"
        Me.colb29lp1.Visible = True
        '
        'colb29s1
        '
        Me.colb29s1.Caption = "Propability"
        Me.colb29s1.FieldName = "b29s"
        Me.colb29s1.Name = "colb29s1"
        Me.colb29s1.OptionsColumn.AllowEdit = False
        Me.colb29s1.OptionsColumn.ReadOnly = True
        Me.colb29s1.OptionsFilter.AllowAutoFilter = False
        Me.colb29s1.OptionsFilter.AllowFilter = False
        Me.colb29s1.Tag = "247"
        Me.colb29s1.Visible = True
        '
        'colb29i1
        '
        Me.colb29i1.Caption = "Total P"
        Me.colb29i1.FieldName = "b29i"
        Me.colb29i1.Name = "colb29i1"
        Me.colb29i1.OptionsColumn.AllowEdit = False
        Me.colb29i1.OptionsColumn.ReadOnly = True
        Me.colb29i1.OptionsFilter.AllowAutoFilter = False
        Me.colb29i1.OptionsFilter.AllowFilter = False
        Me.colb29i1.Tag = "248"
        '
        'colb29p1
        '
        Me.colb29p1.Caption = "LP Sum"
        Me.colb29p1.FieldName = "b29p"
        Me.colb29p1.Name = "colb29p1"
        Me.colb29p1.OptionsColumn.AllowEdit = False
        Me.colb29p1.OptionsColumn.ReadOnly = True
        Me.colb29p1.OptionsFilter.AllowAutoFilter = False
        Me.colb29p1.OptionsFilter.AllowFilter = False
        '
        'colb29o1
        '
        Me.colb29o1.Caption = "First"
        Me.colb29o1.FieldName = "b29o"
        Me.colb29o1.Name = "colb29o1"
        Me.colb29o1.OptionsColumn.AllowEdit = False
        Me.colb29o1.OptionsColumn.ReadOnly = True
        Me.colb29o1.OptionsFilter.AllowAutoFilter = False
        Me.colb29o1.OptionsFilter.AllowFilter = False
        Me.colb29o1.Tag = "249"
        Me.colb29o1.Visible = True
        '
        'colb29err1
        '
        Me.colb29err1.Caption = "Error"
        Me.colb29err1.FieldName = "b29err"
        Me.colb29err1.Name = "colb29err1"
        Me.colb29err1.OptionsColumn.AllowEdit = False
        Me.colb29err1.OptionsColumn.ReadOnly = True
        Me.colb29err1.OptionsFilter.AllowAutoFilter = False
        Me.colb29err1.OptionsFilter.AllowFilter = False
        Me.colb29err1.Tag = "250"
        Me.colb29err1.Visible = True
        '
        'colb29ao1
        '
        Me.colb29ao1.Caption = "Choice"
        Me.colb29ao1.FieldName = "b29ao"
        Me.colb29ao1.Name = "colb29ao1"
        Me.colb29ao1.OptionsColumn.AllowEdit = False
        Me.colb29ao1.OptionsColumn.ReadOnly = True
        Me.colb29ao1.OptionsFilter.AllowAutoFilter = False
        Me.colb29ao1.OptionsFilter.AllowFilter = False
        Me.colb29ao1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count)})
        Me.colb29ao1.Tag = "251"
        Me.colb29ao1.Visible = True
        '
        'BandedGridColumn29
        '
        Me.BandedGridColumn29.AppearanceCell.BackColor = System.Drawing.Color.Black
        Me.BandedGridColumn29.AppearanceCell.Options.UseBackColor = True
        Me.BandedGridColumn29.MinWidth = 10
        Me.BandedGridColumn29.Name = "BandedGridColumn29"
        Me.BandedGridColumn29.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn29.OptionsColumn.AllowSize = False
        Me.BandedGridColumn29.OptionsColumn.FixedWidth = True
        Me.BandedGridColumn29.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn29.OptionsFilter.AllowAutoFilter = False
        Me.BandedGridColumn29.OptionsFilter.AllowFilter = False
        Me.BandedGridColumn29.Visible = True
        Me.BandedGridColumn29.Width = 10
        '
        'xgb30
        '
        Me.xgb30.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.xgb30.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        Me.xgb30.AppearanceHeader.Options.UseFont = True
        Me.xgb30.AppearanceHeader.Options.UseForeColor = True
        Me.xgb30.Caption = "gridBand30"
        Me.xgb30.Columns.Add(Me.colb30r1)
        Me.xgb30.Columns.Add(Me.colb30lp1)
        Me.xgb30.Columns.Add(Me.colb30s1)
        Me.xgb30.Columns.Add(Me.colb30i1)
        Me.xgb30.Columns.Add(Me.colb30p1)
        Me.xgb30.Columns.Add(Me.colb30o1)
        Me.xgb30.Columns.Add(Me.colb30err1)
        Me.xgb30.Columns.Add(Me.colb30ao1)
        Me.xgb30.Columns.Add(Me.BandedGridColumn30)
        Me.xgb30.Name = "xgb30"
        Me.xgb30.VisibleIndex = 30
        Me.xgb30.Width = 460
        '
        'colb30r1
        '
        Me.colb30r1.Caption = "Relation"
        Me.colb30r1.FieldName = "b30r"
        Me.colb30r1.Name = "colb30r1"
        Me.colb30r1.OptionsColumn.AllowEdit = False
        Me.colb30r1.OptionsColumn.ReadOnly = True
        Me.colb30r1.OptionsFilter.AllowAutoFilter = False
        Me.colb30r1.OptionsFilter.AllowFilter = False
        Me.colb30r1.Tag = "246"
        Me.colb30r1.Visible = True
        '
        'colb30lp1
        '
        Me.colb30lp1.Caption = "LP Total"
        Me.colb30lp1.DisplayFormat.FormatString = "n00"
        Me.colb30lp1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colb30lp1.FieldName = "b30lp"
        Me.colb30lp1.Name = "colb30lp1"
        Me.colb30lp1.OptionsColumn.AllowEdit = False
        Me.colb30lp1.OptionsColumn.ReadOnly = True
        Me.colb30lp1.OptionsFilter.AllowAutoFilter = False
        Me.colb30lp1.OptionsFilter.AllowFilter = False
        Me.colb30lp1.Tag = "347"
        Me.colb30lp1.Visible = True
        '
        'colb30s1
        '
        Me.colb30s1.Caption = "Propability"
        Me.colb30s1.FieldName = "b30s"
        Me.colb30s1.Name = "colb30s1"
        Me.colb30s1.OptionsColumn.AllowEdit = False
        Me.colb30s1.OptionsColumn.ReadOnly = True
        Me.colb30s1.OptionsFilter.AllowAutoFilter = False
        Me.colb30s1.OptionsFilter.AllowFilter = False
        Me.colb30s1.Tag = "247"
        Me.colb30s1.Visible = True
        '
        'colb30i1
        '
        Me.colb30i1.Caption = "Total P"
        Me.colb30i1.FieldName = "b30i"
        Me.colb30i1.Name = "colb30i1"
        Me.colb30i1.OptionsColumn.AllowEdit = False
        Me.colb30i1.OptionsColumn.ReadOnly = True
        Me.colb30i1.OptionsFilter.AllowAutoFilter = False
        Me.colb30i1.OptionsFilter.AllowFilter = False
        Me.colb30i1.Tag = "248"
        '
        'colb30p1
        '
        Me.colb30p1.Caption = "LP Sum"
        Me.colb30p1.FieldName = "b30p"
        Me.colb30p1.Name = "colb30p1"
        Me.colb30p1.OptionsColumn.AllowEdit = False
        Me.colb30p1.OptionsColumn.ReadOnly = True
        Me.colb30p1.OptionsFilter.AllowAutoFilter = False
        Me.colb30p1.OptionsFilter.AllowFilter = False
        '
        'colb30o1
        '
        Me.colb30o1.Caption = "First"
        Me.colb30o1.FieldName = "b30o"
        Me.colb30o1.Name = "colb30o1"
        Me.colb30o1.OptionsColumn.AllowEdit = False
        Me.colb30o1.OptionsColumn.ReadOnly = True
        Me.colb30o1.OptionsFilter.AllowAutoFilter = False
        Me.colb30o1.OptionsFilter.AllowFilter = False
        Me.colb30o1.Tag = "249"
        Me.colb30o1.Visible = True
        '
        'colb30err1
        '
        Me.colb30err1.Caption = "Error"
        Me.colb30err1.FieldName = "b30err"
        Me.colb30err1.Name = "colb30err1"
        Me.colb30err1.OptionsColumn.AllowEdit = False
        Me.colb30err1.OptionsColumn.ReadOnly = True
        Me.colb30err1.OptionsFilter.AllowAutoFilter = False
        Me.colb30err1.OptionsFilter.AllowFilter = False
        Me.colb30err1.Tag = "250"
        Me.colb30err1.Visible = True
        '
        'colb30ao1
        '
        Me.colb30ao1.Caption = "Choice"
        Me.colb30ao1.FieldName = "b30ao"
        Me.colb30ao1.Name = "colb30ao1"
        Me.colb30ao1.OptionsColumn.AllowEdit = False
        Me.colb30ao1.OptionsColumn.ReadOnly = True
        Me.colb30ao1.OptionsFilter.AllowAutoFilter = False
        Me.colb30ao1.OptionsFilter.AllowFilter = False
        Me.colb30ao1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count)})
        Me.colb30ao1.Tag = "251"
        Me.colb30ao1.Visible = True
        '
        'BandedGridColumn30
        '
        Me.BandedGridColumn30.AppearanceCell.BackColor = System.Drawing.Color.Black
        Me.BandedGridColumn30.AppearanceCell.Options.UseBackColor = True
        Me.BandedGridColumn30.MinWidth = 10
        Me.BandedGridColumn30.Name = "BandedGridColumn30"
        Me.BandedGridColumn30.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn30.OptionsColumn.AllowSize = False
        Me.BandedGridColumn30.OptionsColumn.FixedWidth = True
        Me.BandedGridColumn30.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn30.OptionsFilter.AllowAutoFilter = False
        Me.BandedGridColumn30.OptionsFilter.AllowFilter = False
        Me.BandedGridColumn30.Visible = True
        Me.BandedGridColumn30.Width = 10
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(624, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 21)
        Me.Label1.TabIndex = 53
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(671, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(180, 21)
        Me.Label2.TabIndex = 54
        Me.Label2.Tag = "245"
        Me.Label2.Text = "Male and/or Female EBV(s) missing"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Lime
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(12, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 21)
        Me.Label3.TabIndex = 55
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(58, 51)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(167, 21)
        Me.Label4.TabIndex = 58
        Me.Label4.Tag = "252"
        Me.Label4.Text = "Below Min Propability"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblColMinProp
        '
        Me.lblColMinProp.BackColor = System.Drawing.Color.Cyan
        Me.lblColMinProp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblColMinProp.Location = New System.Drawing.Point(12, 51)
        Me.lblColMinProp.Name = "lblColMinProp"
        Me.lblColMinProp.Size = New System.Drawing.Size(40, 21)
        Me.lblColMinProp.TabIndex = 57
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(58, 72)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(154, 21)
        Me.Label6.TabIndex = 56
        Me.Label6.Tag = "253"
        Me.Label6.Text = "Below Total Propability"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.LightSalmon
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(212, 51)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 21)
        Me.Label7.TabIndex = 59
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(464, 51)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(167, 21)
        Me.Label8.TabIndex = 62
        Me.Label8.Tag = "255"
        Me.Label8.Text = "Bull Max Choice Exceeded"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(258, 51)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(154, 21)
        Me.Label9.TabIndex = 61
        Me.Label9.Tag = "254"
        Me.Label9.Text = "Animal Pregnant"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Violet
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(418, 51)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 21)
        Me.Label10.TabIndex = 60
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Wheat
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Location = New System.Drawing.Point(624, 72)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 21)
        Me.Label11.TabIndex = 63
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(670, 72)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(340, 21)
        Me.Label12.TabIndex = 64
        Me.Label12.Tag = "325"
        Me.Label12.Text = "Male Section (e.g. F2) below Female Section (e.g. SP)"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label28)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label40)
        Me.Panel2.Controls.Add(Me.Label39)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.Label20)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label24)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label25)
        Me.Panel2.Controls.Add(Me.lblColMinProp)
        Me.Panel2.Controls.Add(Me.Label26)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label27)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label38)
        Me.Panel2.Controls.Add(Me.Label37)
        Me.Panel2.Controls.Add(Me.Label29)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 569)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1016, 123)
        Me.Panel2.TabIndex = 65
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Chocolate
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Location = New System.Drawing.Point(212, 72)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(40, 21)
        Me.Label28.TabIndex = 67
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.SaddleBrown
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(418, 72)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 21)
        Me.Label5.TabIndex = 65
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(464, 72)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(148, 21)
        Me.Label13.TabIndex = 66
        Me.Label13.Tag = "405"
        Me.Label13.Text = "Above Max Myostatin"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(258, 72)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(167, 21)
        Me.Label29.TabIndex = 68
        Me.Label29.Tag = "406"
        Me.Label29.Text = "Myostatin Carrier not on Heifer"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'xfrmPolicyRunTable
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.ClientSize = New System.Drawing.Size(1016, 724)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.IconOptions.Icon = CType(resources.GetObject("xfrmPolicyRunTable.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "xfrmPolicyRunTable"
        Me.Tag = "235"
        Me.Text = "Policy Run Tabe"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dsCalc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xabgvCalc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xrluAni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsQA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xrchk, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
