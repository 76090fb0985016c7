'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsCalc"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsCalc
    Inherits Global.System.Data.DataSet
    
    Private tableCalc As CalcDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Calc")) Is Nothing) Then
                MyBase.Tables.Add(New CalcDataTable(ds.Tables("Calc")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Calc() As CalcDataTable
        Get
            Return Me.tableCalc
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsCalc = CType(MyBase.Clone,dsCalc)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Calc")) Is Nothing) Then
                MyBase.Tables.Add(New CalcDataTable(ds.Tables("Calc")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCalc = CType(MyBase.Tables("Calc"),CalcDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCalc) Is Nothing) Then
                Me.tableCalc.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsCalc"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsCalc.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCalc = New CalcDataTable()
        MyBase.Tables.Add(Me.tableCalc)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCalc() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsCalc = New dsCalc()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CalcDataTable
        Inherits Global.System.Data.TypedTableBase(Of CalcRow)
        
        Private columnCow As Global.System.Data.DataColumn
        
        Private columnMated As Global.System.Data.DataColumn
        
        Private columnb1 As Global.System.Data.DataColumn
        
        Private columnb1err As Global.System.Data.DataColumn
        
        Private columnb1r As Global.System.Data.DataColumn
        
        Private columnb1s As Global.System.Data.DataColumn
        
        Private columnb1p As Global.System.Data.DataColumn
        
        Private columnb1o As Global.System.Data.DataColumn
        
        Private columnb1i As Global.System.Data.DataColumn
        
        Private columnb2 As Global.System.Data.DataColumn
        
        Private columnb2err As Global.System.Data.DataColumn
        
        Private columnb2r As Global.System.Data.DataColumn
        
        Private columnb2s As Global.System.Data.DataColumn
        
        Private columnb2p As Global.System.Data.DataColumn
        
        Private columnb2o As Global.System.Data.DataColumn
        
        Private columnb2i As Global.System.Data.DataColumn
        
        Private columnb3 As Global.System.Data.DataColumn
        
        Private columnb3err As Global.System.Data.DataColumn
        
        Private columnb3r As Global.System.Data.DataColumn
        
        Private columnb3s As Global.System.Data.DataColumn
        
        Private columnb3p As Global.System.Data.DataColumn
        
        Private columnb3o As Global.System.Data.DataColumn
        
        Private columnb3i As Global.System.Data.DataColumn
        
        Private columnb4 As Global.System.Data.DataColumn
        
        Private columnb4err As Global.System.Data.DataColumn
        
        Private columnb4r As Global.System.Data.DataColumn
        
        Private columnb4s As Global.System.Data.DataColumn
        
        Private columnb4p As Global.System.Data.DataColumn
        
        Private columnb4o As Global.System.Data.DataColumn
        
        Private columnb4i As Global.System.Data.DataColumn
        
        Private columnb5 As Global.System.Data.DataColumn
        
        Private columnb5err As Global.System.Data.DataColumn
        
        Private columnb5r As Global.System.Data.DataColumn
        
        Private columnb5s As Global.System.Data.DataColumn
        
        Private columnb5p As Global.System.Data.DataColumn
        
        Private columnb5o As Global.System.Data.DataColumn
        
        Private columnb5i As Global.System.Data.DataColumn
        
        Private columnb6 As Global.System.Data.DataColumn
        
        Private columnb6err As Global.System.Data.DataColumn
        
        Private columnb6r As Global.System.Data.DataColumn
        
        Private columnb6s As Global.System.Data.DataColumn
        
        Private columnb6p As Global.System.Data.DataColumn
        
        Private columnb6o As Global.System.Data.DataColumn
        
        Private columnb6i As Global.System.Data.DataColumn
        
        Private columnb7 As Global.System.Data.DataColumn
        
        Private columnb7err As Global.System.Data.DataColumn
        
        Private columnb7r As Global.System.Data.DataColumn
        
        Private columnb7s As Global.System.Data.DataColumn
        
        Private columnb7p As Global.System.Data.DataColumn
        
        Private columnb7o As Global.System.Data.DataColumn
        
        Private columnb7i As Global.System.Data.DataColumn
        
        Private columnb8 As Global.System.Data.DataColumn
        
        Private columnb8err As Global.System.Data.DataColumn
        
        Private columnb8r As Global.System.Data.DataColumn
        
        Private columnb8s As Global.System.Data.DataColumn
        
        Private columnb8p As Global.System.Data.DataColumn
        
        Private columnb8o As Global.System.Data.DataColumn
        
        Private columnb8i As Global.System.Data.DataColumn
        
        Private columnb9 As Global.System.Data.DataColumn
        
        Private columnb9err As Global.System.Data.DataColumn
        
        Private columnb9r As Global.System.Data.DataColumn
        
        Private columnb9s As Global.System.Data.DataColumn
        
        Private columnb9p As Global.System.Data.DataColumn
        
        Private columnb9o As Global.System.Data.DataColumn
        
        Private columnb9i As Global.System.Data.DataColumn
        
        Private columnb10 As Global.System.Data.DataColumn
        
        Private columnb10err As Global.System.Data.DataColumn
        
        Private columnb10r As Global.System.Data.DataColumn
        
        Private columnb10s As Global.System.Data.DataColumn
        
        Private columnb10p As Global.System.Data.DataColumn
        
        Private columnb10o As Global.System.Data.DataColumn
        
        Private columnb10i As Global.System.Data.DataColumn
        
        Private columnb11 As Global.System.Data.DataColumn
        
        Private columnb11err As Global.System.Data.DataColumn
        
        Private columnb11r As Global.System.Data.DataColumn
        
        Private columnb11s As Global.System.Data.DataColumn
        
        Private columnb11p As Global.System.Data.DataColumn
        
        Private columnb11o As Global.System.Data.DataColumn
        
        Private columnb11i As Global.System.Data.DataColumn
        
        Private columnb12 As Global.System.Data.DataColumn
        
        Private columnb12err As Global.System.Data.DataColumn
        
        Private columnb12r As Global.System.Data.DataColumn
        
        Private columnb12s As Global.System.Data.DataColumn
        
        Private columnb12p As Global.System.Data.DataColumn
        
        Private columnb12o As Global.System.Data.DataColumn
        
        Private columnb12i As Global.System.Data.DataColumn
        
        Private columnb13 As Global.System.Data.DataColumn
        
        Private columnb13err As Global.System.Data.DataColumn
        
        Private columnb13r As Global.System.Data.DataColumn
        
        Private columnb13s As Global.System.Data.DataColumn
        
        Private columnb13p As Global.System.Data.DataColumn
        
        Private columnb13o As Global.System.Data.DataColumn
        
        Private columnb13i As Global.System.Data.DataColumn
        
        Private columnb14 As Global.System.Data.DataColumn
        
        Private columnb14err As Global.System.Data.DataColumn
        
        Private columnb14r As Global.System.Data.DataColumn
        
        Private columnb14s As Global.System.Data.DataColumn
        
        Private columnb14p As Global.System.Data.DataColumn
        
        Private columnb14o As Global.System.Data.DataColumn
        
        Private columnb14i As Global.System.Data.DataColumn
        
        Private columnb15 As Global.System.Data.DataColumn
        
        Private columnb15err As Global.System.Data.DataColumn
        
        Private columnb15r As Global.System.Data.DataColumn
        
        Private columnb15s As Global.System.Data.DataColumn
        
        Private columnb15p As Global.System.Data.DataColumn
        
        Private columnb15o As Global.System.Data.DataColumn
        
        Private columnb15i As Global.System.Data.DataColumn
        
        Private columnb16 As Global.System.Data.DataColumn
        
        Private columnb16err As Global.System.Data.DataColumn
        
        Private columnb16r As Global.System.Data.DataColumn
        
        Private columnb16s As Global.System.Data.DataColumn
        
        Private columnb16p As Global.System.Data.DataColumn
        
        Private columnb16o As Global.System.Data.DataColumn
        
        Private columnb16i As Global.System.Data.DataColumn
        
        Private columnb17 As Global.System.Data.DataColumn
        
        Private columnb17err As Global.System.Data.DataColumn
        
        Private columnb17r As Global.System.Data.DataColumn
        
        Private columnb17s As Global.System.Data.DataColumn
        
        Private columnb17p As Global.System.Data.DataColumn
        
        Private columnb17o As Global.System.Data.DataColumn
        
        Private columnb17i As Global.System.Data.DataColumn
        
        Private columnb18 As Global.System.Data.DataColumn
        
        Private columnb18err As Global.System.Data.DataColumn
        
        Private columnb18r As Global.System.Data.DataColumn
        
        Private columnb18s As Global.System.Data.DataColumn
        
        Private columnb18p As Global.System.Data.DataColumn
        
        Private columnb18o As Global.System.Data.DataColumn
        
        Private columnb18i As Global.System.Data.DataColumn
        
        Private columnb19 As Global.System.Data.DataColumn
        
        Private columnb19err As Global.System.Data.DataColumn
        
        Private columnb19r As Global.System.Data.DataColumn
        
        Private columnb19s As Global.System.Data.DataColumn
        
        Private columnb19p As Global.System.Data.DataColumn
        
        Private columnb19o As Global.System.Data.DataColumn
        
        Private columnb19i As Global.System.Data.DataColumn
        
        Private columnb20 As Global.System.Data.DataColumn
        
        Private columnb20err As Global.System.Data.DataColumn
        
        Private columnb20r As Global.System.Data.DataColumn
        
        Private columnb20s As Global.System.Data.DataColumn
        
        Private columnb20p As Global.System.Data.DataColumn
        
        Private columnb20o As Global.System.Data.DataColumn
        
        Private columnb20i As Global.System.Data.DataColumn
        
        Private columnb21 As Global.System.Data.DataColumn
        
        Private columnb21err As Global.System.Data.DataColumn
        
        Private columnb21r As Global.System.Data.DataColumn
        
        Private columnb21s As Global.System.Data.DataColumn
        
        Private columnb21p As Global.System.Data.DataColumn
        
        Private columnb21o As Global.System.Data.DataColumn
        
        Private columnb21i As Global.System.Data.DataColumn
        
        Private columnb22 As Global.System.Data.DataColumn
        
        Private columnb22err As Global.System.Data.DataColumn
        
        Private columnb22r As Global.System.Data.DataColumn
        
        Private columnb22s As Global.System.Data.DataColumn
        
        Private columnb22p As Global.System.Data.DataColumn
        
        Private columnb22o As Global.System.Data.DataColumn
        
        Private columnb22i As Global.System.Data.DataColumn
        
        Private columnb23 As Global.System.Data.DataColumn
        
        Private columnb23err As Global.System.Data.DataColumn
        
        Private columnb23r As Global.System.Data.DataColumn
        
        Private columnb23s As Global.System.Data.DataColumn
        
        Private columnb23p As Global.System.Data.DataColumn
        
        Private columnb23o As Global.System.Data.DataColumn
        
        Private columnb23i As Global.System.Data.DataColumn
        
        Private columnb24 As Global.System.Data.DataColumn
        
        Private columnb24err As Global.System.Data.DataColumn
        
        Private columnb24r As Global.System.Data.DataColumn
        
        Private columnb24s As Global.System.Data.DataColumn
        
        Private columnb24p As Global.System.Data.DataColumn
        
        Private columnb24o As Global.System.Data.DataColumn
        
        Private columnb24i As Global.System.Data.DataColumn
        
        Private columnb25 As Global.System.Data.DataColumn
        
        Private columnb25err As Global.System.Data.DataColumn
        
        Private columnb25r As Global.System.Data.DataColumn
        
        Private columnb25s As Global.System.Data.DataColumn
        
        Private columnb25p As Global.System.Data.DataColumn
        
        Private columnb25o As Global.System.Data.DataColumn
        
        Private columnb25i As Global.System.Data.DataColumn
        
        Private columnb26 As Global.System.Data.DataColumn
        
        Private columnb26err As Global.System.Data.DataColumn
        
        Private columnb26r As Global.System.Data.DataColumn
        
        Private columnb26s As Global.System.Data.DataColumn
        
        Private columnb26p As Global.System.Data.DataColumn
        
        Private columnb26o As Global.System.Data.DataColumn
        
        Private columnb26i As Global.System.Data.DataColumn
        
        Private columnb27 As Global.System.Data.DataColumn
        
        Private columnb27err As Global.System.Data.DataColumn
        
        Private columnb27r As Global.System.Data.DataColumn
        
        Private columnb27s As Global.System.Data.DataColumn
        
        Private columnb27p As Global.System.Data.DataColumn
        
        Private columnb27o As Global.System.Data.DataColumn
        
        Private columnb27i As Global.System.Data.DataColumn
        
        Private columnb28 As Global.System.Data.DataColumn
        
        Private columnb28err As Global.System.Data.DataColumn
        
        Private columnb28r As Global.System.Data.DataColumn
        
        Private columnb28s As Global.System.Data.DataColumn
        
        Private columnb28p As Global.System.Data.DataColumn
        
        Private columnb28o As Global.System.Data.DataColumn
        
        Private columnb28i As Global.System.Data.DataColumn
        
        Private columnb29 As Global.System.Data.DataColumn
        
        Private columnb29err As Global.System.Data.DataColumn
        
        Private columnb29r As Global.System.Data.DataColumn
        
        Private columnb29s As Global.System.Data.DataColumn
        
        Private columnb29p As Global.System.Data.DataColumn
        
        Private columnb29o As Global.System.Data.DataColumn
        
        Private columnb29i As Global.System.Data.DataColumn
        
        Private columnb30 As Global.System.Data.DataColumn
        
        Private columnb30err As Global.System.Data.DataColumn
        
        Private columnb30r As Global.System.Data.DataColumn
        
        Private columnb30s As Global.System.Data.DataColumn
        
        Private columnb30p As Global.System.Data.DataColumn
        
        Private columnb30o As Global.System.Data.DataColumn
        
        Private columnb30i As Global.System.Data.DataColumn
        
        Private columnb1ao As Global.System.Data.DataColumn
        
        Private columnb2ao As Global.System.Data.DataColumn
        
        Private columnb3ao As Global.System.Data.DataColumn
        
        Private columnb4ao As Global.System.Data.DataColumn
        
        Private columnb5ao As Global.System.Data.DataColumn
        
        Private columnb6ao As Global.System.Data.DataColumn
        
        Private columnb7ao As Global.System.Data.DataColumn
        
        Private columnb8ao As Global.System.Data.DataColumn
        
        Private columnb9ao As Global.System.Data.DataColumn
        
        Private columnb10ao As Global.System.Data.DataColumn
        
        Private columnb11ao As Global.System.Data.DataColumn
        
        Private columnb12ao As Global.System.Data.DataColumn
        
        Private columnb13ao As Global.System.Data.DataColumn
        
        Private columnb14ao As Global.System.Data.DataColumn
        
        Private columnb15ao As Global.System.Data.DataColumn
        
        Private columnb16ao As Global.System.Data.DataColumn
        
        Private columnb17ao As Global.System.Data.DataColumn
        
        Private columnb18ao As Global.System.Data.DataColumn
        
        Private columnb19ao As Global.System.Data.DataColumn
        
        Private columnb20ao As Global.System.Data.DataColumn
        
        Private columnb21ao As Global.System.Data.DataColumn
        
        Private columnb22ao As Global.System.Data.DataColumn
        
        Private columnb23ao As Global.System.Data.DataColumn
        
        Private columnb24ao As Global.System.Data.DataColumn
        
        Private columnb25ao As Global.System.Data.DataColumn
        
        Private columnb26ao As Global.System.Data.DataColumn
        
        Private columnb27ao As Global.System.Data.DataColumn
        
        Private columnb28ao As Global.System.Data.DataColumn
        
        Private columnb29ao As Global.System.Data.DataColumn
        
        Private columnb30ao As Global.System.Data.DataColumn
        
        Private columnb1lp As Global.System.Data.DataColumn
        
        Private columnb2lp As Global.System.Data.DataColumn
        
        Private columnb3lp As Global.System.Data.DataColumn
        
        Private columnb4lp As Global.System.Data.DataColumn
        
        Private columnb5lp As Global.System.Data.DataColumn
        
        Private columnb6lp As Global.System.Data.DataColumn
        
        Private columnb7lp As Global.System.Data.DataColumn
        
        Private columnb8lp As Global.System.Data.DataColumn
        
        Private columnb9lp As Global.System.Data.DataColumn
        
        Private columnb10lp As Global.System.Data.DataColumn
        
        Private columnb11lp As Global.System.Data.DataColumn
        
        Private columnb12lp As Global.System.Data.DataColumn
        
        Private columnb13lp As Global.System.Data.DataColumn
        
        Private columnb14lp As Global.System.Data.DataColumn
        
        Private columnb15lp As Global.System.Data.DataColumn
        
        Private columnb16lp As Global.System.Data.DataColumn
        
        Private columnb17lp As Global.System.Data.DataColumn
        
        Private columnb18lp As Global.System.Data.DataColumn
        
        Private columnb19lp As Global.System.Data.DataColumn
        
        Private columnb20lp As Global.System.Data.DataColumn
        
        Private columnb21lp As Global.System.Data.DataColumn
        
        Private columnb22lp As Global.System.Data.DataColumn
        
        Private columnb23lp As Global.System.Data.DataColumn
        
        Private columnb24lp As Global.System.Data.DataColumn
        
        Private columnb25lp As Global.System.Data.DataColumn
        
        Private columnb26lp As Global.System.Data.DataColumn
        
        Private columnb27lp As Global.System.Data.DataColumn
        
        Private columnb28lp As Global.System.Data.DataColumn
        
        Private columnb29lp As Global.System.Data.DataColumn
        
        Private columnb30lp As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CalcRowChanging As dsCalc.CalcRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CalcRowChanged As dsCalc.CalcRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CalcRowDeleting As dsCalc.CalcRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CalcRowDeleted As dsCalc.CalcRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Calc"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnb1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b1errColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb1err
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b1rColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb1r
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b1sColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb1s
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b1pColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb1p
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b1oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb1o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b1iColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb1i
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnb2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b2errColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb2err
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b2rColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb2r
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b2sColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb2s
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b2pColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb2p
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b2oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb2o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b2iColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb2i
            End Get
        End Property
        
    End Class
    
End Class
