Option Strict Off
Option Explicit On

Partial Public Class dsAnimalDetails
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnimalDetailsDataTable
        Inherits Global.System.Data.TypedTableBase(Of AnimalDetailsRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property x22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx22
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property x23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx23
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property x24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx24
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property x25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx25
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property x26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx26
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property x27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx27
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property x28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx28
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property x29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx29
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property x3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx3
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property x30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx30
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property x4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx4
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property x5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx5
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property x6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx6
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property x7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx7
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property x8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx8
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property x9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx9
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property x31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx31
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property x32Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx32
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property x33Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx33
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property x34Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx34
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property x35Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx35
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property x36Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx36
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property x37Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx37
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property x38Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx38
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property x39Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx39
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property x40Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx40
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property x41Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx41
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property x42Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx42
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property x43Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx43
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property x44Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx44
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property x45Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx45
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property x46Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx46
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property x47Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx47
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property x48Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx48
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property x49Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx49
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property x50Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx50
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StartIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartID
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FarmCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFarmCode
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tmpbv1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntmpbv1
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tmpbv2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntmpbv2
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tmpfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntmpf
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sortPosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsortPos
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MyostatinCarrierPercColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMyostatinCarrierPerc
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AnimalDetailsRow
            Get
                Return CType(Me.Rows(index),AnimalDetailsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AnimalDetailsRowChanging As AnimalDetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AnimalDetailsRowChanged As AnimalDetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AnimalDetailsRowDeleting As AnimalDetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AnimalDetailsRowDeleted As AnimalDetailsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAnimalDetailsRow(ByVal row As AnimalDetailsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAnimalDetailsRow( _
                    ByVal a1 As Integer,  _
                    ByVal a10 As Integer,  _
                    ByVal a11 As Integer,  _
                    ByVal a12 As Integer,  _
                    ByVal a13 As Integer,  _
                    ByVal a14 As Integer,  _
                    ByVal a15 As Integer,  _
                    ByVal a16 As Integer,  _
                    ByVal a17 As Integer,  _
                    ByVal a18 As Integer,  _
                    ByVal a19 As Integer,  _
                    ByVal a2 As Integer,  _
                    ByVal a20 As Integer,  _
                    ByVal a21 As Integer,  _
                    ByVal a22 As Integer,  _
                    ByVal a23 As Integer,  _
                    ByVal a24 As Integer,  _
                    ByVal a25 As Integer,  _
                    ByVal a26 As Integer,  _
                    ByVal a27 As Integer,  _
                    ByVal a28 As Integer,  _
                    ByVal a29 As Integer,  _
                    ByVal a3 As Integer,  _
                    ByVal a30 As Integer,  _
                    ByVal a4 As Integer,  _
                    ByVal a5 As Integer,  _
                    ByVal a6 As Integer,  _
                    ByVal a7 As Integer,  _
                    ByVal a8 As Integer,  _
                    ByVal a9 As Integer,  _
                    ByVal a31 As Integer,  _
                    ByVal a32 As Integer,  _
                    ByVal a33 As Integer,  _
                    ByVal a34 As Integer,  _
                    ByVal a35 As Integer,  _
                    ByVal a36 As Integer,  _
                    ByVal a37 As Integer,  _
                    ByVal a38 As Integer,  _
                    ByVal a39 As Integer,  _
                    ByVal a40 As Integer,  _
                    ByVal a41 As Integer,  _
                    ByVal a42 As Integer,  _
                    ByVal a43 As Integer,  _
                    ByVal a44 As Integer,  _
                    ByVal a45 As Integer,  _
                    ByVal a46 As Integer,  _
                    ByVal a47 As Integer,  _
                    ByVal a48 As Integer,  _
                    ByVal a49 As Integer,  _
                    ByVal a50 As Integer,  _
                    ByVal Active As Boolean,  _
                    ByVal Animal As Integer,  _
                    ByVal Birthdate As Date,  _
                    ByVal BLUBInbreed As Double,  _
                    ByVal BreedingBull As Boolean,  _
                    ByVal CalvingSeason As String,  _
                    ByVal GroupCode As String,  _
                    ByVal Inbreed As Double,  _
                    ByVal InsemCost As Double,  _
                    ByVal Male As Boolean,  _
                    ByVal NumCalves As Integer,  _
                    ByVal OwnerAnimal As Boolean,  _
                    ByVal Pregnant As Boolean,  _
                    ByVal PriSection As String,  _
                    ByVal RegNumber As String,  _
                    ByVal Relation As Double,  _
                    ByVal Status As String,  _
                    ByVal SubSection As String,  _
                    ByVal GenomPoll As Integer,  _
                    ByVal GenomBlack As Integer,  _
                    ByVal GenomRed As Integer,  _
                    ByVal GenomMyostatin As Integer,  _
                    ByVal t1 As Single,  _
                    ByVal t10 As Single,  _
                    ByVal t11 As Single,  _
                    ByVal t12 As Single,  _
                    ByVal t13 As Single,  _
                    ByVal t14 As Single,  _
                    ByVal t15 As Single,  _
                    ByVal t16 As Single,  _
                    ByVal t17 As Single,  _
                    ByVal t18 As Single,  _
                    ByVal t19 As Single,  _
                    ByVal t2 As Single,  _
                    ByVal t20 As Single,  _
                    ByVal t21 As Single,  _
                    ByVal t22 As Single,  _
                    ByVal t23 As Single,  _
                    ByVal t24 As Single,  _
                    ByVal t25 As Single,  _
                    ByVal t26 As Single,  _
                    ByVal t27 As Single,  _
                    ByVal t28 As Single,  _
                    ByVal t29 As Single,  _
                    ByVal t3 As Single,  _
                    ByVal t30 As Single,  _
                    ByVal t4 As Single,  _
                    ByVal t5 As Single,  _
                    ByVal t6 As Single,  _
                    ByVal t7 As Single,  _
                    ByVal t8 As Single,  _
                    ByVal t9 As Single,  _
                    ByVal t31 As Single,  _
                    ByVal t32 As Single,  _
                    ByVal t33 As Single,  _
                    ByVal t34 As Single,  _
                    ByVal t35 As Single,  _
                    ByVal t36 As Single,  _
                    ByVal t37 As Single,  _
                    ByVal t38 As Single,  _
                    ByVal t39 As Single,  _
                    ByVal t40 As Single,  _
                    ByVal t41 As Single,  _
                    ByVal t42 As Single,  _
                    ByVal t43 As Single,  _
                    ByVal t44 As Single,  _
                    ByVal t45 As Single,  _
                    ByVal t46 As Single,  _
                    ByVal t47 As Single,  _
                    ByVal t48 As Single,  _
                    ByVal t49 As Single,  _
                    ByVal t50 As Single,  _
                    ByVal TypedBLUP As Boolean,  _
                    ByVal DamID As Integer,  _
                    ByVal SireID As Integer,  _
                    ByVal dsPos As Integer,  _
                    ByVal tag As Integer,  _
                    ByVal x1 As Single,  _
                    ByVal x10 As Single,  _
                    ByVal x11 As Single,  _
                    ByVal x12 As Single,  _
                    ByVal x13 As Single,  _
                    ByVal x14 As Single,  _
                    ByVal x15 As Single,  _
                    ByVal x16 As Single,  _
                    ByVal x17 As Single,  _
                    ByVal x18 As Single,  _
                    ByVal x19 As Single,  _
                    ByVal x2 As Single,  _
                    ByVal x20 As Single,  _
                    ByVal x21 As Single,  _
                    ByVal x22 As Single,  _
                    ByVal x23 As Single,  _
                    ByVal x24 As Single,  _
                    ByVal x25 As Single,  _
                    ByVal x26 As Single,  _
                    ByVal x27 As Single,  _
                    ByVal x28 As Single,  _
                    ByVal x29 As Single,  _
                    ByVal x3 As Single,  _
                    ByVal x30 As Single,  _
                    ByVal x4 As Single,  _
                    ByVal x5 As Single,  _
                    ByVal x6 As Single,  _
                    ByVal x7 As Single,  _
                    ByVal x8 As Single,  _
                    ByVal x9 As Single,  _
                    ByVal x31 As Single,  _
                    ByVal x32 As Single,  _
                    ByVal x33 As Single,  _
                    ByVal x34 As Single,  _
                    ByVal x35 As Single,  _
                    ByVal x36 As Single,  _
                    ByVal x37 As Single,  _
                    ByVal x38 As Single,  _
                    ByVal x39 As Single,  _
                    ByVal x40 As Single,  _
                    ByVal x41 As Single,  _
                    ByVal x42 As Single,  _
                    ByVal x43 As Single,  _
                    ByVal x44 As Single,  _
                    ByVal x45 As Single,  _
                    ByVal x46 As Single,  _
                    ByVal x47 As Single,  _
                    ByVal x48 As Single,  _
                    ByVal x49 As Single,  _
                    ByVal x50 As Single,  _
                    ByVal StartID As Integer,  _
                    ByVal FarmCode As String,  _
                    ByVal tmpbv1 As Double,  _
                    ByVal tmpbv2 As Double,  _
                    ByVal tmpf As Double,  _
                    ByVal sortPos As Integer,  _
                    ByVal MyostatinCarrierPerc As Integer) As AnimalDetailsRow
            Dim rowAnimalDetailsRow As AnimalDetailsRow = CType(Me.NewRow,AnimalDetailsRow)
            Dim columnValuesArray() As Object = New Object() {a1, a10, a11, a12, a13, a14, a15, a16, a17, a18, a19, a2, a20, a21, a22, a23, a24, a25, a26, a27, a28, a29, a3, a30, a4, a5, a6, a7, a8, a9, a31, a32, a33, a34, a35, a36, a37, a38, a39, a40, a41, a42, a43, a44, a45, a46, a47, a48, a49, a50, Active, Animal, Birthdate, BLUBInbreed, BreedingBull, CalvingSeason, GroupCode, Nothing, Inbreed, InsemCost, Male, NumCalves, OwnerAnimal, Pregnant, PriSection, RegNumber, Relation, Status, SubSection, GenomPoll, GenomBlack, GenomRed, GenomMyostatin, t1, t10, t11, t12, t13, t14, t15, t16, t17, t18, t19, t2, t20, t21, t22, t23, t24, t25, t26, t27, t28, t29, t3, t30, t4, t5, t6, t7, t8, t9, t31, t32, t33, t34, t35, t36, t37, t38, t39, t40, t41, t42, t43, t44, t45, t46, t47, t48, t49, t50, TypedBLUP, DamID, SireID, dsPos, tag, x1, x10, x11, x12, x13, x14, x15, x16, x17, x18, x19, x2, x20, x21, x22, x23, x24, x25, x26, x27, x28, x29, x3, x30, x4, x5, x6, x7, x8, x9, x31, x32, x33, x34, x35, x36, x37, x38, x39, x40, x41, x42, x43, x44, x45, x46, x47, x48, x49, x50, StartID, FarmCode, tmpbv1, tmpbv2, tmpf, sortPos, MyostatinCarrierPerc}
            rowAnimalDetailsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAnimalDetailsRow)
            Return rowAnimalDetailsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As AnimalDetailsRow
            Return CType(Me.Rows.Find(New Object() {ID}),AnimalDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AnimalDetailsDataTable = CType(MyBase.Clone,AnimalDetailsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AnimalDetailsDataTable()
        End Function
        
    End Class
    
End Class
