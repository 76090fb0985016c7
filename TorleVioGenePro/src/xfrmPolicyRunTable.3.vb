Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid
Partial Public Class xfrmPolicyRunTable
    Inherits DevExpress.XtraEditors.XtraForm

    <DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'xgb2
        '
        Me.xgb2.AppearanceHeader.Options.UseFont = True
        Me.xgb2.AppearanceHeader.Options.UseForeColor = True
        Me.xgb2.Caption = "gridBand2"
        Me.xgb2.Columns.Add(Me.colb2r1)
        Me.xgb2.Columns.Add(Me.colb2lp1)
        Me.xgb2.Columns.Add(Me.colb2s1)
        Me.xgb2.Columns.Add(Me.colb2i1)
        Me.xgb2.Columns.Add(Me.colb2p1)
        Me.xgb2.Columns.Add(Me.colb2o1)
        Me.xgb2.Columns.Add(Me.colb2err1)
        Me.xgb2.Columns.Add(Me.colb2ao1)
        Me.xgb2.Columns.Add(Me.BandedGridColumn2)
        Me.xgb2.Name = "xgb2"
        Me.xgb2.VisibleIndex = 2
        Me.xgb2.Width = 460
        '
        'colb2r1
        '
        Me.colb2r1.Caption = "Relation"
        Me.colb2r1.FieldName = "b2r"
        Me.colb2r1.Name = "colb2r1"
        Me.colb2r1.OptionsColumn.AllowEdit = False
        Me.colb2r1.OptionsColumn.ReadOnly = True
        Me.colb2r1.OptionsFilter.AllowAutoFilter = False
        Me.colb2r1.OptionsFilter.AllowFilter = False
        Me.colb2r1.Tag = "246"
        Me.colb2r1.Visible = True
        '
        'colb2lp1
        '
        Me.colb2lp1.Caption = "LP Total"
        Me.colb2lp1.DisplayFormat.FormatString = "n00"
        Me.colb2lp1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colb2lp1.FieldName = "b2lp"
        Me.colb2lp1.Name = "colb2lp1"
        Me.colb2lp1.OptionsColumn.AllowEdit = False
        Me.colb2lp1.OptionsColumn.ReadOnly = True
        Me.colb2lp1.OptionsFilter.AllowAutoFilter = False
        Me.colb2lp1.OptionsFilter.AllowFilter = False
        Me.colb2lp1.Tag = "347"
        Me.colb2lp1.Visible = True
        '
        'colb2s1
        '
        Me.colb2s1.Caption = "Propability"
        Me.colb2s1.FieldName = "b2s"
        Me.colb2s1.Name = "colb2s1"
        Me.colb2s1.OptionsColumn.AllowEdit = False
        Me.colb2s1.OptionsColumn.ReadOnly = True
        Me.colb2s1.OptionsFilter.AllowAutoFilter = False
        Me.colb2s1.OptionsFilter.AllowFilter = False
        Me.colb2s1.Tag = "247"
        Me.colb2s1.Visible = True
        '
        'colb2i1
        '
        Me.colb2i1.Caption = "Total P"
        Me.colb2i1.FieldName = "b2i"
        Me.colb2i1.Name = "colb2i1"
        Me.colb2i1.OptionsColumn.AllowEdit = False
        Me.colb2i1.OptionsColumn.ReadOnly = True
        Me.colb2i1.OptionsFilter.AllowAutoFilter = False
        Me.colb2i1.OptionsFilter.AllowFilter = False
        Me.colb2i1.Tag = "248"
        '
        'colb2p1
        '
        Me.colb2p1.Caption = "LP Sum"
        Me.colb2p1.FieldName = "b2p"
        Me.colb2p1.Name = "colb2p1"
        Me.colb2p1.OptionsColumn.AllowEdit = False
        Me.colb2p1.OptionsColumn.ReadOnly = True
        Me.colb2p1.OptionsFilter.AllowAutoFilter = False
        Me.colb2p1.OptionsFilter.AllowFilter = False
        '
        'colb2o1
        '
        Me.colb2o1.Caption = "First"
        Me.colb2o1.FieldName = "b2o"
        Me.colb2o1.Name = "colb2o1"
        Me.colb2o1.OptionsColumn.AllowEdit = False
        Me.colb2o1.OptionsColumn.ReadOnly = True
        Me.colb2o1.OptionsFilter.AllowAutoFilter = False
        Me.colb2o1.OptionsFilter.AllowFilter = False
        Me.colb2o1.Tag = "249"
        Me.colb2o1.Visible = True
        '
        'colb2err1
        '
        Me.colb2err1.Caption = "Error"
        Me.colb2err1.FieldName = "b2err"
        Me.colb2err1.Name = "colb2err1"
        Me.colb2err1.OptionsColumn.AllowEdit = False
        Me.colb2err1.OptionsColumn.ReadOnly = True
        Me.colb2err1.OptionsFilter.AllowAutoFilter = False
        Me.colb2err1.OptionsFilter.AllowFilter = False
        Me.colb2err1.Tag = "250"
        Me.colb2err1.Visible = True
        '
        'colb2ao1
        '
        Me.colb2ao1.Caption = "Choice"
        Me.colb2ao1.FieldName = "b2ao"
        Me.colb2ao1.Name = "colb2ao1"
        Me.colb2ao1.OptionsColumn.AllowEdit = False
        Me.colb2ao1.OptionsColumn.ReadOnly = True
        Me.colb2ao1.OptionsFilter.AllowAutoFilter = False
        Me.colb2ao1.OptionsFilter.AllowFilter = False
        Me.colb2ao1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom)})
        Me.colb2ao1.Tag = "251"
        Me.colb2ao1.Visible = True
        '
        'BandedGridColumn2
        '
        Me.BandedGridColumn2.AppearanceCell.BackColor = System.Drawing.Color.Black
        Me.BandedGridColumn2.AppearanceCell.Options.UseBackColor = True
        Me.BandedGridColumn2.MinWidth = 10
        Me.BandedGridColumn2.Name = "BandedGridColumn2"
        Me.BandedGridColumn2.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn2.OptionsColumn.AllowSize = False
        Me.BandedGridColumn2.OptionsColumn.FixedWidth = True
        Me.BandedGridColumn2.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn2.OptionsFilter.AllowAutoFilter = False
        Me.BandedGridColumn2.OptionsFilter.AllowFilter = False
        Me.BandedGridColumn2.Visible = True
        Me.BandedGridColumn2.Width = 10
        '
        'xgb3
        '
        Me.xgb3.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xgb3.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        Me.xgb3.AppearanceHeader.Options.UseFont = True
        Me.xgb3.AppearanceHeader.Options.UseForeColor = True
        Me.xgb3.Caption = "gridBand3"
        Me.xgb3.Columns.Add(Me.colb3r1)
        Me.xgb3.Columns.Add(Me.colb3lp1)
        Me.xgb3.Columns.Add(Me.colb3s1)
        Me.xgb3.Columns.Add(Me.colb3i1)
        Me.xgb3.Columns.Add(Me.colb3p1)
        Me.xgb3.Columns.Add(Me.colb3o1)
        Me.xgb3.Columns.Add(Me.colb3err1)
        Me.xgb3.Columns.Add(Me.colb3ao1)
        Me.xgb3.Columns.Add(Me.BandedGridColumn3)
        Me.xgb3.Name = "xgb3"
        Me.xgb3.VisibleIndex = 3
        Me.xgb3.Width = 460
        '
        'colb3r1
        '
        Me.colb3r1.Caption = "Relation"
        Me.colb3r1.FieldName = "b3r"
        Me.colb3r1.Name = "colb3r1"
        Me.colb3r1.OptionsColumn.AllowEdit = False
        Me.colb3r1.OptionsColumn.ReadOnly = True
        Me.colb3r1.OptionsFilter.AllowAutoFilter = False
        Me.colb3r1.OptionsFilter.AllowFilter = False
        Me.colb3r1.Tag = "246"
        Me.colb3r1.Visible = True
        '
        'colb3lp1
        '
        Me.colb3lp1.Caption = "LP Total"
        Me.colb3lp1.DisplayFormat.FormatString = "n00"
        Me.colb3lp1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colb3lp1.FieldName = "b3lp"
        Me.colb3lp1.Name = "colb3lp1"
        Me.colb3lp1.OptionsColumn.AllowEdit = False
        Me.colb3lp1.OptionsColumn.ReadOnly = True
        Me.colb3lp1.OptionsFilter.AllowAutoFilter = False
        Me.colb3lp1.OptionsFilter.AllowFilter = False
        Me.colb3lp1.Tag = "347"
        Me.colb3lp1.Visible = True
        '
        'colb3s1
        '
        Me.colb3s1.Caption = "Propability"
        Me.colb3s1.FieldName = "b3s"
        Me.colb3s1.Name = "colb3s1"
        Me.colb3s1.OptionsColumn.AllowEdit = False
        Me.colb3s1.OptionsColumn.ReadOnly = True
        Me.colb3s1.OptionsFilter.AllowAutoFilter = False
        Me.colb3s1.OptionsFilter.AllowFilter = False
        Me.colb3s1.Tag = "247"
        Me.colb3s1.Visible = True
        '
        'colb3i1
        '
        Me.colb3i1.Caption = "Total P"
        Me.colb3i1.FieldName = "b3i"
        Me.colb3i1.Name = "colb3i1"
        Me.colb3i1.OptionsColumn.AllowEdit = False
        Me.colb3i1.OptionsColumn.ReadOnly = True
        Me.colb3i1.OptionsFilter.AllowAutoFilter = False
        Me.colb3i1.OptionsFilter.AllowFilter = False
        Me.colb3i1.Tag = "248"
        '
        'colb3p1
        '
        Me.colb3p1.Caption = "LP Sum"
        Me.colb3p1.FieldName = "b3p"
        Me.colb3p1.Name = "colb3p1"
        Me.colb3p1.OptionsColumn.AllowEdit = False
        Me.colb3p1.OptionsColumn.ReadOnly = True
        Me.colb3p1.OptionsFilter.AllowAutoFilter = False
        Me.colb3p1.OptionsFilter.AllowFilter = False
        '
        'colb3o1
        '
        Me.colb3o1.Caption = "First"
        Me.colb3o1.FieldName = "b3o"
        Me.colb3o1.Name = "colb3o1"
        Me.colb3o1.OptionsColumn.AllowEdit = False
        Me.colb3o1.OptionsColumn.ReadOnly = True
        Me.colb3o1.OptionsFilter.AllowAutoFilter = False
        Me.colb3o1.OptionsFilter.AllowFilter = False
        Me.colb3o1.Tag = "249"
        Me.colb3o1.Visible = True
        '
        'colb3err1
        '
        Me.colb3err1.Caption = "Error"
        Me.colb3err1.FieldName = "b3err"
        Me.colb3err1.Name = "colb3err1"
        Me.colb3err1.OptionsColumn.AllowEdit = False
        Me.colb3err1.OptionsColumn.ReadOnly = True
        Me.colb3err1.OptionsFilter.AllowAutoFilter = False
        Me.colb3err1.OptionsFilter.AllowFilter = False
        Me.colb3err1.Tag = "250"
        Me.colb3err1.Visible = True
        '
        'colb3ao1
        '
        Me.colb3ao1.Caption = "Choice"
        Me.colb3ao1.FieldName = "b3ao"
        Me.colb3ao1.Name = "colb3ao1"
        Me.colb3ao1.OptionsColumn.AllowEdit = False
        Me.colb3ao1.OptionsColumn.ReadOnly = True
        Me.colb3ao1.OptionsFilter.AllowAutoFilter = False
        Me.colb3ao1.OptionsFilter.AllowFilter = False
        Me.colb3ao1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom)})
        Me.colb3ao1.Tag = "251"
        Me.colb3ao1.Visible = True
        '
        'BandedGridColumn3
        '
        Me.BandedGridColumn3.AppearanceCell.BackColor = System.Drawing.Color.Black
        Me.BandedGridColumn3.AppearanceCell.Options.UseBackColor = True
        Me.BandedGridColumn3.MinWidth = 10
        Me.BandedGridColumn3.Name = "BandedGridColumn3"
        Me.BandedGridColumn3.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn3.OptionsColumn.AllowSize = False
        Me.BandedGridColumn3.OptionsColumn.FixedWidth = True
        Me.BandedGridColumn3.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn3.OptionsFilter.AllowAutoFilter = False
        Me.BandedGridColumn3.OptionsFilter.AllowFilter = False
        Me.BandedGridColumn3.Visible = True
        Me.BandedGridColumn3.Width = 10
        '
        'xgb4
        '
        Me.xgb4.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xgb4.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        Me.xgb4.AppearanceHeader.Options.UseFont = True
        Me.xgb4.AppearanceHeader.Options.UseForeColor = True
        Me.xgb4.Caption = "gridBand4"
        Me.xgb4.Columns.Add(Me.colb4r1)
        Me.xgb4.Columns.Add(Me.colb4lp1)
        Me.xgb4.Columns.Add(Me.colb4s1)
        Me.xgb4.Columns.Add(Me.colb4i1)
        Me.xgb4.Columns.Add(Me.colb4p1)
        Me.xgb4.Columns.Add(Me.colb4o1)
        Me.xgb4.Columns.Add(Me.colb4err1)
        Me.xgb4.Columns.Add(Me.colb4ao1)
        Me.xgb4.Columns.Add(Me.BandedGridColumn4)
        Me.xgb4.Name = "xgb4"
        Me.xgb4.VisibleIndex = 4
        Me.xgb4.Width = 460
        '
        'colb4r1
        '
        Me.colb4r1.Caption = "Relation"
        Me.colb4r1.FieldName = "b4r"
        Me.colb4r1.Name = "colb4r1"
        Me.colb4r1.OptionsColumn.AllowEdit = False
        Me.colb4r1.OptionsColumn.ReadOnly = True
        Me.colb4r1.OptionsFilter.AllowAutoFilter = False
        Me.colb4r1.OptionsFilter.AllowFilter = False
        Me.colb4r1.Tag = "246"
        Me.colb4r1.Visible = True
        '
        'colb4lp1
        '
        Me.colb4lp1.Caption = "LP Total"
        Me.colb4lp1.DisplayFormat.FormatString = "n00"
        Me.colb4lp1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colb4lp1.FieldName = "b4lp"
        Me.colb4lp1.Name = "colb4lp1"
        Me.colb4lp1.OptionsColumn.AllowEdit = False
        Me.colb4lp1.OptionsColumn.ReadOnly = True
        Me.colb4lp1.OptionsFilter.AllowAutoFilter = False
        Me.colb4lp1.OptionsFilter.AllowFilter = False
        Me.colb4lp1.Tag = "347"
        Me.colb4lp1.Visible = True
        '
        'colb4s1
        '
        Me.colb4s1.Caption = "Propability"
        Me.colb4s1.FieldName = "b4s"
        Me.colb4s1.Name = "colb4s1"
        Me.colb4s1.OptionsColumn.AllowEdit = False
        Me.colb4s1.OptionsColumn.ReadOnly = True
        Me.colb4s1.OptionsFilter.AllowAutoFilter = False
        Me.colb4s1.OptionsFilter.AllowFilter = False
        Me.colb4s1.Tag = "247"
        Me.colb4s1.Visible = True
        '
        'colb4i1
        '
        Me.colb4i1.Caption = "Total P"
        Me.colb4i1.FieldName = "b4i"
        Me.colb4i1.Name = "colb4i1"
        Me.colb4i1.OptionsColumn.AllowEdit = False
        Me.colb4i1.OptionsColumn.ReadOnly = True
        Me.colb4i1.OptionsFilter.AllowAutoFilter = False
        Me.colb4i1.OptionsFilter.AllowFilter = False
        Me.colb4i1.Tag = "248"
        '
        'colb4p1
        '
        Me.colb4p1.Caption = "LP Sum"
        Me.colb4p1.FieldName = "b4p"
        Me.colb4p1.Name = "colb4p1"
        Me.colb4p1.OptionsColumn.AllowEdit = False
        Me.colb4p1.OptionsColumn.ReadOnly = True
        Me.colb4p1.OptionsFilter.AllowAutoFilter = False
        Me.colb4p1.OptionsFilter.AllowFilter = False
        '
        'colb4o1
        '
        Me.colb4o1.Caption = "First"
        Me.colb4o1.FieldName = "b4o"
        Me.colb4o1.Name = "colb4o1"
        Me.colb4o1.OptionsColumn.AllowEdit = False
        Me.colb4o1.OptionsColumn.ReadOnly = True
        Me.colb4o1.OptionsFilter.AllowAutoFilter = False
        Me.colb4o1.OptionsFilter.AllowFilter = False
        Me.colb4o1.Tag = "249"
        Me.colb4o1.Visible = True
        '
        'colb4err1
        '
        Me.colb4err1.Caption = "Error"
        Me.colb4err1.FieldName = "b4err"
        Me.colb4err1.Name = "colb4err1"
        Me.colb4err1.OptionsColumn.AllowEdit = False
        Me.colb4err1.OptionsColumn.ReadOnly = True
        Me.colb4err1.OptionsFilter.AllowAutoFilter = False
        Me.colb4err1.OptionsFilter.AllowFilter = False
        Me.colb4err1.Tag = "250"
        Me.colb4err1.Visible = True
        '
        'colb4ao1
        '
        Me.colb4ao1.Caption = "Choice"
        Me.colb4ao1.FieldName = "b4ao"
        Me.colb4ao1.Name = "colb4ao1"
        Me.colb4ao1.OptionsColumn.AllowEdit = False
        Me.colb4ao1.OptionsColumn.ReadOnly = True
        Me.colb4ao1.OptionsFilter.AllowAutoFilter = False
        Me.colb4ao1.OptionsFilter.AllowFilter = False
        Me.colb4ao1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom)})
        Me.colb4ao1.Tag = "251"
        Me.colb4ao1.Visible = True
        '
        'BandedGridColumn4
        '
        Me.BandedGridColumn4.AppearanceCell.BackColor = System.Drawing.Color.Black
        Me.BandedGridColumn4.AppearanceCell.Options.UseBackColor = True
        Me.BandedGridColumn4.MinWidth = 10
        Me.BandedGridColumn4.Name = "BandedGridColumn4"
        Me.BandedGridColumn4.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn4.OptionsColumn.AllowSize = False
        Me.BandedGridColumn4.OptionsColumn.FixedWidth = True
        Me.BandedGridColumn4.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn4.OptionsFilter.AllowAutoFilter = False
        Me.BandedGridColumn4.OptionsFilter.AllowFilter = False
        Me.BandedGridColumn4.Visible = True
        Me.BandedGridColumn4.Width = 10
        '
        'xgb5
        '
        Me.xgb5.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.xgb5.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        Me.xgb5.AppearanceHeader.Options.UseFont = True
        Me.xgb5.AppearanceHeader.Options.UseForeColor = True
        Me.xgb5.Caption = "gridBand5"
        Me.xgb5.Columns.Add(Me.colb5r1)
        Me.xgb5.Columns.Add(Me.colb5lp1)
        Me.xgb5.Columns.Add(Me.colb5s1)
        Me.xgb5.Columns.Add(Me.colb5i1)
        Me.xgb5.Columns.Add(Me.colb5p1)
        Me.xgb5.Columns.Add(Me.colb5o1)
        Me.xgb5.Columns.Add(Me.colb5err1)
        Me.xgb5.Columns.Add(Me.colb5ao1)
        Me.xgb5.Columns.Add(Me.BandedGridColumn5)
        Me.xgb5.Name = "xgb5"
        Me.xgb5.VisibleIndex = 5
        Me.xgb5.Width = 460
        '
        'colb5r1
        '
        Me.colb5r1.Caption = "Relation"
        Me.colb5r1.FieldName = "b5r"
        Me.colb5r1.Name = "colb5r1"
        Me.colb5r1.OptionsColumn.AllowEdit = False
        Me.colb5r1.OptionsColumn.ReadOnly = True
        Me.colb5r1.OptionsFilter.AllowAutoFilter = False
        Me.colb5r1.OptionsFilter.AllowFilter = False
        Me.colb5r1.Tag = "246"
        Me.colb5r1.Visible = True
        '
        'colb5lp1
        '
        Me.colb5lp1.Caption = "LP Total"
        Me.colb5lp1.DisplayFormat.FormatString = "n00"
        Me.colb5lp1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colb5lp1.FieldName = "b5lp"
        Me.colb5lp1.Name = "colb5lp1"
        Me.colb5lp1.OptionsColumn.AllowEdit = False
        Me.colb5lp1.OptionsColumn.ReadOnly = True
        Me.colb5lp1.OptionsFilter.AllowAutoFilter = False
        Me.colb5lp1.OptionsFilter.AllowFilter = False
        Me.colb5lp1.Tag = "347"
        Me.colb5lp1.Visible = True
        '
        'colb5s1
        '
        Me.colb5s1.Caption = "Propability"
        Me.colb5s1.FieldName = "b5s"
        Me.colb5s1.Name = "colb5s1"
        Me.colb5s1.OptionsColumn.AllowEdit = False
        Me.colb5s1.OptionsColumn.ReadOnly = True
        Me.colb5s1.OptionsFilter.AllowAutoFilter = False
        Me.colb5s1.OptionsFilter.AllowFilter = False
        Me.colb5s1.Tag = "247"
        Me.colb5s1.Visible = True
        '
        'colb5i1
        '
        Me.colb5i1.Caption = "Total P"
        Me.colb5i1.FieldName = "b5i"
        Me.colb5i1.Name = "colb5i1"
        Me.colb5i1.OptionsColumn.AllowEdit = False
        Me.colb5i1.OptionsColumn.ReadOnly = True
        Me.colb5i1.OptionsFilter.AllowAutoFilter = False
        Me.colb5i1.OptionsFilter.AllowFilter = False
        Me.colb5i1.Tag = "248"
        '
        'colb5p1
        '
        Me.colb5p1.Caption = "LP Sum"
        Me.colb5p1.FieldName = "b5p"
        Me.colb5p1.Name = "colb5p1"
        Me.colb5p1.OptionsColumn.AllowEdit = False
        Me.colb5p1.OptionsColumn.ReadOnly = True
        Me.colb5p1.OptionsFilter.AllowAutoFilter = False
        Me.colb5p1.OptionsFilter.AllowFilter = False
        '
        'colb5o1
        '
        Me.colb5o1.Caption = "First"
        Me.colb5o1.FieldName = "b5o"
        Me.colb5o1.Name = "colb5o1"
        Me.colb5o1.OptionsColumn.AllowEdit = False
        Me.colb5o1.OptionsColumn.ReadOnly = True
        Me.colb5o1.OptionsFilter.AllowAutoFilter = False
        Me.colb5o1.OptionsFilter.AllowFilter = False
        Me.colb5o1.Tag = "249"
        Me.colb5o1.Visible = True
        '
        'colb5err1
        '
        Me.colb5err1.Caption = "Error"
        Me.colb5err1.FieldName = "b5err"
        Me.colb5err1.Name = "colb5err1"
        Me.colb5err1.OptionsColumn.AllowEdit = False
        Me.colb5err1.OptionsColumn.ReadOnly = True
        Me.colb5err1.OptionsFilter.AllowAutoFilter = False
        Me.colb5err1.OptionsFilter.AllowFilter = False
        Me.colb5err1.Tag = "250"
        Me.colb5err1.Visible = True
        '
        'colb5ao1
        '
        Me.colb5ao1.Caption = "Choice"
        Me.colb5ao1.FieldName = "b5ao"
        Me.colb5ao1.Name = "colb5ao1"
        Me.colb5ao1.OptionsColumn.AllowEdit = False
        Me.colb5ao1.OptionsColumn.ReadOnly = True
        Me.colb5ao1.OptionsFilter.AllowAutoFilter = False
        Me.colb5ao1.OptionsFilter.AllowFilter = False
        Me.colb5ao1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom)})
        Me.colb5ao1.Tag = "251"
        Me.colb5ao1.Visible = True
        '
        'BandedGridColumn5
        '
        Me.BandedGridColumn5.AppearanceCell.BackColor = System.Drawing.Color.Black
        Me.BandedGridColumn5.AppearanceCell.Options.UseBackColor = True
        Me.BandedGridColumn5.MinWidth = 10
        Me.BandedGridColumn5.Name = "BandedGridColumn5"
        Me.BandedGridColumn5.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn5.OptionsColumn.AllowSize = False
        Me.BandedGridColumn5.OptionsColumn.FixedWidth = True
        Me.BandedGridColumn5.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn5.OptionsFilter.AllowAutoFilter = False
        Me.BandedGridColumn5.OptionsFilter.AllowFilter = False
        Me.BandedGridColumn5.Visible = True
        Me.BandedGridColumn5.Width = 10
        '
        'xgb6
        '
        Me.xgb6.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.xgb6.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        Me.xgb6.AppearanceHeader.Options.UseFont = True
        Me.xgb6.AppearanceHeader.Options.UseForeColor = True
        Me.xgb6.Caption = "gridBand6"
        Me.xgb6.Columns.Add(Me.colb6r1)
        Me.xgb6.Columns.Add(Me.colb6lp1)
        Me.xgb6.Columns.Add(Me.colb6s1)
        Me.xgb6.Columns.Add(Me.colb6i1)
        Me.xgb6.Columns.Add(Me.colb6p1)
        Me.xgb6.Columns.Add(Me.colb6o1)
        Me.xgb6.Columns.Add(Me.colb6err1)
        Me.xgb6.Columns.Add(Me.colb6ao1)
        Me.xgb6.Columns.Add(Me.BandedGridColumn6)
        Me.xgb6.Name = "xgb6"
        Me.xgb6.VisibleIndex = 6
        Me.xgb6.Width = 460
        '
        'colb6r1
        '
        Me.colb6r1.Caption = "Relation"
        Me.colb6r1.FieldName = "b6r"
        Me.colb6r1.Name = "colb6r1"
        Me.colb6r1.OptionsColumn.AllowEdit = False
        Me.colb6r1.OptionsColumn.ReadOnly = True
        Me.colb6r1.OptionsFilter.AllowAutoFilter = False
        Me.colb6r1.OptionsFilter.AllowFilter = False
        Me.colb6r1.Tag = "246"
        Me.colb6r1.Visible = True
        '
        'colb6lp1
        '
        Me.colb6lp1.Caption = "LP Total"
        Me.colb6lp1.DisplayFormat.FormatString = "n00"
        Me.colb6lp1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colb6lp1.FieldName = "b6lp"
        Me.colb6lp1.Name = "colb6lp1"
        Me.colb6lp1.OptionsColumn.AllowEdit = False
        Me.colb6lp1.OptionsColumn.ReadOnly = True
        Me.colb6lp1.OptionsFilter.AllowAutoFilter = False
        Me.colb6lp1.OptionsFilter.AllowFilter = False
        Me.colb6lp1.Tag = "347"
        Me.colb6lp1.Visible = True
        '
        'colb6s1
        '
        Me.colb6s1.Caption = "Propability"
        Me.colb6s1.FieldName = "b6s"
        Me.colb6s1.Name = "colb6s1"
        Me.colb6s1.OptionsColumn.AllowEdit = False
        Me.colb6s1.OptionsColumn.ReadOnly = True
        Me.colb6s1.OptionsFilter.AllowAutoFilter = False
        Me.colb6s1.OptionsFilter.AllowFilter = False
        Me.colb6s1.Tag = "247"
        Me.colb6s1.Visible = True
        '
        'colb6i1
        '
        Me.colb6i1.Caption = "Total P"
        Me.colb6i1.FieldName = "b6i"
        Me.colb6i1.Name = "colb6i1"
        Me.colb6i1.OptionsColumn.AllowEdit = False
        Me.colb6i1.OptionsColumn.ReadOnly = True
        Me.colb6i1.OptionsFilter.AllowAutoFilter = False
        Me.colb6i1.OptionsFilter.AllowFilter = False
        Me.colb6i1.Tag = "248"
        '
        'colb6p1
        '
        Me.colb6p1.Caption = "LP Sum"
        Me.colb6p1.FieldName = "b6p"
        Me.colb6p1.Name = "colb6p1"
        Me.colb6p1.OptionsColumn.AllowEdit = False
        Me.colb6p1.OptionsColumn.ReadOnly = True
        Me.colb6p1.OptionsFilter.AllowAutoFilter = False
        Me.colb6p1.OptionsFilter.AllowFilter = False
        '
        'colb6o1
        '
        Me.colb6o1.Caption = "First"
        Me.colb6o1.FieldName = "b6o"
        Me.colb6o1.Name = "colb6o1"
        Me.colb6o1.OptionsColumn.AllowEdit = False
        Me.colb6o1.OptionsColumn.ReadOnly = True
        Me.colb6o1.OptionsFilter.AllowAutoFilter = False
        Me.colb6o1.OptionsFilter.AllowFilter = False
        Me.colb6o1.Tag = "249"
        Me.colb6o1.Visible = True
        '
        'colb6err1
        '
        Me.colb6err1.Caption = "Error"
        Me.colb6err1.FieldName = "b6err"
        Me.colb6err1.Name = "colb6err1"
        Me.colb6err1.OptionsColumn.AllowEdit = False
        Me.colb6err1.OptionsColumn.ReadOnly = True
        Me.colb6err1.OptionsFilter.AllowAutoFilter = False
        Me.colb6err1.OptionsFilter.AllowFilter = False
        Me.colb6err1.Tag = "250"
        Me.colb6err1.Visible = True
        '
        'colb6ao1
        '
        Me.colb6ao1.Caption = "Choice"
        Me.colb6ao1.FieldName = "b6ao"
        Me.colb6ao1.Name = "colb6ao1"
        Me.colb6ao1.OptionsColumn.AllowEdit = False
        Me.colb6ao1.OptionsColumn.ReadOnly = True
        Me.colb6ao1.OptionsFilter.AllowAutoFilter = False
        Me.colb6ao1.OptionsFilter.AllowFilter = False
        Me.colb6ao1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom)})
        Me.colb6ao1.Tag = "251"
        Me.colb6ao1.Visible = True
        '
        'BandedGridColumn6
        '
        Me.BandedGridColumn6.AppearanceCell.BackColor = System.Drawing.Color.Black
        Me.BandedGridColumn6.AppearanceCell.Options.UseBackColor = True
        Me.BandedGridColumn6.MinWidth = 10
        Me.BandedGridColumn6.Name = "BandedGridColumn6"
        Me.BandedGridColumn6.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn6.OptionsColumn.AllowSize = False
        Me.BandedGridColumn6.OptionsColumn.FixedWidth = True
        Me.BandedGridColumn6.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn6.OptionsFilter.AllowAutoFilter = False
        Me.BandedGridColumn6.OptionsFilter.AllowFilter = False
        Me.BandedGridColumn6.Visible = True
        Me.BandedGridColumn6.Width = 10
        '
        'xgb7
        '
        Me.xgb7.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.xgb7.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        Me.xgb7.AppearanceHeader.Options.UseFont = True
        Me.xgb7.AppearanceHeader.Options.UseForeColor = True
        Me.xgb7.Caption = "gridBand7"
        Me.xgb7.Columns.Add(Me.colb7r1)
        Me.xgb7.Columns.Add(Me.colb7lp1)
        Me.xgb7.Columns.Add(Me.colb7s1)
        Me.xgb7.Columns.Add(Me.colb7i1)
        Me.xgb7.Columns.Add(Me.colb7p1)
        Me.xgb7.Columns.Add(Me.colb7o1)
        Me.xgb7.Columns.Add(Me.colb7err1)
        Me.xgb7.Columns.Add(Me.colb7ao1)
        Me.xgb7.Columns.Add(Me.BandedGridColumn7)
        Me.xgb7.Name = "xgb7"
        Me.xgb7.VisibleIndex = 7
        Me.xgb7.Width = 460
        '
        'colb7r1
        '
        Me.colb7r1.Caption = "Relation"
        Me.colb7r1.FieldName = "b7r"
        Me.colb7r1.Name = "colb7r1"
        Me.colb7r1.OptionsColumn.AllowEdit = False
        Me.colb7r1.OptionsColumn.ReadOnly = True
        Me.colb7r1.OptionsFilter.AllowAutoFilter = False
        Me.colb7r1.OptionsFilter.AllowFilter = False
        Me.colb7r1.Tag = "246"
        Me.colb7r1.Visible = True
        '
        'colb7lp1
        '
        Me.colb7lp1.Caption = "LP Total"
        Me.colb7lp1.DisplayFormat.FormatString = "n00"
        Me.colb7lp1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colb7lp1.FieldName = "b7lp"
        Me.colb7lp1.Name = "colb7lp1"
        Me.colb7lp1.OptionsColumn.AllowEdit = False
        Me.colb7lp1.OptionsColumn.ReadOnly = True
        Me.colb7lp1.OptionsFilter.AllowAutoFilter = False
        Me.colb7lp1.OptionsFilter.AllowFilter = False
        Me.colb7lp1.Tag = "347"
        Me.colb7lp1.Visible = True
        '
        'colb7s1
        '
        Me.colb7s1.Caption = "Propability"
        Me.colb7s1.FieldName = "b7s"
        Me.colb7s1.Name = "colb7s1"
        Me.colb7s1.OptionsColumn.AllowEdit = False
        Me.colb7s1.OptionsColumn.ReadOnly = True
        Me.colb7s1.OptionsFilter.AllowAutoFilter = False
        Me.colb7s1.OptionsFilter.AllowFilter = False
        Me.colb7s1.Tag = "247"
        Me.colb7s1.Visible = True
        '
        'colb7i1
        '
        Me.colb7i1.Caption = "Total P"
        Me.colb7i1.FieldName = "b7i"
        Me.colb7i1.Name = "colb7i1"
        Me.colb7i1.OptionsColumn.AllowEdit = False
        Me.colb7i1.OptionsColumn.ReadOnly = True
        Me.colb7i1.OptionsFilter.AllowAutoFilter = False
        Me.colb7i1.OptionsFilter.AllowFilter = False
        Me.colb7i1.Tag = "248"
        '
        'colb7p1
        '
        Me.colb7p1.Caption = "LP Sum"
        Me.colb7p1.FieldName = "b7p"
        Me.colb7p1.Name = "colb7p1"
        Me.colb7p1.OptionsColumn.AllowEdit = False
        Me.colb7p1.OptionsColumn.ReadOnly = True
        Me.colb7p1.OptionsFilter.AllowAutoFilter = False
        Me.colb7p1.OptionsFilter.AllowFilter = False
        '
        'colb7o1
        '
        Me.colb7o1.Caption = "First"
        Me.colb7o1.FieldName = "b7o"
        Me.colb7o1.Name = "colb7o1"
        Me.colb7o1.OptionsColumn.AllowEdit = False
        Me.colb7o1.OptionsColumn.ReadOnly = True
        Me.colb7o1.OptionsFilter.AllowAutoFilter = False
        Me.colb7o1.OptionsFilter.AllowFilter = False
        Me.colb7o1.Tag = "249"
        Me.colb7o1.Visible = True
        '
        'colb7err1
        '
        Me.colb7err1.Caption = "Error"
        Me.colb7err1.FieldName = "b7err"
        Me.colb7err1.Name = "colb7err1"
        Me.colb7err1.OptionsColumn.AllowEdit = False
        Me.colb7err1.OptionsColumn.ReadOnly = True
        Me.colb7err1.OptionsFilter.AllowAutoFilter = False
        Me.colb7err1.OptionsFilter.AllowFilter = False
        Me.colb7err1.Tag = "250"
        Me.colb7err1.Visible = True
        '
        'colb7ao1
        '
        Me.colb7ao1.Caption = "Choice"
        Me.colb7ao1.FieldName = "b7ao"
        Me.colb7ao1.Name = "colb7ao1"
        Me.colb7ao1.OptionsColumn.AllowEdit = False
        Me.colb7ao1.OptionsColumn.ReadOnly = True
        Me.colb7ao1.OptionsFilter.AllowAutoFilter = False
        Me.colb7ao1.OptionsFilter.AllowFilter = False
        Me.colb7ao1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom)})
        Me.colb7ao1.Tag = "251"
        Me.colb7ao1.Visible = True
        '
        'BandedGridColumn7
        '
        Me.BandedGridColumn7.AppearanceCell.BackColor = System.Drawing.Color.Black
        Me.BandedGridColumn7.AppearanceCell.Options.UseBackColor = True
        Me.BandedGridColumn7.MinWidth = 10
        Me.BandedGridColumn7.Name = "BandedGridColumn7"
        Me.BandedGridColumn7.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn7.OptionsColumn.AllowSize = False
        Me.BandedGridColumn7.OptionsColumn.FixedWidth = True
        Me.BandedGridColumn7.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn7.OptionsFilter.AllowAutoFilter = False
        Me.BandedGridColumn7.OptionsFilter.AllowFilter = False
        Me.BandedGridColumn7.Visible = True
        Me.BandedGridColumn7.Width = 10
        '
        'xgb8
        '
        Me.xgb8.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.xgb8.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        Me.xgb8.AppearanceHeader.Options.UseFont = True
        Me.xgb8.AppearanceHeader.Options.UseForeColor = True
        Me.xgb8.Caption = "gridBand8"
        Me.xgb8.Columns.Add(Me.colb8r1)
        Me.xgb8.Columns.Add(Me.colb8lp1)
        Me.xgb8.Columns.Add(Me.colb8s1)
        Me.xgb8.Columns.Add(Me.colb8i1)
        Me.xgb8.Columns.Add(Me.colb8p1)
        Me.xgb8.Columns.Add(Me.colb8o1)
        Me.xgb8.Columns.Add(Me.colb8err1)
        Me.xgb8.Columns.Add(Me.colb8ao1)
        Me.xgb8.Columns.Add(Me.BandedGridColumn8)
        Me.xgb8.Name = "xgb8"
        Me.xgb8.VisibleIndex = 8
        Me.xgb8.Width = 460
        '
        'colb8r1
        '
        Me.colb8r1.Caption = "Relation"
        Me.colb8r1.FieldName = "b8r"
        Me.colb8r1.Name = "colb8r1"
        Me.colb8r1.OptionsColumn.AllowEdit = False
        Me.colb8r1.OptionsColumn.ReadOnly = True
        Me.colb8r1.OptionsFilter.AllowAutoFilter = False
        Me.colb8r1.OptionsFilter.AllowFilter = False
        Me.colb8r1.Tag = "246"
        Me.colb8r1.Visible = True
        '
        'colb8lp1
        '
        Me.colb8lp1.Caption = "LP Total"
        Me.colb8lp1.DisplayFormat.FormatString = "n00"
        Me.colb8lp1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colb8lp1.FieldName = "b8lp"
        Me.colb8lp1.Name = "colb8lp1"
        Me.colb8lp1.OptionsColumn.AllowEdit = False
        Me.colb8lp1.OptionsColumn.ReadOnly = True
        Me.colb8lp1.OptionsFilter.AllowAutoFilter = False
        Me.colb8lp1.OptionsFilter.AllowFilter = False
        Me.colb8lp1.Tag = "347"
        Me.colb8lp1.Visible = True
        '
        'colb8s1
        '
        Me.colb8s1.Caption = "Propability"
        Me.colb8s1.FieldName = "b8s"
        Me.colb8s1.Name = "colb8s1"
    End Sub
End Class
