<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class xfrmTraits
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents panTop As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents xluPolicy As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents xtxtName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents xbtnAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xbtnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xGCTraits As DevExpress.XtraGrid.GridControl
    Friend WithEvents xGVTraits As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colTrait As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUsed As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWarn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPriority As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMinVal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOptimal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMaxVal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents xrchk As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents xucDist As TorleVio.GenePro.xucTraitDistribution
    Friend WithEvents panBottom As System.Windows.Forms.Panel
    Friend WithEvents xbtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xbtnExit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dsPolicies As TorleVio.GenePro.dsBreedPolicies
    Friend WithEvents dsBPTraits As TorleVio.GenePro.dsBreedPolicyTraits
    Friend WithEvents bsBPTraits As System.Windows.Forms.BindingSource
    Friend WithEvents oleCon As System.Data.OleDb.OleDbConnection
    Friend WithEvents daBPTraits As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.panTop = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.xluPolicy = New DevExpress.XtraEditors.LookUpEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.xtxtName = New DevExpress.XtraEditors.TextEdit()
        Me.xbtnAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.xbtnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.xGCTraits = New DevExpress.XtraGrid.GridControl()
        Me.xGVTraits = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colTrait = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUsed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWarn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPriority = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMinVal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOptimal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMaxVal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.xrchk = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.xucDist = New TorleVio.GenePro.xucTraitDistribution()
        Me.panBottom = New System.Windows.Forms.Panel()
        Me.xbtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.xbtnExit = New DevExpress.XtraEditors.SimpleButton()
        Me.dsPolicies = New TorleVio.GenePro.dsBreedPolicies()
        Me.dsBPTraits = New TorleVio.GenePro.dsBreedPolicyTraits()
        Me.bsBPTraits = New System.Windows.Forms.BindingSource(Me.components)
        Me.oleCon = New System.Data.OleDb.OleDbConnection()
        Me.daBPTraits = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        CType(Me.xluPolicy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xtxtName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xGCTraits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xGVTraits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsPolicies, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsBPTraits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsBPTraits, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panTop.SuspendLayout()
        Me.panBottom.SuspendLayout()
        Me.SuspendLayout()
        '
        'panTop
        '
        Me.panTop.Controls.Add(Me.Label1)
        Me.panTop.Controls.Add(Me.xluPolicy)
        Me.panTop.Controls.Add(Me.Label2)
        Me.panTop.Controls.Add(Me.xtxtName)
        Me.panTop.Controls.Add(Me.xbtnAdd)
        Me.panTop.Controls.Add(Me.xbtnDelete)
        Me.panTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.panTop.Name = "panTop"
        Me.panTop.Size = New System.Drawing.Size(1000, 60)
        Me.panTop.TabIndex = 0
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 20)
        Me.Label1.Tag = "cr1_0"
        Me.Label1.Text = "Breeding Policy"
        Me.xluPolicy.Location = New System.Drawing.Point(130, 6)
        Me.xluPolicy.Name = "xluPolicy"
        Me.xluPolicy.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name", "Name")})
        Me.xluPolicy.Properties.DataSource = Me.dsPolicies.BreedPolicies
        Me.xluPolicy.Properties.DisplayMember = "Name"
        Me.xluPolicy.Properties.NullText = ""
        Me.xluPolicy.Properties.ValueMember = "ID"
        Me.xluPolicy.Size = New System.Drawing.Size(300, 20)
        Me.xluPolicy.TabIndex = 1
        Me.Label2.Location = New System.Drawing.Point(8, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 20)
        Me.Label2.Tag = "cr1_1"
        Me.Label2.Text = "Policy Name:"
        Me.xtxtName.Location = New System.Drawing.Point(130, 32)
        Me.xtxtName.Name = "xtxtName"
        Me.xtxtName.Size = New System.Drawing.Size(300, 20)
        Me.xtxtName.TabIndex = 2
        Me.xbtnAdd.Location = New System.Drawing.Point(440, 30)
        Me.xbtnAdd.Name = "xbtnAdd"
        Me.xbtnAdd.Size = New System.Drawing.Size(110, 24)
        Me.xbtnAdd.TabIndex = 3
        Me.xbtnAdd.Tag = "481"
        Me.xbtnAdd.Text = "New Policy"
        Me.xbtnDelete.Location = New System.Drawing.Point(440, 4)
        Me.xbtnDelete.Name = "xbtnDelete"
        Me.xbtnDelete.Size = New System.Drawing.Size(110, 24)
        Me.xbtnDelete.TabIndex = 4
        Me.xbtnDelete.Tag = "482"
        Me.xbtnDelete.Text = "Delete Policy"
        '
        'xGCTraits
        '
        Me.xGCTraits.DataSource = Me.bsBPTraits
        Me.xGCTraits.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xGCTraits.MainView = Me.xGVTraits
        Me.xGCTraits.Name = "xGCTraits"
        Me.xGCTraits.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.xrchk})
        Me.xGCTraits.TabIndex = 5
        Me.xGCTraits.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.xGVTraits})
        Me.xGVTraits.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTrait, Me.colUsed, Me.colWarn, Me.colPriority, Me.colMinVal, Me.colOptimal, Me.colMaxVal})
        Me.xGVTraits.GridControl = Me.xGCTraits
        Me.xGVTraits.Name = "xGVTraits"
        Me.xGVTraits.OptionsView.ShowGroupPanel = False
        Me.colTrait.Caption = "Trait"
        Me.colTrait.FieldName = "TraitStr"
        Me.colTrait.Name = "colTrait"
        Me.colTrait.OptionsColumn.AllowEdit = False
        Me.colTrait.Tag = "cr1_3"
        Me.colTrait.Visible = True
        Me.colTrait.Width = 220
        Me.colUsed.Caption = "Include"
        Me.colUsed.ColumnEdit = Me.xrchk
        Me.colUsed.FieldName = "Used"
        Me.colUsed.Name = "colUsed"
        Me.colUsed.Tag = "cr1_7"
        Me.colUsed.Visible = True
        Me.colWarn.Caption = "Only Show Warning"
        Me.colWarn.ColumnEdit = Me.xrchk
        Me.colWarn.FieldName = "Warn"
        Me.colWarn.Name = "colWarn"
        Me.colWarn.Tag = "394"
        Me.colWarn.Visible = True
        Me.colPriority.Caption = "Priority"
        Me.colPriority.FieldName = "Priority"
        Me.colPriority.Name = "colPriority"
        Me.colPriority.Tag = "cr1_8"
        Me.colPriority.Visible = True
        Me.colMinVal.Caption = "Minimum"
        Me.colMinVal.FieldName = "MinVal"
        Me.colMinVal.Name = "colMinVal"
        Me.colMinVal.Tag = "cr1_9"
        Me.colMinVal.Visible = True
        Me.colOptimal.Caption = "Optimal"
        Me.colOptimal.FieldName = "Optimal"
        Me.colOptimal.Name = "colOptimal"
        Me.colOptimal.Tag = "cr1_10"
        Me.colOptimal.Visible = True
        Me.colMaxVal.Caption = "Maximum"
        Me.colMaxVal.FieldName = "MaxVal"
        Me.colMaxVal.Name = "colMaxVal"
        Me.colMaxVal.Tag = "cr1_11"
        Me.colMaxVal.Visible = True
        Me.xrchk.Name = "xrchk"
        '
        'xucDist
        '
        Me.xucDist.Dock = System.Windows.Forms.DockStyle.Right
        Me.xucDist.Name = "xucDist"
        Me.xucDist.Size = New System.Drawing.Size(488, 700)
        Me.xucDist.TabIndex = 6
        '
        'panBottom
        '
        Me.panBottom.Controls.Add(Me.xbtnSave)
        Me.panBottom.Controls.Add(Me.xbtnExit)
        Me.panBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.panBottom.Name = "panBottom"
        Me.panBottom.Size = New System.Drawing.Size(1000, 30)
        Me.panBottom.TabIndex = 7
        Me.xbtnSave.Dock = System.Windows.Forms.DockStyle.Right
        Me.xbtnSave.Name = "xbtnSave"
        Me.xbtnSave.Size = New System.Drawing.Size(107, 30)
        Me.xbtnSave.TabIndex = 8
        Me.xbtnSave.Tag = "127"
        Me.xbtnSave.Text = "Save"
        Me.xbtnExit.Dock = System.Windows.Forms.DockStyle.Right
        Me.xbtnExit.Name = "xbtnExit"
        Me.xbtnExit.Size = New System.Drawing.Size(107, 30)
        Me.xbtnExit.TabIndex = 9
        Me.xbtnExit.Tag = "40"
        Me.xbtnExit.Text = "Exit"
        '
        'data
        '
        Me.dsPolicies.DataSetName = "dsBreedPolicies"
        Me.dsBPTraits.DataSetName = "dsBreedPolicyTraits"
        Me.bsBPTraits.DataMember = "BreedPolicyTraits"
        Me.bsBPTraits.DataSource = Me.dsBPTraits
        Me.daBPTraits.SelectCommand = Me.OleDbSelectCommand1
        Me.daBPTraits.UpdateCommand = Me.OleDbUpdateCommand1
        Me.daBPTraits.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "BreedPolicyTraits")})
        Me.OleDbSelectCommand1.CommandText = "SELECT ID, PolicyID, TraitNum, Used, Optimal, MinVal, MaxVal, Priority, MinPropability, Warn FROM BreedPolicyTraits WHERE (PolicyID = ?)"
        Me.OleDbSelectCommand1.Connection = Me.oleCon
        Me.OleDbSelectCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("PolicyID", System.Data.OleDb.OleDbType.[Integer], 0, "PolicyID")})
        Me.OleDbUpdateCommand1.CommandText = "UPDATE BreedPolicyTraits SET Used = ?, Optimal = ?, MinVal = ?, MaxVal = ?, Priority = ?, Warn = ? WHERE (ID = ?)"
        Me.OleDbUpdateCommand1.Connection = Me.oleCon
        Me.OleDbUpdateCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Used", System.Data.OleDb.OleDbType.[Boolean], 2, "Used"), New System.Data.OleDb.OleDbParameter("Optimal", System.Data.OleDb.OleDbType.[Double], 0, "Optimal"), New System.Data.OleDb.OleDbParameter("MinVal", System.Data.OleDb.OleDbType.[Double], 0, "MinVal"), New System.Data.OleDb.OleDbParameter("MaxVal", System.Data.OleDb.OleDbType.[Double], 0, "MaxVal"), New System.Data.OleDb.OleDbParameter("Priority", System.Data.OleDb.OleDbType.[Double], 0, "Priority"), New System.Data.OleDb.OleDbParameter("Warn", System.Data.OleDb.OleDbType.[Boolean], 2, "Warn"), New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing)})
        '
        'xfrmTraits
        '
        Me.ClientSize = New System.Drawing.Size(1000, 760)
        Me.Controls.Add(Me.xGCTraits)
        Me.Controls.Add(Me.xucDist)
        Me.Controls.Add(Me.panTop)
        Me.Controls.Add(Me.panBottom)
        Me.Name = "xfrmTraits"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Tag = "cr1_0"
        Me.Text = "Breeding Policy"
        CType(Me.xluPolicy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xtxtName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xGCTraits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xGVTraits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsPolicies, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsBPTraits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsBPTraits, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panTop.ResumeLayout(False)
        Me.panBottom.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
