<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class xfrmSync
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

    Friend WithEvents xPG As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents oleCon As System.Data.OleDb.OleDbConnection
    Friend WithEvents daTraits As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents dsTraits As TorleVio.GenePro.dsTraits
    Friend WithEvents daAnimals As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents dsAnimals As TorleVio.GenePro.dsAnimals
    Friend WithEvents daAnimalDetails As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents dsAnimalDetails As TorleVio.GenePro.dsAnimalDetails
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(xfrmSync))
        Me.xPG = New DevExpress.XtraEditors.ProgressBarControl()
        Me.oleCon = New System.Data.OleDb.OleDbConnection()
        Me.daTraits = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.dsTraits = New TorleVio.GenePro.dsTraits()
        Me.daAnimals = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.dsAnimals = New TorleVio.GenePro.dsAnimals()
        Me.daAnimalDetails = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.dsAnimalDetails = New TorleVio.GenePro.dsAnimalDetails()
        CType(Me.xPG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsTraits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsAnimals, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsAnimalDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'xPG
        '
        Me.xPG.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xPG.Location = New System.Drawing.Point(7, 14)
        Me.xPG.Name = "xPG"
        Me.xPG.Size = New System.Drawing.Size(339, 14)
        Me.xPG.TabIndex = 0
        '
        'oleCon
        '
        Me.oleCon.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=""C:\Users\user\Documents\GenePro\Data\BeefPro.GPD"""
        '
        'daTraits
        '
        Me.daTraits.DeleteCommand = Me.OleDbDeleteCommand1
        Me.daTraits.InsertCommand = Me.OleDbInsertCommand1
        Me.daTraits.SelectCommand = Me.OleDbSelectCommand1
        Me.daTraits.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Traits", New System.Data.Common.DataColumnMapping() {
            New System.Data.Common.DataColumnMapping("BreedAVG", "BreedAVG"),
            New System.Data.Common.DataColumnMapping("CheckSum", "CheckSum"),
            New System.Data.Common.DataColumnMapping("Code", "Code"),
            New System.Data.Common.DataColumnMapping("HerdAVG", "HerdAVG"),
            New System.Data.Common.DataColumnMapping("ID", "ID"),
            New System.Data.Common.DataColumnMapping("Name", "Name"),
            New System.Data.Common.DataColumnMapping("Num", "Num"),
            New System.Data.Common.DataColumnMapping("SourceType", "SourceType")})})
        Me.daTraits.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM Traits WHERE (ID = ?)"
        Me.OleDbDeleteCommand1.Connection = Me.oleCon
        Me.OleDbDeleteCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO Traits(BreedAVG, CheckSum, Code, HerdAVG, Name, Num, SourceType) VALUES (?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.oleCon
        Me.OleDbInsertCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {
            New System.Data.OleDb.OleDbParameter("BreedAVG", System.Data.OleDb.OleDbType.[Single], 0, "BreedAVG"),
            New System.Data.OleDb.OleDbParameter("CheckSum", System.Data.OleDb.OleDbType.[Single], 0, "CheckSum"),
            New System.Data.OleDb.OleDbParameter("Code", System.Data.OleDb.OleDbType.VarWChar, 8, "Code"),
            New System.Data.OleDb.OleDbParameter("HerdAVG", System.Data.OleDb.OleDbType.[Single], 0, "HerdAVG"),
            New System.Data.OleDb.OleDbParameter("Name", System.Data.OleDb.OleDbType.VarWChar, 64, "Name"),
            New System.Data.OleDb.OleDbParameter("Num", System.Data.OleDb.OleDbType.[Integer], 0, "Num"),
            New System.Data.OleDb.OleDbParameter("SourceType", System.Data.OleDb.OleDbType.[Integer], 0, "SourceType")})
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT BreedAVG, CheckSum, Code, HerdAVG, ID, Name, Num, SourceType FROM Traits"
        Me.OleDbSelectCommand1.Connection = Me.oleCon
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE Traits SET BreedAVG = ?, CheckSum = ?, Code = ?, HerdAVG = ?, Name = ?, Num = ?, SourceType = ? WHERE (ID = ?)"
        Me.OleDbUpdateCommand1.Connection = Me.oleCon
        Me.OleDbUpdateCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {
            New System.Data.OleDb.OleDbParameter("BreedAVG", System.Data.OleDb.OleDbType.[Single], 0, "BreedAVG"),
            New System.Data.OleDb.OleDbParameter("CheckSum", System.Data.OleDb.OleDbType.[Single], 0, "CheckSum"),
            New System.Data.OleDb.OleDbParameter("Code", System.Data.OleDb.OleDbType.VarWChar, 8, "Code"),
            New System.Data.OleDb.OleDbParameter("HerdAVG", System.Data.OleDb.OleDbType.[Single], 0, "HerdAVG"),
            New System.Data.OleDb.OleDbParameter("Name", System.Data.OleDb.OleDbType.VarWChar, 64, "Name"),
            New System.Data.OleDb.OleDbParameter("Num", System.Data.OleDb.OleDbType.[Integer], 0, "Num"),
            New System.Data.OleDb.OleDbParameter("SourceType", System.Data.OleDb.OleDbType.[Integer], 0, "SourceType"),
            New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing)})
        '
        'dsTraits
        '
        Me.dsTraits.DataSetName = "dsTraits"
        Me.dsTraits.Locale = New System.Globalization.CultureInfo("en-ZA")
        Me.dsTraits.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'daAnimals
        '
        Me.daAnimals.DeleteCommand = Me.OleDbDeleteCommand2
        Me.daAnimals.InsertCommand = Me.OleDbInsertCommand2
        Me.daAnimals.SelectCommand = Me.OleDbSelectCommand2
        Me.daAnimals.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Animals", New System.Data.Common.DataColumnMapping() {
            New System.Data.Common.DataColumnMapping("DamDBID", "DamDBID"),
            New System.Data.Common.DataColumnMapping("DamID", "DamID"),
            New System.Data.Common.DataColumnMapping("DBID", "DBID"),
            New System.Data.Common.DataColumnMapping("HerdID", "HerdID"),
            New System.Data.Common.DataColumnMapping("ID", "ID"),
            New System.Data.Common.DataColumnMapping("IDnr", "IDnr"),
            New System.Data.Common.DataColumnMapping("SireDBID", "SireDBID"),
            New System.Data.Common.DataColumnMapping("SireID", "SireID")})})
        Me.daAnimals.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'OleDbDeleteCommand2
        '
        Me.OleDbDeleteCommand2.CommandText = "DELETE FROM Animals WHERE (ID = ?)"
        Me.OleDbDeleteCommand2.Connection = Me.oleCon
        Me.OleDbDeleteCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand2
        '
        Me.OleDbInsertCommand2.CommandText = "INSERT INTO Animals(DamDBID, DamID, DBID, HerdID, IDnr, SireDBID, SireID) VALUES (?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand2.Connection = Me.oleCon
        Me.OleDbInsertCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {
            New System.Data.OleDb.OleDbParameter("DamDBID", System.Data.OleDb.OleDbType.[Integer], 0, "DamDBID"),
            New System.Data.OleDb.OleDbParameter("DamID", System.Data.OleDb.OleDbType.[Integer], 0, "DamID"),
            New System.Data.OleDb.OleDbParameter("DBID", System.Data.OleDb.OleDbType.[Integer], 0, "DBID"),
            New System.Data.OleDb.OleDbParameter("HerdID", System.Data.OleDb.OleDbType.[Integer], 0, "HerdID"),
            New System.Data.OleDb.OleDbParameter("IDnr", System.Data.OleDb.OleDbType.VarWChar, 64, "IDnr"),
            New System.Data.OleDb.OleDbParameter("SireDBID", System.Data.OleDb.OleDbType.[Integer], 0, "SireDBID"),
            New System.Data.OleDb.OleDbParameter("SireID", System.Data.OleDb.OleDbType.[Integer], 0, "SireID")})
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT DamDBID, DamID, DBID, HerdID, ID, IDnr, SireDBID, SireID FROM Animals"
        Me.OleDbSelectCommand2.Connection = Me.oleCon
        '
        'OleDbUpdateCommand2
        '
        Me.OleDbUpdateCommand2.CommandText = "UPDATE Animals SET DamDBID = ?, DamID = ?, DBID = ?, HerdID = ?, IDnr = ?, SireDBID = ?, SireID = ? WHERE (ID = ?)"
        Me.OleDbUpdateCommand2.Connection = Me.oleCon
        Me.OleDbUpdateCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {
            New System.Data.OleDb.OleDbParameter("DamDBID", System.Data.OleDb.OleDbType.[Integer], 0, "DamDBID"),
            New System.Data.OleDb.OleDbParameter("DamID", System.Data.OleDb.OleDbType.[Integer], 0, "DamID"),
            New System.Data.OleDb.OleDbParameter("DBID", System.Data.OleDb.OleDbType.[Integer], 0, "DBID"),
            New System.Data.OleDb.OleDbParameter("HerdID", System.Data.OleDb.OleDbType.[Integer], 0, "HerdID"),
            New System.Data.OleDb.OleDbParameter("IDnr", System.Data.OleDb.OleDbType.VarWChar, 64, "IDnr"),
            New System.Data.OleDb.OleDbParameter("SireDBID", System.Data.OleDb.OleDbType.[Integer], 0, "SireDBID"),
            New System.Data.OleDb.OleDbParameter("SireID", System.Data.OleDb.OleDbType.[Integer], 0, "SireID"),
            New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing)})
        '
        'dsAnimals
        '
        Me.dsAnimals.DataSetName = "dsAnimals"
        Me.dsAnimals.Locale = New System.Globalization.CultureInfo("en-ZA")
        Me.dsAnimals.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'daAnimalDetails
        '
        Me.daAnimalDetails.DeleteCommand = Me.OleDbDeleteCommand3
        Me.daAnimalDetails.InsertCommand = Me.OleDbInsertCommand3
        Me.daAnimalDetails.SelectCommand = Me.OleDbSelectCommand3
        Me.daAnimalDetails.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "AnimalDetails", New System.Data.Common.DataColumnMapping() {
            New System.Data.Common.DataColumnMapping("ID", "ID"),
            New System.Data.Common.DataColumnMapping("Animal", "Animal"),
            New System.Data.Common.DataColumnMapping("Male", "Male"),
            New System.Data.Common.DataColumnMapping("Birthdate", "Birthdate"),
            New System.Data.Common.DataColumnMapping("RegNumber", "RegNumber"),
            New System.Data.Common.DataColumnMapping("PriSection", "PriSection"),
            New System.Data.Common.DataColumnMapping("SubSection", "SubSection"),
            New System.Data.Common.DataColumnMapping("Inbreed", "Inbreed"),
            New System.Data.Common.DataColumnMapping("Active", "Active"),
            New System.Data.Common.DataColumnMapping("CalvingSeason", "CalvingSeason"),
            New System.Data.Common.DataColumnMapping("GroupCode", "GroupCode"),
            New System.Data.Common.DataColumnMapping("Status", "Status"),
            New System.Data.Common.DataColumnMapping("BreedingBull", "BreedingBull"),
            New System.Data.Common.DataColumnMapping("NumCalves", "NumCalves"),
            New System.Data.Common.DataColumnMapping("Pregnant", "Pregnant"),
            New System.Data.Common.DataColumnMapping("TypedBLUP", "TypedBLUP"),
            New System.Data.Common.DataColumnMapping("t1", "t1"),
            New System.Data.Common.DataColumnMapping("a1", "a1"),
            New System.Data.Common.DataColumnMapping("t2", "t2"),
            New System.Data.Common.DataColumnMapping("a2", "a2"),
            New System.Data.Common.DataColumnMapping("t3", "t3"),
            New System.Data.Common.DataColumnMapping("a3", "a3"),
            New System.Data.Common.DataColumnMapping("t4", "t4"),
            New System.Data.Common.DataColumnMapping("a4", "a4"),
            New System.Data.Common.DataColumnMapping("t5", "t5"),
            New System.Data.Common.DataColumnMapping("a5", "a5"),
            New System.Data.Common.DataColumnMapping("t6", "t6"),
            New System.Data.Common.DataColumnMapping("a6", "a6"),
            New System.Data.Common.DataColumnMapping("t7", "t7"),
            New System.Data.Common.DataColumnMapping("a7", "a7"),
            New System.Data.Common.DataColumnMapping("t8", "t8"),
            New System.Data.Common.DataColumnMapping("a8", "a8"),
            New System.Data.Common.DataColumnMapping("t9", "t9"),
            New System.Data.Common.DataColumnMapping("a9", "a9"),
            New System.Data.Common.DataColumnMapping("t10", "t10"),
            New System.Data.Common.DataColumnMapping("a10", "a10"),
            New System.Data.Common.DataColumnMapping("t11", "t11"),
            New System.Data.Common.DataColumnMapping("a11", "a11"),
            New System.Data.Common.DataColumnMapping("t12", "t12"),
            New System.Data.Common.DataColumnMapping("a12", "a12"),
            New System.Data.Common.DataColumnMapping("t13", "t13"),
            New System.Data.Common.DataColumnMapping("a13", "a13"),
            New System.Data.Common.DataColumnMapping("t14", "t14"),
            New System.Data.Common.DataColumnMapping("a14", "a14"),
            New System.Data.Common.DataColumnMapping("t15", "t15"),
            New System.Data.Common.DataColumnMapping("a15", "a15"),
            New System.Data.Common.DataColumnMapping("t16", "t16"),
            New System.Data.Common.DataColumnMapping("a16", "a16"),
            New System.Data.Common.DataColumnMapping("t17", "t17"),
            New System.Data.Common.DataColumnMapping("a17", "a17"),
            New System.Data.Common.DataColumnMapping("t18", "t18"),
            New System.Data.Common.DataColumnMapping("a18", "a18"),
            New System.Data.Common.DataColumnMapping("t19", "t19"),
            New System.Data.Common.DataColumnMapping("a19", "a19"),
            New System.Data.Common.DataColumnMapping("t20", "t20"),
            New System.Data.Common.DataColumnMapping("a20", "a20"),
            New System.Data.Common.DataColumnMapping("t21", "t21"),
            New System.Data.Common.DataColumnMapping("a21", "a21"),
            New System.Data.Common.DataColumnMapping("t22", "t22"),
            New System.Data.Common.DataColumnMapping("a22", "a22"),
            New System.Data.Common.DataColumnMapping("t23", "t23"),
            New System.Data.Common.DataColumnMapping("a23", "a23"),
            New System.Data.Common.DataColumnMapping("t24", "t24"),
            New System.Data.Common.DataColumnMapping("a24", "a24"),
            New System.Data.Common.DataColumnMapping("t25", "t25"),
            New System.Data.Common.DataColumnMapping("a25", "a25"),
            New System.Data.Common.DataColumnMapping("t26", "t26"),
            New System.Data.Common.DataColumnMapping("a26", "a26"),
            New System.Data.Common.DataColumnMapping("t27", "t27"),
            New System.Data.Common.DataColumnMapping("a27", "a27"),
            New System.Data.Common.DataColumnMapping("t28", "t28"),
            New System.Data.Common.DataColumnMapping("a28", "a28"),
            New System.Data.Common.DataColumnMapping("t29", "t29"),
            New System.Data.Common.DataColumnMapping("a29", "a29"),
            New System.Data.Common.DataColumnMapping("t30", "t30"),
            New System.Data.Common.DataColumnMapping("a30", "a30"),
            New System.Data.Common.DataColumnMapping("OwnerAnimal", "OwnerAnimal"),
            New System.Data.Common.DataColumnMapping("BLUBInbreed", "BLUBInbreed"),
            New System.Data.Common.DataColumnMapping("tmpbv1", "tmpbv1"),
            New System.Data.Common.DataColumnMapping("tmpbv2", "tmpbv2"),
            New System.Data.Common.DataColumnMapping("tmpf", "tmpf"),
            New System.Data.Common.DataColumnMapping("t31", "t31"),
            New System.Data.Common.DataColumnMapping("a31", "a31"),
            New System.Data.Common.DataColumnMapping("t32", "t32"),
            New System.Data.Common.DataColumnMapping("a32", "a32"),
            New System.Data.Common.DataColumnMapping("t33", "t33"),
            New System.Data.Common.DataColumnMapping("a33", "a33"),
            New System.Data.Common.DataColumnMapping("t34", "t34"),
            New System.Data.Common.DataColumnMapping("a34", "a34"),
            New System.Data.Common.DataColumnMapping("t35", "t35"),
            New System.Data.Common.DataColumnMapping("a35", "a35"),
            New System.Data.Common.DataColumnMapping("t36", "t36"),
            New System.Data.Common.DataColumnMapping("a36", "a36"),
            New System.Data.Common.DataColumnMapping("t37", "t37"),
            New System.Data.Common.DataColumnMapping("a37", "a37"),
            New System.Data.Common.DataColumnMapping("t38", "t38"),
            New System.Data.Common.DataColumnMapping("a38", "a38"),
            New System.Data.Common.DataColumnMapping("t39", "t39"),
            New System.Data.Common.DataColumnMapping("a39", "a39"),
            New System.Data.Common.DataColumnMapping("t40", "t40"),
            New System.Data.Common.DataColumnMapping("a40", "a40"),
            New System.Data.Common.DataColumnMapping("GenomPoll", "GenomPoll"),
            New System.Data.Common.DataColumnMapping("GenomBlack", "GenomBlack"),
            New System.Data.Common.DataColumnMapping("GenomRed", "GenomRed"),
            New System.Data.Common.DataColumnMapping("GenomMyostatin", "GenomMyostatin")})})
        Me.daAnimalDetails.UpdateCommand = Me.OleDbUpdateCommand3
        '
        'OleDbDeleteCommand3
        '
        Me.OleDbDeleteCommand3.CommandText = "DELETE FROM `AnimalDetails` WHERE ((`ID` = ?))"
        Me.OleDbDeleteCommand3.Connection = Me.oleCon
        Me.OleDbDeleteCommand3.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand3
        '
        Me.OleDbInsertCommand3.CommandText = resources.GetString("OleDbInsertCommand3.CommandText")
        Me.OleDbInsertCommand3.Connection = Me.oleCon
        Me.OleDbInsertCommand3.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {
            New System.Data.OleDb.OleDbParameter("Animal", System.Data.OleDb.OleDbType.[Integer], 0, "Animal"),
            New System.Data.OleDb.OleDbParameter("Male", System.Data.OleDb.OleDbType.[Boolean], 0, "Male"),
            New System.Data.OleDb.OleDbParameter("Birthdate", System.Data.OleDb.OleDbType.[Date], 0, "Birthdate"),
            New System.Data.OleDb.OleDbParameter("RegNumber", System.Data.OleDb.OleDbType.VarWChar, 0, "RegNumber"),
            New System.Data.OleDb.OleDbParameter("PriSection", System.Data.OleDb.OleDbType.VarWChar, 0, "PriSection"),
            New System.Data.OleDb.OleDbParameter("SubSection", System.Data.OleDb.OleDbType.VarWChar, 0, "SubSection"),
            New System.Data.OleDb.OleDbParameter("Inbreed", System.Data.OleDb.OleDbType.[Double], 0, "Inbreed"),
            New System.Data.OleDb.OleDbParameter("Active", System.Data.OleDb.OleDbType.[Boolean], 0, "Active"),
            New System.Data.OleDb.OleDbParameter("CalvingSeason", System.Data.OleDb.OleDbType.VarWChar, 0, "CalvingSeason"),
            New System.Data.OleDb.OleDbParameter("GroupCode", System.Data.OleDb.OleDbType.VarWChar, 0, "GroupCode"),
            New System.Data.OleDb.OleDbParameter("Status", System.Data.OleDb.OleDbType.VarWChar, 0, "Status"),
            New System.Data.OleDb.OleDbParameter("BreedingBull", System.Data.OleDb.OleDbType.[Boolean], 0, "BreedingBull"),
            New System.Data.OleDb.OleDbParameter("NumCalves", System.Data.OleDb.OleDbType.[Integer], 0, "NumCalves"),
            New System.Data.OleDb.OleDbParameter("Pregnant", System.Data.OleDb.OleDbType.[Boolean], 0, "Pregnant"),
            New System.Data.OleDb.OleDbParameter("TypedBLUP", System.Data.OleDb.OleDbType.[Boolean], 0, "TypedBLUP"),
            New System.Data.OleDb.OleDbParameter("t1", System.Data.OleDb.OleDbType.[Single], 0, "t1"),
            New System.Data.OleDb.OleDbParameter("a1", System.Data.OleDb.OleDbType.[Integer], 0, "a1"),
            New System.Data.OleDb.OleDbParameter("t2", System.Data.OleDb.OleDbType.[Single], 0, "t2"),
            New System.Data.OleDb.OleDbParameter("a2", System.Data.OleDb.OleDbType.[Integer], 0, "a2"),
            New System.Data.OleDb.OleDbParameter("t3", System.Data.OleDb.OleDbType.[Single], 0, "t3"),
            New System.Data.OleDb.OleDbParameter("a3", System.Data.OleDb.OleDbType.[Integer], 0, "a3"),
            New System.Data.OleDb.OleDbParameter("t4", System.Data.OleDb.OleDbType.[Single], 0, "t4"),
            New System.Data.OleDb.OleDbParameter("a4", System.Data.OleDb.OleDbType.[Integer], 0, "a4"),
            New System.Data.OleDb.OleDbParameter("t5", System.Data.OleDb.OleDbType.[Single], 0, "t5"),
            New System.Data.OleDb.OleDbParameter("a5", System.Data.OleDb.OleDbType.[Integer], 0, "a5"),
            New System.Data.OleDb.OleDbParameter("t6", System.Data.OleDb.OleDbType.[Single], 0, "t6"),
            New System.Data.OleDb.OleDbParameter("a6", System.Data.OleDb.OleDbType.[Integer], 0, "a6"),
            New System.Data.OleDb.OleDbParameter("t7", System.Data.OleDb.OleDbType.[Single], 0, "t7"),
            New System.Data.OleDb.OleDbParameter("a7", System.Data.OleDb.OleDbType.[Integer], 0, "a7"),
            New System.Data.OleDb.OleDbParameter("t8", System.Data.OleDb.OleDbType.[Single], 0, "t8"),
            New System.Data.OleDb.OleDbParameter("a8", System.Data.OleDb.OleDbType.[Integer], 0, "a8"),
            New System.Data.OleDb.OleDbParameter("t9", System.Data.OleDb.OleDbType.[Single], 0, "t9"),
            New System.Data.OleDb.OleDbParameter("a9", System.Data.OleDb.OleDbType.[Integer], 0, "a9"),
            New System.Data.OleDb.OleDbParameter("t10", System.Data.OleDb.OleDbType.[Single], 0, "t10"),
            New System.Data.OleDb.OleDbParameter("a10", System.Data.OleDb.OleDbType.[Integer], 0, "a10"),
            New System.Data.OleDb.OleDbParameter("t11", System.Data.OleDb.OleDbType.[Single], 0, "t11"),
            New System.Data.OleDb.OleDbParameter("a11", System.Data.OleDb.OleDbType.[Integer], 0, "a11"),
            New System.Data.OleDb.OleDbParameter("t12", System.Data.OleDb.OleDbType.[Single], 0, "t12"),
            New System.Data.OleDb.OleDbParameter("a12", System.Data.OleDb.OleDbType.[Integer], 0, "a12"),
            New System.Data.OleDb.OleDbParameter("t13", System.Data.OleDb.OleDbType.[Single], 0, "t13"),
            New System.Data.OleDb.OleDbParameter("a13", System.Data.OleDb.OleDbType.[Integer], 0, "a13"),
            New System.Data.OleDb.OleDbParameter("t14", System.Data.OleDb.OleDbType.[Single], 0, "t14"),
            New System.Data.OleDb.OleDbParameter("a14", System.Data.OleDb.OleDbType.[Integer], 0, "a14"),
            New System.Data.OleDb.OleDbParameter("t15", System.Data.OleDb.OleDbType.[Single], 0, "t15"),
            New System.Data.OleDb.OleDbParameter("a15", System.Data.OleDb.OleDbType.[Integer], 0, "a15"),
            New System.Data.OleDb.OleDbParameter("t16", System.Data.OleDb.OleDbType.[Single], 0, "t16"),
            New System.Data.OleDb.OleDbParameter("a16", System.Data.OleDb.OleDbType.[Integer], 0, "a16"),
            New System.Data.OleDb.OleDbParameter("t17", System.Data.OleDb.OleDbType.[Single], 0, "t17"),
            New System.Data.OleDb.OleDbParameter("a17", System.Data.OleDb.OleDbType.[Integer], 0, "a17"),
            New System.Data.OleDb.OleDbParameter("t18", System.Data.OleDb.OleDbType.[Single], 0, "t18"),
            New System.Data.OleDb.OleDbParameter("a18", System.Data.OleDb.OleDbType.[Integer], 0, "a18"),
            New System.Data.OleDb.OleDbParameter("t19", System.Data.OleDb.OleDbType.[Single], 0, "t19"),
            New System.Data.OleDb.OleDbParameter("a19", System.Data.OleDb.OleDbType.[Integer], 0, "a19"),
            New System.Data.OleDb.OleDbParameter("t20", System.Data.OleDb.OleDbType.[Single], 0, "t20"),
            New System.Data.OleDb.OleDbParameter("a20", System.Data.OleDb.OleDbType.[Integer], 0, "a20"),
            New System.Data.OleDb.OleDbParameter("t21", System.Data.OleDb.OleDbType.[Single], 0, "t21"),
            New System.Data.OleDb.OleDbParameter("a21", System.Data.OleDb.OleDbType.[Integer], 0, "a21"),
            New System.Data.OleDb.OleDbParameter("t22", System.Data.OleDb.OleDbType.[Single], 0, "t22"),
            New System.Data.OleDb.OleDbParameter("a22", System.Data.OleDb.OleDbType.[Integer], 0, "a22"),
            New System.Data.OleDb.OleDbParameter("t23", System.Data.OleDb.OleDbType.[Single], 0, "t23"),
            New System.Data.OleDb.OleDbParameter("a23", System.Data.OleDb.OleDbType.[Integer], 0, "a23"),
            New System.Data.OleDb.OleDbParameter("t24", System.Data.OleDb.OleDbType.[Single], 0, "t24"),
            New System.Data.OleDb.OleDbParameter("a24", System.Data.OleDb.OleDbType.[Integer], 0, "a24"),
            New System.Data.OleDb.OleDbParameter("t25", System.Data.OleDb.OleDbType.[Single], 0, "t25"),
            New System.Data.OleDb.OleDbParameter("a25", System.Data.OleDb.OleDbType.[Integer], 0, "a25"),
            New System.Data.OleDb.OleDbParameter("t26", System.Data.OleDb.OleDbType.[Single], 0, "t26"),
            New System.Data.OleDb.OleDbParameter("a26", System.Data.OleDb.OleDbType.[Integer], 0, "a26"),
            New System.Data.OleDb.OleDbParameter("t27", System.Data.OleDb.OleDbType.[Single], 0, "t27"),
            New System.Data.OleDb.OleDbParameter("a27", System.Data.OleDb.OleDbType.[Integer], 0, "a27"),
            New System.Data.OleDb.OleDbParameter("t28", System.Data.OleDb.OleDbType.[Single], 0, "t28"),
            New System.Data.OleDb.OleDbParameter("a28", System.Data.OleDb.OleDbType.[Integer], 0, "a28"),
            New System.Data.OleDb.OleDbParameter("t29", System.Data.OleDb.OleDbType.[Single], 0, "t29"),
            New System.Data.OleDb.OleDbParameter("a29", System.Data.OleDb.OleDbType.[Integer], 0, "a29"),
            New System.Data.OleDb.OleDbParameter("t30", System.Data.OleDb.OleDbType.[Single], 0, "t30"),
            New System.Data.OleDb.OleDbParameter("a30", System.Data.OleDb.OleDbType.[Integer], 0, "a30"),
            New System.Data.OleDb.OleDbParameter("OwnerAnimal", System.Data.OleDb.OleDbType.[Boolean], 0, "OwnerAnimal"),
            New System.Data.OleDb.OleDbParameter("BLUBInbreed", System.Data.OleDb.OleDbType.[Double], 0, "BLUBInbreed"),
            New System.Data.OleDb.OleDbParameter("tmpbv1", System.Data.OleDb.OleDbType.[Double], 0, "tmpbv1"),
            New System.Data.OleDb.OleDbParameter("tmpbv2", System.Data.OleDb.OleDbType.[Double], 0, "tmpbv2"),
            New System.Data.OleDb.OleDbParameter("tmpf", System.Data.OleDb.OleDbType.[Double], 0, "tmpf"),
            New System.Data.OleDb.OleDbParameter("t31", System.Data.OleDb.OleDbType.[Double], 0, "t31"),
            New System.Data.OleDb.OleDbParameter("a31", System.Data.OleDb.OleDbType.[Integer], 0, "a31"),
            New System.Data.OleDb.OleDbParameter("t32", System.Data.OleDb.OleDbType.[Double], 0, "t32"),
            New System.Data.OleDb.OleDbParameter("a32", System.Data.OleDb.OleDbType.[Integer], 0, "a32"),
            New System.Data.OleDb.OleDbParameter("t33", System.Data.OleDb.OleDbType.[Double], 0, "t33"),
            New System.Data.OleDb.OleDbParameter("a33", System.Data.OleDb.OleDbType.[Integer], 0, "a33"),
            New System.Data.OleDb.OleDbParameter("t34", System.Data.OleDb.OleDbType.[Double], 0, "t34"),
            New System.Data.OleDb.OleDbParameter("a34", System.Data.OleDb.OleDbType.[Integer], 0, "a34"),
            New System.Data.OleDb.OleDbParameter("t35", System.Data.OleDb.OleDbType.[Double], 0, "t35"),
            New System.Data.OleDb.OleDbParameter("a35", System.Data.OleDb.OleDbType.[Integer], 0, "a35"),
            New System.Data.OleDb.OleDbParameter("t36", System.Data.OleDb.OleDbType.[Double], 0, "t36"),
            New System.Data.OleDb.OleDbParameter("a36", System.Data.OleDb.OleDbType.[Integer], 0, "a36"),
            New System.Data.OleDb.OleDbParameter("t37", System.Data.OleDb.OleDbType.[Double], 0, "t37"),
            New System.Data.OleDb.OleDbParameter("a37", System.Data.OleDb.OleDbType.[Integer], 0, "a37"),
            New System.Data.OleDb.OleDbParameter("t38", System.Data.OleDb.OleDbType.[Double], 0, "t38"),
            New System.Data.OleDb.OleDbParameter("a38", System.Data.OleDb.OleDbType.[Integer], 0, "a38"),
            New System.Data.OleDb.OleDbParameter("t39", System.Data.OleDb.OleDbType.[Double], 0, "t39"),
            New System.Data.OleDb.OleDbParameter("a39", System.Data.OleDb.OleDbType.[Integer], 0, "a39"),
            New System.Data.OleDb.OleDbParameter("t40", System.Data.OleDb.OleDbType.[Double], 0, "t40"),
            New System.Data.OleDb.OleDbParameter("a40", System.Data.OleDb.OleDbType.[Integer], 0, "a40"),
            New System.Data.OleDb.OleDbParameter("t41", System.Data.OleDb.OleDbType.[Double], 0, "t41"),
            New System.Data.OleDb.OleDbParameter("a41", System.Data.OleDb.OleDbType.[Integer], 0, "a41"),
            New System.Data.OleDb.OleDbParameter("t42", System.Data.OleDb.OleDbType.[Double], 0, "t42"),
            New System.Data.OleDb.OleDbParameter("a42", System.Data.OleDb.OleDbType.[Integer], 0, "a42"),
            New System.Data.OleDb.OleDbParameter("t43", System.Data.OleDb.OleDbType.[Double], 0, "t43"),
            New System.Data.OleDb.OleDbParameter("a43", System.Data.OleDb.OleDbType.[Integer], 0, "a43"),
            New System.Data.OleDb.OleDbParameter("t44", System.Data.OleDb.OleDbType.[Double], 0, "t44"),
            New System.Data.OleDb.OleDbParameter("a44", System.Data.OleDb.OleDbType.[Integer], 0, "a44"),
            New System.Data.OleDb.OleDbParameter("t45", System.Data.OleDb.OleDbType.[Double], 0, "t45"),
            New System.Data.OleDb.OleDbParameter("a45", System.Data.OleDb.OleDbType.[Integer], 0, "a45"),
            New System.Data.OleDb.OleDbParameter("GenomPoll", System.Data.OleDb.OleDbType.[Integer], 0, "GenomPoll"),
            New System.Data.OleDb.OleDbParameter("GenomBlack", System.Data.OleDb.OleDbType.[Integer], 0, "GenomBlack"),
            New System.Data.OleDb.OleDbParameter("GenomRed", System.Data.OleDb.OleDbType.[Integer], 0, "GenomRed"),
            New System.Data.OleDb.OleDbParameter("GenomMyostatin", System.Data.OleDb.OleDbType.[Integer], 0, "GenomMyostatin")})
        '
        'OleDbSelectCommand3
        '
        Me.OleDbSelectCommand3.CommandText = "SELECT * FROM AnimalDetails WHERE (ID = ?)"
        Me.OleDbSelectCommand3.Connection = Me.oleCon
        Me.OleDbSelectCommand3.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("ID", System.Data.OleDb.OleDbType.[Integer], 0, "ID")})
        '
        'OleDbUpdateCommand3
        '
        Me.OleDbUpdateCommand3.CommandText = resources.GetString("OleDbUpdateCommand3.CommandText")
        Me.OleDbUpdateCommand3.Connection = Me.oleCon
        Me.OleDbUpdateCommand3.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {
            New System.Data.OleDb.OleDbParameter("Animal", System.Data.OleDb.OleDbType.[Integer], 0, "Animal"),
            New System.Data.OleDb.OleDbParameter("Male", System.Data.OleDb.OleDbType.[Boolean], 0, "Male"),
            New System.Data.OleDb.OleDbParameter("Birthdate", System.Data.OleDb.OleDbType.[Date], 0, "Birthdate"),
            New System.Data.OleDb.OleDbParameter("RegNumber", System.Data.OleDb.OleDbType.VarWChar, 0, "RegNumber"),
            New System.Data.OleDb.OleDbParameter("PriSection", System.Data.OleDb.OleDbType.VarWChar, 0, "PriSection"),
            New System.Data.OleDb.OleDbParameter("SubSection", System.Data.OleDb.OleDbType.VarWChar, 0, "SubSection"),
            New System.Data.OleDb.OleDbParameter("Inbreed", System.Data.OleDb.OleDbType.[Double], 0, "Inbreed"),
            New System.Data.OleDb.OleDbParameter("Active", System.Data.OleDb.OleDbType.[Boolean], 0, "Active"),
            New System.Data.OleDb.OleDbParameter("CalvingSeason", System.Data.OleDb.OleDbType.VarWChar, 0, "CalvingSeason"),
            New System.Data.OleDb.OleDbParameter("GroupCode", System.Data.OleDb.OleDbType.VarWChar, 0, "GroupCode"),
            New System.Data.OleDb.OleDbParameter("Status", System.Data.OleDb.OleDbType.VarWChar, 0, "Status"),
            New System.Data.OleDb.OleDbParameter("BreedingBull", System.Data.OleDb.OleDbType.[Boolean], 0, "BreedingBull"),
            New System.Data.OleDb.OleDbParameter("NumCalves", System.Data.OleDb.OleDbType.[Integer], 0, "NumCalves"),
            New System.Data.OleDb.OleDbParameter("Pregnant", System.Data.OleDb.OleDbType.[Boolean], 0, "Pregnant"),
            New System.Data.OleDb.OleDbParameter("TypedBLUP", System.Data.OleDb.OleDbType.[Boolean], 0, "TypedBLUP"),
            New System.Data.OleDb.OleDbParameter("t1", System.Data.OleDb.OleDbType.[Single], 0, "t1"),
            New System.Data.OleDb.OleDbParameter("a1", System.Data.OleDb.OleDbType.[Integer], 0, "a1"),
            New System.Data.OleDb.OleDbParameter("t2", System.Data.OleDb.OleDbType.[Single], 0, "t2"),
            New System.Data.OleDb.OleDbParameter("a2", System.Data.OleDb.OleDbType.[Integer], 0, "a2"),
            New System.Data.OleDb.OleDbParameter("t3", System.Data.OleDb.OleDbType.[Single], 0, "t3"),
            New System.Data.OleDb.OleDbParameter("a3", System.Data.OleDb.OleDbType.[Integer], 0, "a3"),
            New System.Data.OleDb.OleDbParameter("t4", System.Data.OleDb.OleDbType.[Single], 0, "t4"),
            New System.Data.OleDb.OleDbParameter("a4", System.Data.OleDb.OleDbType.[Integer], 0, "a4"),
            New System.Data.OleDb.OleDbParameter("t5", System.Data.OleDb.OleDbType.[Single], 0, "t5"),
            New System.Data.OleDb.OleDbParameter("a5", System.Data.OleDb.OleDbType.[Integer], 0, "a5"),
            New System.Data.OleDb.OleDbParameter("t6", System.Data.OleDb.OleDbType.[Single], 0, "t6"),
            New System.Data.OleDb.OleDbParameter("a6", System.Data.OleDb.OleDbType.[Integer], 0, "a6"),
            New System.Data.OleDb.OleDbParameter("t7", System.Data.OleDb.OleDbType.[Single], 0, "t7"),
            New System.Data.OleDb.OleDbParameter("a7", System.Data.OleDb.OleDbType.[Integer], 0, "a7"),
            New System.Data.OleDb.OleDbParameter("t8", System.Data.OleDb.OleDbType.[Single], 0, "t8"),
            New System.Data.OleDb.OleDbParameter("a8", System.Data.OleDb.OleDbType.[Integer], 0, "a8"),
            New System.Data.OleDb.OleDbParameter("t9", System.Data.OleDb.OleDbType.[Single], 0, "t9"),
            New System.Data.OleDb.OleDbParameter("a9", System.Data.OleDb.OleDbType.[Integer], 0, "a9"),
            New System.Data.OleDb.OleDbParameter("t10", System.Data.OleDb.OleDbType.[Single], 0, "t10"),
            New System.Data.OleDb.OleDbParameter("a10", System.Data.OleDb.OleDbType.[Integer], 0, "a10"),
            New System.Data.OleDb.OleDbParameter("t11", System.Data.OleDb.OleDbType.[Single], 0, "t11"),
            New System.Data.OleDb.OleDbParameter("a11", System.Data.OleDb.OleDbType.[Integer], 0, "a11"),
            New System.Data.OleDb.OleDbParameter("t12", System.Data.OleDb.OleDbType.[Single], 0, "t12"),
            New System.Data.OleDb.OleDbParameter("a12", System.Data.OleDb.OleDbType.[Integer], 0, "a12"),
            New System.Data.OleDb.OleDbParameter("t13", System.Data.OleDb.OleDbType.[Single], 0, "t13"),
            New System.Data.OleDb.OleDbParameter("a13", System.Data.OleDb.OleDbType.[Integer], 0, "a13"),
            New System.Data.OleDb.OleDbParameter("t14", System.Data.OleDb.OleDbType.[Single], 0, "t14"),
            New System.Data.OleDb.OleDbParameter("a14", System.Data.OleDb.OleDbType.[Integer], 0, "a14"),
            New System.Data.OleDb.OleDbParameter("t15", System.Data.OleDb.OleDbType.[Single], 0, "t15"),
            New System.Data.OleDb.OleDbParameter("a15", System.Data.OleDb.OleDbType.[Integer], 0, "a15"),
            New System.Data.OleDb.OleDbParameter("t16", System.Data.OleDb.OleDbType.[Single], 0, "t16"),
            New System.Data.OleDb.OleDbParameter("a16", System.Data.OleDb.OleDbType.[Integer], 0, "a16"),
            New System.Data.OleDb.OleDbParameter("t17", System.Data.OleDb.OleDbType.[Single], 0, "t17"),
            New System.Data.OleDb.OleDbParameter("a17", System.Data.OleDb.OleDbType.[Integer], 0, "a17"),
            New System.Data.OleDb.OleDbParameter("t18", System.Data.OleDb.OleDbType.[Single], 0, "t18"),
            New System.Data.OleDb.OleDbParameter("a18", System.Data.OleDb.OleDbType.[Integer], 0, "a18"),
            New System.Data.OleDb.OleDbParameter("t19", System.Data.OleDb.OleDbType.[Single], 0, "t19"),
            New System.Data.OleDb.OleDbParameter("a19", System.Data.OleDb.OleDbType.[Integer], 0, "a19"),
            New System.Data.OleDb.OleDbParameter("t20", System.Data.OleDb.OleDbType.[Single], 0, "t20"),
            New System.Data.OleDb.OleDbParameter("a20", System.Data.OleDb.OleDbType.[Integer], 0, "a20"),
            New System.Data.OleDb.OleDbParameter("t21", System.Data.OleDb.OleDbType.[Single], 0, "t21"),
            New System.Data.OleDb.OleDbParameter("a21", System.Data.OleDb.OleDbType.[Integer], 0, "a21"),
            New System.Data.OleDb.OleDbParameter("t22", System.Data.OleDb.OleDbType.[Single], 0, "t22"),
            New System.Data.OleDb.OleDbParameter("a22", System.Data.OleDb.OleDbType.[Integer], 0, "a22"),
            New System.Data.OleDb.OleDbParameter("t23", System.Data.OleDb.OleDbType.[Single], 0, "t23"),
            New System.Data.OleDb.OleDbParameter("a23", System.Data.OleDb.OleDbType.[Integer], 0, "a23"),
            New System.Data.OleDb.OleDbParameter("t24", System.Data.OleDb.OleDbType.[Single], 0, "t24"),
            New System.Data.OleDb.OleDbParameter("a24", System.Data.OleDb.OleDbType.[Integer], 0, "a24"),
            New System.Data.OleDb.OleDbParameter("t25", System.Data.OleDb.OleDbType.[Single], 0, "t25"),
            New System.Data.OleDb.OleDbParameter("a25", System.Data.OleDb.OleDbType.[Integer], 0, "a25"),
            New System.Data.OleDb.OleDbParameter("t26", System.Data.OleDb.OleDbType.[Single], 0, "t26"),
            New System.Data.OleDb.OleDbParameter("a26", System.Data.OleDb.OleDbType.[Integer], 0, "a26"),
            New System.Data.OleDb.OleDbParameter("t27", System.Data.OleDb.OleDbType.[Single], 0, "t27"),
            New System.Data.OleDb.OleDbParameter("a27", System.Data.OleDb.OleDbType.[Integer], 0, "a27"),
            New System.Data.OleDb.OleDbParameter("t28", System.Data.OleDb.OleDbType.[Single], 0, "t28"),
            New System.Data.OleDb.OleDbParameter("a28", System.Data.OleDb.OleDbType.[Integer], 0, "a28"),
            New System.Data.OleDb.OleDbParameter("t29", System.Data.OleDb.OleDbType.[Single], 0, "t29"),
            New System.Data.OleDb.OleDbParameter("a29", System.Data.OleDb.OleDbType.[Integer], 0, "a29"),
            New System.Data.OleDb.OleDbParameter("t30", System.Data.OleDb.OleDbType.[Single], 0, "t30"),
            New System.Data.OleDb.OleDbParameter("a30", System.Data.OleDb.OleDbType.[Integer], 0, "a30"),
            New System.Data.OleDb.OleDbParameter("OwnerAnimal", System.Data.OleDb.OleDbType.[Boolean], 0, "OwnerAnimal"),
            New System.Data.OleDb.OleDbParameter("BLUBInbreed", System.Data.OleDb.OleDbType.[Double], 0, "BLUBInbreed"),
            New System.Data.OleDb.OleDbParameter("tmpbv1", System.Data.OleDb.OleDbType.[Double], 0, "tmpbv1"),
            New System.Data.OleDb.OleDbParameter("tmpbv2", System.Data.OleDb.OleDbType.[Double], 0, "tmpbv2"),
            New System.Data.OleDb.OleDbParameter("tmpf", System.Data.OleDb.OleDbType.[Double], 0, "tmpf"),
            New System.Data.OleDb.OleDbParameter("t31", System.Data.OleDb.OleDbType.[Double], 0, "t31"),
            New System.Data.OleDb.OleDbParameter("a31", System.Data.OleDb.OleDbType.[Integer], 0, "a31"),
            New System.Data.OleDb.OleDbParameter("t32", System.Data.OleDb.OleDbType.[Double], 0, "t32"),
            New System.Data.OleDb.OleDbParameter("a32", System.Data.OleDb.OleDbType.[Integer], 0, "a32"),
            New System.Data.OleDb.OleDbParameter("t33", System.Data.OleDb.OleDbType.[Double], 0, "t33"),
            New System.Data.OleDb.OleDbParameter("a33", System.Data.OleDb.OleDbType.[Integer], 0, "a33"),
            New System.Data.OleDb.OleDbParameter("t34", System.Data.OleDb.OleDbType.[Double], 0, "t34"),
            New System.Data.OleDb.OleDbParameter("a34", System.Data.OleDb.OleDbType.[Integer], 0, "a34"),
            New System.Data.OleDb.OleDbParameter("t35", System.Data.OleDb.OleDbType.[Double], 0, "t35"),
            New System.Data.OleDb.OleDbParameter("a35", System.Data.OleDb.OleDbType.[Integer], 0, "a35"),
            New System.Data.OleDb.OleDbParameter("t36", System.Data.OleDb.OleDbType.[Double], 0, "t36"),
            New System.Data.OleDb.OleDbParameter("a36", System.Data.OleDb.OleDbType.[Integer], 0, "a36"),
            New System.Data.OleDb.OleDbParameter("t37", System.Data.OleDb.OleDbType.[Double], 0, "t37"),
            New System.Data.OleDb.OleDbParameter("a37", System.Data.OleDb.OleDbType.[Integer], 0, "a37"),
            New System.Data.OleDb.OleDbParameter("t38", System.Data.OleDb.OleDbType.[Double], 0, "t38"),
            New System.Data.OleDb.OleDbParameter("a38", System.Data.OleDb.OleDbType.[Integer], 0, "a38"),
            New System.Data.OleDb.OleDbParameter("t39", System.Data.OleDb.OleDbType.[Double], 0, "t39"),
            New System.Data.OleDb.OleDbParameter("a39", System.Data.OleDb.OleDbType.[Integer], 0, "a39"),
            New System.Data.OleDb.OleDbParameter("t40", System.Data.OleDb.OleDbType.[Double], 0, "t40"),
            New System.Data.OleDb.OleDbParameter("a40", System.Data.OleDb.OleDbType.[Integer], 0, "a40"),
            New System.Data.OleDb.OleDbParameter("t41", System.Data.OleDb.OleDbType.[Double], 0, "t41"),
            New System.Data.OleDb.OleDbParameter("a41", System.Data.OleDb.OleDbType.[Integer], 0, "a41"),
            New System.Data.OleDb.OleDbParameter("t42", System.Data.OleDb.OleDbType.[Double], 0, "t42"),
            New System.Data.OleDb.OleDbParameter("a42", System.Data.OleDb.OleDbType.[Integer], 0, "a42"),
            New System.Data.OleDb.OleDbParameter("t43", System.Data.OleDb.OleDbType.[Double], 0, "t43"),
            New System.Data.OleDb.OleDbParameter("a43", System.Data.OleDb.OleDbType.[Integer], 0, "a43"),
            New System.Data.OleDb.OleDbParameter("t44", System.Data.OleDb.OleDbType.[Double], 0, "t44"),
            New System.Data.OleDb.OleDbParameter("a44", System.Data.OleDb.OleDbType.[Integer], 0, "a44"),
            New System.Data.OleDb.OleDbParameter("t45", System.Data.OleDb.OleDbType.[Double], 0, "t45"),
            New System.Data.OleDb.OleDbParameter("a45", System.Data.OleDb.OleDbType.[Integer], 0, "a45"),
            New System.Data.OleDb.OleDbParameter("GenomPoll", System.Data.OleDb.OleDbType.[Integer], 0, "GenomPoll"),
            New System.Data.OleDb.OleDbParameter("GenomBlack", System.Data.OleDb.OleDbType.[Integer], 0, "GenomBlack"),
            New System.Data.OleDb.OleDbParameter("GenomRed", System.Data.OleDb.OleDbType.[Integer], 0, "GenomRed"),
            New System.Data.OleDb.OleDbParameter("GenomMyostatin", System.Data.OleDb.OleDbType.[Integer], 0, "GenomMyostatin"),
            New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing)})
        '
        'dsAnimalDetails
        '
        Me.dsAnimalDetails.DataSetName = "dsAnimalDetails"
        Me.dsAnimalDetails.Locale = New System.Globalization.CultureInfo("en-ZA")
        Me.dsAnimalDetails.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'xfrmSync
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.ClientSize = New System.Drawing.Size(354, 38)
        Me.Controls.Add(Me.xPG)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "xfrmSync"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Synchronizing Data, Please Wait..."
        Me.TopMost = True
        CType(Me.xPG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsTraits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsAnimals, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsAnimalDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
