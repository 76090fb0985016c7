Option Strict Off
Option Explicit On

Partial Public Class dsDPAnimals
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DPAnimalsDataTable
        Inherits Global.System.Data.TypedTableBase(Of DPAnimalsRow)
        
        Private columnActive As Global.System.Data.DataColumn
        
        Private columnBirthdate As Global.System.Data.DataColumn
        
        Private columnBLUBInbreed As Global.System.Data.DataColumn
        
        Private columnBreedingBull As Global.System.Data.DataColumn
        
        Private columnCalvingSeason As Global.System.Data.DataColumn
        
        Private columnDamID As Global.System.Data.DataColumn
        
        Private columnDamCode As Global.System.Data.DataColumn
        
        Private columnDatabankID As Global.System.Data.DataColumn
        
        Private columnDBID As Global.System.Data.DataColumn
        
        Private columnGroupCode As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnIDnr As Global.System.Data.DataColumn
        
        Private columnInbreed As Global.System.Data.DataColumn
        
        Private columnMale As Global.System.Data.DataColumn
        
        Private columnNumCalves As Global.System.Data.DataColumn
        
        Private columnOwnerAnimal As Global.System.Data.DataColumn
        
        Private columnPregnant As Global.System.Data.DataColumn
        
        Private columnPriSection As Global.System.Data.DataColumn
        
        Private columnRegNumber As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnSubSection As Global.System.Data.DataColumn
        
        Private columnSireID As Global.System.Data.DataColumn
        
        Private columnSireCode As Global.System.Data.DataColumn
        
        Private columnGroups As Global.System.Data.DataColumn
        
        Private columnBirthdateStr As Global.System.Data.DataColumn
        
        Private columnt1 As Global.System.Data.DataColumn
        
        Private columna1 As Global.System.Data.DataColumn
        
        Private columnt2 As Global.System.Data.DataColumn
        
        Private columna2 As Global.System.Data.DataColumn
        
        Private columnt3 As Global.System.Data.DataColumn
        
        Private columna3 As Global.System.Data.DataColumn
        
        Private columnt4 As Global.System.Data.DataColumn
        
        Private columna4 As Global.System.Data.DataColumn
        
        Private columnt5 As Global.System.Data.DataColumn
        
        Private columna5 As Global.System.Data.DataColumn
        
        Private columnt6 As Global.System.Data.DataColumn
        
        Private columna6 As Global.System.Data.DataColumn
        
        Private columnt7 As Global.System.Data.DataColumn
        
        Private columna7 As Global.System.Data.DataColumn
        
        Private columnt8 As Global.System.Data.DataColumn
        
        Private columna8 As Global.System.Data.DataColumn
        
        Private columnt9 As Global.System.Data.DataColumn
        
        Private columna9 As Global.System.Data.DataColumn
        
        Private columnt10 As Global.System.Data.DataColumn
        
        Private columna10 As Global.System.Data.DataColumn
        
        Private columnt11 As Global.System.Data.DataColumn
        
        Private columna11 As Global.System.Data.DataColumn
        
        Private columnt12 As Global.System.Data.DataColumn
        
        Private columna12 As Global.System.Data.DataColumn
        
        Private columnt13 As Global.System.Data.DataColumn
        
        Private columna13 As Global.System.Data.DataColumn
        
        Private columnt14 As Global.System.Data.DataColumn
        
        Private columna14 As Global.System.Data.DataColumn
        
        Private columnt15 As Global.System.Data.DataColumn
        
        Private columna15 As Global.System.Data.DataColumn
        
        Private columnt16 As Global.System.Data.DataColumn
        
        Private columna16 As Global.System.Data.DataColumn
        
        Private columnt17 As Global.System.Data.DataColumn
        
        Private columna17 As Global.System.Data.DataColumn
        
        Private columnt18 As Global.System.Data.DataColumn
        
        Private columna18 As Global.System.Data.DataColumn
        
        Private columnt19 As Global.System.Data.DataColumn
        
        Private columna19 As Global.System.Data.DataColumn
        
        Private columnt20 As Global.System.Data.DataColumn
        
        Private columna20 As Global.System.Data.DataColumn
        
        Private columnt21 As Global.System.Data.DataColumn
        
        Private columna21 As Global.System.Data.DataColumn
        
        Private columnt22 As Global.System.Data.DataColumn
        
        Private columna22 As Global.System.Data.DataColumn
        
        Private columnt23 As Global.System.Data.DataColumn
        
        Private columna23 As Global.System.Data.DataColumn
        
        Private columnt24 As Global.System.Data.DataColumn
        
        Private columna24 As Global.System.Data.DataColumn
        
        Private columnt25 As Global.System.Data.DataColumn
        
        Private columna25 As Global.System.Data.DataColumn
        
        Private columnt26 As Global.System.Data.DataColumn
        
        Private columna26 As Global.System.Data.DataColumn
        
        Private columnt27 As Global.System.Data.DataColumn
        
        Private columna27 As Global.System.Data.DataColumn
        
        Private columnt28 As Global.System.Data.DataColumn
        
        Private columna28 As Global.System.Data.DataColumn
        
        Private columnt29 As Global.System.Data.DataColumn
        
        Private columna29 As Global.System.Data.DataColumn
        
        Private columnt30 As Global.System.Data.DataColumn
        
        Private columna30 As Global.System.Data.DataColumn
        
        Private columnt31 As Global.System.Data.DataColumn
        
        Private columnt32 As Global.System.Data.DataColumn
        
        Private columnt33 As Global.System.Data.DataColumn
        
        Private columnt34 As Global.System.Data.DataColumn
        
        Private columnt35 As Global.System.Data.DataColumn
        
        Private columnt36 As Global.System.Data.DataColumn
        
        Private columnt37 As Global.System.Data.DataColumn
        
        Private columnt38 As Global.System.Data.DataColumn
        
        Private columnt39 As Global.System.Data.DataColumn
        
        Private columnt40 As Global.System.Data.DataColumn
        
        Private columna31 As Global.System.Data.DataColumn
        
        Private columna32 As Global.System.Data.DataColumn
        
        Private columna33 As Global.System.Data.DataColumn
        
        Private columna34 As Global.System.Data.DataColumn
        
        Private columna35 As Global.System.Data.DataColumn
        
        Private columna36 As Global.System.Data.DataColumn
        
        Private columna37 As Global.System.Data.DataColumn
        
        Private columna38 As Global.System.Data.DataColumn
        
        Private columna39 As Global.System.Data.DataColumn
        
        Private columna40 As Global.System.Data.DataColumn
        
        Private columnt41 As Global.System.Data.DataColumn
        
        Private columnt42 As Global.System.Data.DataColumn
        
        Private columnt43 As Global.System.Data.DataColumn
        
        Private columnt44 As Global.System.Data.DataColumn
        
        Private columnt45 As Global.System.Data.DataColumn
        
        Private columnt46 As Global.System.Data.DataColumn
        
        Private columnt47 As Global.System.Data.DataColumn
        
        Private columnt48 As Global.System.Data.DataColumn
        
        Private columnt49 As Global.System.Data.DataColumn
        
        Private columnt50 As Global.System.Data.DataColumn
        
        Private columna41 As Global.System.Data.DataColumn
        
        Private columna42 As Global.System.Data.DataColumn
        
        Private columna43 As Global.System.Data.DataColumn
        
        Private columna44 As Global.System.Data.DataColumn
        
        Private columna45 As Global.System.Data.DataColumn
        
        Private columna46 As Global.System.Data.DataColumn
        
        Private columna47 As Global.System.Data.DataColumn
        
        Private columna48 As Global.System.Data.DataColumn
        
        Private columna49 As Global.System.Data.DataColumn
        
        Private columna50 As Global.System.Data.DataColumn
        
        Private columnGenomPoll As Global.System.Data.DataColumn
        
        Private columnGenomBlack As Global.System.Data.DataColumn
        
        Private columnGenomRed As Global.System.Data.DataColumn
        
        Private columnGenomMyostatin As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DPAnimalsRowDeleted As DPAnimalsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddDPAnimalsRow(ByVal row As DPAnimalsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddDPAnimalsRow( _
                    ByVal Active As Boolean,  _
                    ByVal Birthdate As Date,  _
                    ByVal BLUBInbreed As Double,  _
                    ByVal BreedingBull As Boolean,  _
                    ByVal CalvingSeason As String,  _
                    ByVal DamID As Integer,  _
                    ByVal DamCode As String,  _
                    ByVal DatabankID As Integer,  _
                    ByVal DBID As Integer,  _
                    ByVal GroupCode As String,  _
                    ByVal IDnr As String,  _
                    ByVal Inbreed As Double,  _
                    ByVal Male As Boolean,  _
                    ByVal NumCalves As Integer,  _
                    ByVal OwnerAnimal As Boolean,  _
                    ByVal Pregnant As Boolean,  _
                    ByVal PriSection As String,  _
                    ByVal RegNumber As String,  _
                    ByVal Status As String,  _
                    ByVal SubSection As String,  _
                    ByVal SireID As Integer,  _
                    ByVal SireCode As String,  _
                    ByVal Groups As String,  _
                    ByVal BirthdateStr As String,  _
                    ByVal t1 As Single,  _
                    ByVal a1 As Single,  _
                    ByVal t2 As Single,  _
                    ByVal a2 As Single,  _
                    ByVal t3 As Single,  _
                    ByVal a3 As Single,  _
                    ByVal t4 As Single,  _
                    ByVal a4 As Single,  _
                    ByVal t5 As Single,  _
                    ByVal a5 As Single,  _
                    ByVal t6 As Single,  _
                    ByVal a6 As Single,  _
                    ByVal t7 As Single,  _
                    ByVal a7 As Single,  _
                    ByVal t8 As Single,  _
                    ByVal a8 As Single,  _
                    ByVal t9 As Single,  _
                    ByVal a9 As Single,  _
                    ByVal t10 As Single,  _
                    ByVal a10 As Single,  _
                    ByVal t11 As Single,  _
                    ByVal a11 As Single,  _
                    ByVal t12 As Single,  _
                    ByVal a12 As Single,  _
                    ByVal t13 As Single,  _
                    ByVal a13 As Single,  _
                    ByVal t14 As Single,  _
                    ByVal a14 As Single,  _
                    ByVal t15 As Single,  _
                    ByVal a15 As Single,  _
                    ByVal t16 As Single,  _
                    ByVal a16 As Single,  _
                    ByVal t17 As Single,  _
                    ByVal a17 As Single,  _
                    ByVal t18 As Single,  _
                    ByVal a18 As Single,  _
                    ByVal t19 As Single,  _
                    ByVal a19 As Single,  _
                    ByVal t20 As Single,  _
                    ByVal a20 As Single,  _
                    ByVal t21 As Single,  _
                    ByVal a21 As Single,  _
                    ByVal t22 As Single,  _
                    ByVal a22 As Single,  _
                    ByVal t23 As Single,  _
                    ByVal a23 As Single,  _
                    ByVal t24 As Single,  _
                    ByVal a24 As Single,  _
                    ByVal t25 As Single,  _
                    ByVal a25 As Single,  _
                    ByVal t26 As Single,  _
                    ByVal a26 As Single,  _
                    ByVal t27 As Single,  _
                    ByVal a27 As Single,  _
                    ByVal t28 As Single,  _
                    ByVal a28 As Single,  _
                    ByVal t29 As Single,  _
                    ByVal a29 As Single,  _
                    ByVal t30 As Single,  _
                    ByVal a30 As Single,  _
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
                    ByVal GenomPoll As Integer,  _
                    ByVal GenomBlack As Integer,  _
                    ByVal GenomRed As Integer,  _
                    ByVal GenomMyostatin As Integer) As DPAnimalsRow
            Dim rowDPAnimalsRow As DPAnimalsRow = CType(Me.NewRow,DPAnimalsRow)
            Dim columnValuesArray() As Object = New Object() {Active, Birthdate, BLUBInbreed, BreedingBull, CalvingSeason, DamID, DamCode, DatabankID, DBID, GroupCode, Nothing, IDnr, Inbreed, Male, NumCalves, OwnerAnimal, Pregnant, PriSection, RegNumber, Status, SubSection, SireID, SireCode, Groups, BirthdateStr, t1, a1, t2, a2, t3, a3, t4, a4, t5, a5, t6, a6, t7, a7, t8, a8, t9, a9, t10, a10, t11, a11, t12, a12, t13, a13, t14, a14, t15, a15, t16, a16, t17, a17, t18, a18, t19, a19, t20, a20, t21, a21, t22, a22, t23, a23, t24, a24, t25, a25, t26, a26, t27, a27, t28, a28, t29, a29, t30, a30, t31, t32, t33, t34, t35, t36, t37, t38, t39, t40, a31, a32, a33, a34, a35, a36, a37, a38, a39, a40, t41, t42, t43, t44, t45, t46, t47, t48, t49, t50, a41, a42, a43, a44, a45, a46, a47, a48, a49, a50, GenomPoll, GenomBlack, GenomRed, GenomMyostatin}
            rowDPAnimalsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDPAnimalsRow)
            Return rowDPAnimalsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DPAnimalsDataTable = CType(MyBase.Clone,DPAnimalsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DPAnimalsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnActive = MyBase.Columns("Active")
            Me.columnBirthdate = MyBase.Columns("Birthdate")
            Me.columnBLUBInbreed = MyBase.Columns("BLUBInbreed")
            Me.columnBreedingBull = MyBase.Columns("BreedingBull")
            Me.columnCalvingSeason = MyBase.Columns("CalvingSeason")
            Me.columnDamID = MyBase.Columns("DamID")
            Me.columnDamCode = MyBase.Columns("DamCode")
            Me.columnDatabankID = MyBase.Columns("DatabankID")
            Me.columnDBID = MyBase.Columns("DBID")
            Me.columnGroupCode = MyBase.Columns("GroupCode")
            Me.columnID = MyBase.Columns("ID")
            Me.columnIDnr = MyBase.Columns("IDnr")
            Me.columnInbreed = MyBase.Columns("Inbreed")
            Me.columnMale = MyBase.Columns("Male")
            Me.columnNumCalves = MyBase.Columns("NumCalves")
            Me.columnOwnerAnimal = MyBase.Columns("OwnerAnimal")
            Me.columnPregnant = MyBase.Columns("Pregnant")
            Me.columnPriSection = MyBase.Columns("PriSection")
            Me.columnRegNumber = MyBase.Columns("RegNumber")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnSubSection = MyBase.Columns("SubSection")
            Me.columnSireID = MyBase.Columns("SireID")
            Me.columnSireCode = MyBase.Columns("SireCode")
            Me.columnGroups = MyBase.Columns("Groups")
            Me.columnBirthdateStr = MyBase.Columns("BirthdateStr")
            Me.columnt1 = MyBase.Columns("t1")
            Me.columna1 = MyBase.Columns("a1")
            Me.columnt2 = MyBase.Columns("t2")
            Me.columna2 = MyBase.Columns("a2")
            Me.columnt3 = MyBase.Columns("t3")
            Me.columna3 = MyBase.Columns("a3")
            Me.columnt4 = MyBase.Columns("t4")
            Me.columna4 = MyBase.Columns("a4")
            Me.columnt5 = MyBase.Columns("t5")
            Me.columna5 = MyBase.Columns("a5")
            Me.columnt6 = MyBase.Columns("t6")
            Me.columna6 = MyBase.Columns("a6")
            Me.columnt7 = MyBase.Columns("t7")
            Me.columna7 = MyBase.Columns("a7")
            Me.columnt8 = MyBase.Columns("t8")
            Me.columna8 = MyBase.Columns("a8")
            Me.columnt9 = MyBase.Columns("t9")
            Me.columna9 = MyBase.Columns("a9")
            Me.columnt10 = MyBase.Columns("t10")
            Me.columna10 = MyBase.Columns("a10")
            Me.columnt11 = MyBase.Columns("t11")
            Me.columna11 = MyBase.Columns("a11")
            Me.columnt12 = MyBase.Columns("t12")
            Me.columna12 = MyBase.Columns("a12")
            Me.columnt13 = MyBase.Columns("t13")
            Me.columna13 = MyBase.Columns("a13")
            Me.columnt14 = MyBase.Columns("t14")
            Me.columna14 = MyBase.Columns("a14")
            Me.columnt15 = MyBase.Columns("t15")
            Me.columna15 = MyBase.Columns("a15")
            Me.columnt16 = MyBase.Columns("t16")
            Me.columna16 = MyBase.Columns("a16")
            Me.columnt17 = MyBase.Columns("t17")
            Me.columna17 = MyBase.Columns("a17")
            Me.columnt18 = MyBase.Columns("t18")
            Me.columna18 = MyBase.Columns("a18")
            Me.columnt19 = MyBase.Columns("t19")
            Me.columna19 = MyBase.Columns("a19")
            Me.columnt20 = MyBase.Columns("t20")
            Me.columna20 = MyBase.Columns("a20")
            Me.columnt21 = MyBase.Columns("t21")
            Me.columna21 = MyBase.Columns("a21")
            Me.columnt22 = MyBase.Columns("t22")
            Me.columna22 = MyBase.Columns("a22")
            Me.columnt23 = MyBase.Columns("t23")
            Me.columna23 = MyBase.Columns("a23")
            Me.columnt24 = MyBase.Columns("t24")
            Me.columna24 = MyBase.Columns("a24")
            Me.columnt25 = MyBase.Columns("t25")
            Me.columna25 = MyBase.Columns("a25")
            Me.columnt26 = MyBase.Columns("t26")
            Me.columna26 = MyBase.Columns("a26")
            Me.columnt27 = MyBase.Columns("t27")
            Me.columna27 = MyBase.Columns("a27")
            Me.columnt28 = MyBase.Columns("t28")
            Me.columna28 = MyBase.Columns("a28")
            Me.columnt29 = MyBase.Columns("t29")
            Me.columna29 = MyBase.Columns("a29")
            Me.columnt30 = MyBase.Columns("t30")
            Me.columna30 = MyBase.Columns("a30")
            Me.columnt31 = MyBase.Columns("t31")
            Me.columnt32 = MyBase.Columns("t32")
            Me.columnt33 = MyBase.Columns("t33")
            Me.columnt34 = MyBase.Columns("t34")
            Me.columnt35 = MyBase.Columns("t35")
            Me.columnt36 = MyBase.Columns("t36")
            Me.columnt37 = MyBase.Columns("t37")
            Me.columnt38 = MyBase.Columns("t38")
            Me.columnt39 = MyBase.Columns("t39")
            Me.columnt40 = MyBase.Columns("t40")
            Me.columna31 = MyBase.Columns("a31")
            Me.columna32 = MyBase.Columns("a32")
            Me.columna33 = MyBase.Columns("a33")
            Me.columna34 = MyBase.Columns("a34")
            Me.columna35 = MyBase.Columns("a35")
            Me.columna36 = MyBase.Columns("a36")
            Me.columna37 = MyBase.Columns("a37")
            Me.columna38 = MyBase.Columns("a38")
            Me.columna39 = MyBase.Columns("a39")
            Me.columna40 = MyBase.Columns("a40")
            Me.columnt41 = MyBase.Columns("t41")
            Me.columnt42 = MyBase.Columns("t42")
            Me.columnt43 = MyBase.Columns("t43")
            Me.columnt44 = MyBase.Columns("t44")
            Me.columnt45 = MyBase.Columns("t45")
            Me.columnt46 = MyBase.Columns("t46")
            Me.columnt47 = MyBase.Columns("t47")
            Me.columnt48 = MyBase.Columns("t48")
            Me.columnt49 = MyBase.Columns("t49")
            Me.columnt50 = MyBase.Columns("t50")
            Me.columna41 = MyBase.Columns("a41")
            Me.columna42 = MyBase.Columns("a42")
            Me.columna43 = MyBase.Columns("a43")
            Me.columna44 = MyBase.Columns("a44")
            Me.columna45 = MyBase.Columns("a45")
            Me.columna46 = MyBase.Columns("a46")
            Me.columna47 = MyBase.Columns("a47")
            Me.columna48 = MyBase.Columns("a48")
            Me.columna49 = MyBase.Columns("a49")
            Me.columna50 = MyBase.Columns("a50")
            Me.columnGenomPoll = MyBase.Columns("GenomPoll")
            Me.columnGenomBlack = MyBase.Columns("GenomBlack")
            Me.columnGenomRed = MyBase.Columns("GenomRed")
            Me.columnGenomMyostatin = MyBase.Columns("GenomMyostatin")
        End Sub
        
    End Class
    
End Class
