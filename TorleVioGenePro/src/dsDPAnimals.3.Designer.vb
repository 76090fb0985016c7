Option Strict Off
Option Explicit On

Partial Public Class dsDPAnimals
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DPAnimalsDataTable
        Inherits Global.System.Data.TypedTableBase(Of DPAnimalsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnActive = New Global.System.Data.DataColumn("Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive)
            Me.columnBirthdate = New Global.System.Data.DataColumn("Birthdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthdate)
            Me.columnBLUBInbreed = New Global.System.Data.DataColumn("BLUBInbreed", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBLUBInbreed)
            Me.columnBreedingBull = New Global.System.Data.DataColumn("BreedingBull", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBreedingBull)
            Me.columnCalvingSeason = New Global.System.Data.DataColumn("CalvingSeason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalvingSeason)
            Me.columnDamID = New Global.System.Data.DataColumn("DamID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDamID)
            Me.columnDamCode = New Global.System.Data.DataColumn("DamCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDamCode)
            Me.columnDatabankID = New Global.System.Data.DataColumn("DatabankID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatabankID)
            Me.columnDBID = New Global.System.Data.DataColumn("DBID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDBID)
            Me.columnGroupCode = New Global.System.Data.DataColumn("GroupCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupCode)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnIDnr = New Global.System.Data.DataColumn("IDnr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDnr)
            Me.columnInbreed = New Global.System.Data.DataColumn("Inbreed", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInbreed)
            Me.columnMale = New Global.System.Data.DataColumn("Male", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMale)
            Me.columnNumCalves = New Global.System.Data.DataColumn("NumCalves", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumCalves)
            Me.columnOwnerAnimal = New Global.System.Data.DataColumn("OwnerAnimal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerAnimal)
            Me.columnPregnant = New Global.System.Data.DataColumn("Pregnant", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPregnant)
            Me.columnPriSection = New Global.System.Data.DataColumn("PriSection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriSection)
            Me.columnRegNumber = New Global.System.Data.DataColumn("RegNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegNumber)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnSubSection = New Global.System.Data.DataColumn("SubSection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubSection)
            Me.columnSireID = New Global.System.Data.DataColumn("SireID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSireID)
            Me.columnSireCode = New Global.System.Data.DataColumn("SireCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSireCode)
            Me.columnGroups = New Global.System.Data.DataColumn("Groups", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroups)
            Me.columnBirthdateStr = New Global.System.Data.DataColumn("BirthdateStr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthdateStr)
            Me.columnt1 = New Global.System.Data.DataColumn("t1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt1)
            Me.columna1 = New Global.System.Data.DataColumn("a1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna1)
            Me.columnt2 = New Global.System.Data.DataColumn("t2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt2)
            Me.columna2 = New Global.System.Data.DataColumn("a2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna2)
            Me.columnt3 = New Global.System.Data.DataColumn("t3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt3)
            Me.columna3 = New Global.System.Data.DataColumn("a3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna3)
            Me.columnt4 = New Global.System.Data.DataColumn("t4", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt4)
            Me.columna4 = New Global.System.Data.DataColumn("a4", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna4)
            Me.columnt5 = New Global.System.Data.DataColumn("t5", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt5)
            Me.columna5 = New Global.System.Data.DataColumn("a5", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna5)
            Me.columnt6 = New Global.System.Data.DataColumn("t6", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt6)
            Me.columna6 = New Global.System.Data.DataColumn("a6", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna6)
            Me.columnt7 = New Global.System.Data.DataColumn("t7", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt7)
            Me.columna7 = New Global.System.Data.DataColumn("a7", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna7)
            Me.columnt8 = New Global.System.Data.DataColumn("t8", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt8)
            Me.columna8 = New Global.System.Data.DataColumn("a8", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna8)
            Me.columnt9 = New Global.System.Data.DataColumn("t9", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt9)
            Me.columna9 = New Global.System.Data.DataColumn("a9", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna9)
            Me.columnt10 = New Global.System.Data.DataColumn("t10", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt10)
            Me.columna10 = New Global.System.Data.DataColumn("a10", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna10)
            Me.columnt11 = New Global.System.Data.DataColumn("t11", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt11)
            Me.columna11 = New Global.System.Data.DataColumn("a11", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna11)
            Me.columnt12 = New Global.System.Data.DataColumn("t12", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt12)
            Me.columna12 = New Global.System.Data.DataColumn("a12", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna12)
            Me.columnt13 = New Global.System.Data.DataColumn("t13", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt13)
            Me.columna13 = New Global.System.Data.DataColumn("a13", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna13)
            Me.columnt14 = New Global.System.Data.DataColumn("t14", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt14)
            Me.columna14 = New Global.System.Data.DataColumn("a14", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna14)
            Me.columnt15 = New Global.System.Data.DataColumn("t15", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt15)
            Me.columna15 = New Global.System.Data.DataColumn("a15", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna15)
            Me.columnt16 = New Global.System.Data.DataColumn("t16", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt16)
            Me.columna16 = New Global.System.Data.DataColumn("a16", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna16)
            Me.columnt17 = New Global.System.Data.DataColumn("t17", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt17)
            Me.columna17 = New Global.System.Data.DataColumn("a17", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna17)
            Me.columnt18 = New Global.System.Data.DataColumn("t18", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt18)
            Me.columna18 = New Global.System.Data.DataColumn("a18", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna18)
            Me.columnt19 = New Global.System.Data.DataColumn("t19", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt19)
            Me.columna19 = New Global.System.Data.DataColumn("a19", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna19)
            Me.columnt20 = New Global.System.Data.DataColumn("t20", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt20)
            Me.columna20 = New Global.System.Data.DataColumn("a20", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna20)
            Me.columnt21 = New Global.System.Data.DataColumn("t21", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt21)
            Me.columna21 = New Global.System.Data.DataColumn("a21", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna21)
            Me.columnt22 = New Global.System.Data.DataColumn("t22", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt22)
            Me.columna22 = New Global.System.Data.DataColumn("a22", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna22)
            Me.columnt23 = New Global.System.Data.DataColumn("t23", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt23)
            Me.columna23 = New Global.System.Data.DataColumn("a23", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna23)
            Me.columnt24 = New Global.System.Data.DataColumn("t24", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt24)
            Me.columna24 = New Global.System.Data.DataColumn("a24", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna24)
            Me.columnt25 = New Global.System.Data.DataColumn("t25", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt25)
            Me.columna25 = New Global.System.Data.DataColumn("a25", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna25)
            Me.columnt26 = New Global.System.Data.DataColumn("t26", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt26)
            Me.columna26 = New Global.System.Data.DataColumn("a26", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna26)
            Me.columnt27 = New Global.System.Data.DataColumn("t27", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt27)
            Me.columna27 = New Global.System.Data.DataColumn("a27", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna27)
            Me.columnt28 = New Global.System.Data.DataColumn("t28", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt28)
            Me.columna28 = New Global.System.Data.DataColumn("a28", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna28)
            Me.columnt29 = New Global.System.Data.DataColumn("t29", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt29)
            Me.columna29 = New Global.System.Data.DataColumn("a29", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna29)
            Me.columnt30 = New Global.System.Data.DataColumn("t30", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt30)
            Me.columna30 = New Global.System.Data.DataColumn("a30", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna30)
            Me.columnt31 = New Global.System.Data.DataColumn("t31", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt31)
            Me.columnt32 = New Global.System.Data.DataColumn("t32", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt32)
            Me.columnt33 = New Global.System.Data.DataColumn("t33", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt33)
            Me.columnt34 = New Global.System.Data.DataColumn("t34", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt34)
            Me.columnt35 = New Global.System.Data.DataColumn("t35", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt35)
            Me.columnt36 = New Global.System.Data.DataColumn("t36", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt36)
            Me.columnt37 = New Global.System.Data.DataColumn("t37", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt37)
            Me.columnt38 = New Global.System.Data.DataColumn("t38", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt38)
            Me.columnt39 = New Global.System.Data.DataColumn("t39", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt39)
            Me.columnt40 = New Global.System.Data.DataColumn("t40", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt40)
            Me.columna31 = New Global.System.Data.DataColumn("a31", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna31)
            Me.columna32 = New Global.System.Data.DataColumn("a32", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna32)
            Me.columna33 = New Global.System.Data.DataColumn("a33", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna33)
            Me.columna34 = New Global.System.Data.DataColumn("a34", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna34)
            Me.columna35 = New Global.System.Data.DataColumn("a35", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna35)
            Me.columna36 = New Global.System.Data.DataColumn("a36", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna36)
            Me.columna37 = New Global.System.Data.DataColumn("a37", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna37)
            Me.columna38 = New Global.System.Data.DataColumn("a38", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna38)
            Me.columna39 = New Global.System.Data.DataColumn("a39", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna39)
            Me.columna40 = New Global.System.Data.DataColumn("a40", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna40)
            Me.columnt41 = New Global.System.Data.DataColumn("t41", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt41)
            Me.columnt42 = New Global.System.Data.DataColumn("t42", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt42)
            Me.columnt43 = New Global.System.Data.DataColumn("t43", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt43)
            Me.columnt44 = New Global.System.Data.DataColumn("t44", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt44)
            Me.columnt45 = New Global.System.Data.DataColumn("t45", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt45)
            Me.columnt46 = New Global.System.Data.DataColumn("t46", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt46)
            Me.columnt47 = New Global.System.Data.DataColumn("t47", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt47)
            Me.columnt48 = New Global.System.Data.DataColumn("t48", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt48)
            Me.columnt49 = New Global.System.Data.DataColumn("t49", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt49)
            Me.columnt50 = New Global.System.Data.DataColumn("t50", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt50)
            Me.columna41 = New Global.System.Data.DataColumn("a41", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna41)
            Me.columna42 = New Global.System.Data.DataColumn("a42", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna42)
            Me.columna43 = New Global.System.Data.DataColumn("a43", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna43)
            Me.columna44 = New Global.System.Data.DataColumn("a44", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna44)
            Me.columna45 = New Global.System.Data.DataColumn("a45", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna45)
            Me.columna46 = New Global.System.Data.DataColumn("a46", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna46)
            Me.columna47 = New Global.System.Data.DataColumn("a47", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna47)
            Me.columna48 = New Global.System.Data.DataColumn("a48", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna48)
            Me.columna49 = New Global.System.Data.DataColumn("a49", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna49)
            Me.columna50 = New Global.System.Data.DataColumn("a50", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna50)
            Me.columnGenomPoll = New Global.System.Data.DataColumn("GenomPoll", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenomPoll)
            Me.columnGenomBlack = New Global.System.Data.DataColumn("GenomBlack", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenomBlack)
            Me.columnGenomRed = New Global.System.Data.DataColumn("GenomRed", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenomRed)
            Me.columnGenomMyostatin = New Global.System.Data.DataColumn("GenomMyostatin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenomMyostatin)
            Me.columnBLUBInbreed.DefaultValue = CType(0,Double)
            Me.columnDamCode.DefaultValue = ""
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnInbreed.DefaultValue = CType(0,Double)
            Me.columnPriSection.DefaultValue = ""
            Me.columnSubSection.DefaultValue = ""
            Me.columnSireCode.DefaultValue = ""
            Me.columnGroups.DefaultValue = ""
            Me.columnBirthdateStr.DefaultValue = ""
            Me.columnt1.DefaultValue = CType(0,Single)
            Me.columna1.DefaultValue = CType(0,Single)
            Me.columnt2.DefaultValue = CType(0,Single)
            Me.columna2.DefaultValue = CType(0,Single)
            Me.columnt3.DefaultValue = CType(0,Single)
            Me.columna3.DefaultValue = CType(0,Single)
            Me.columnt4.DefaultValue = CType(0,Single)
            Me.columna4.DefaultValue = CType(0,Single)
            Me.columnt5.DefaultValue = CType(0,Single)
            Me.columna5.DefaultValue = CType(0,Single)
            Me.columnt6.DefaultValue = CType(0,Single)
            Me.columna6.DefaultValue = CType(0,Single)
            Me.columnt7.DefaultValue = CType(0,Single)
            Me.columna7.DefaultValue = CType(0,Single)
            Me.columnt8.DefaultValue = CType(0,Single)
            Me.columna8.DefaultValue = CType(0,Single)
            Me.columnt9.DefaultValue = CType(0,Single)
            Me.columna9.DefaultValue = CType(0,Single)
            Me.columnt10.DefaultValue = CType(0,Single)
            Me.columna10.DefaultValue = CType(0,Single)
            Me.columnt11.DefaultValue = CType(0,Single)
            Me.columna11.DefaultValue = CType(0,Single)
            Me.columnt12.DefaultValue = CType(0,Single)
            Me.columna12.DefaultValue = CType(0,Single)
            Me.columnt13.DefaultValue = CType(0,Single)
            Me.columna13.DefaultValue = CType(0,Single)
            Me.columnt14.DefaultValue = CType(0,Single)
            Me.columna14.DefaultValue = CType(0,Single)
            Me.columnt15.DefaultValue = CType(0,Single)
            Me.columna15.DefaultValue = CType(0,Single)
            Me.columnt16.DefaultValue = CType(0,Single)
            Me.columna16.DefaultValue = CType(0,Single)
            Me.columnt17.DefaultValue = CType(0,Single)
            Me.columna17.DefaultValue = CType(0,Single)
            Me.columnt18.DefaultValue = CType(0,Single)
            Me.columna18.DefaultValue = CType(0,Single)
            Me.columnt19.DefaultValue = CType(0,Single)
            Me.columna19.DefaultValue = CType(0,Single)
            Me.columnt20.DefaultValue = CType(0,Single)
            Me.columna20.DefaultValue = CType(0,Single)
            Me.columnt21.DefaultValue = CType(0,Single)
            Me.columna21.DefaultValue = CType(0,Single)
            Me.columnt22.DefaultValue = CType(0,Single)
            Me.columna22.DefaultValue = CType(0,Single)
            Me.columnt23.DefaultValue = CType(0,Single)
            Me.columna23.DefaultValue = CType(0,Single)
            Me.columnt24.DefaultValue = CType(0,Single)
            Me.columna24.DefaultValue = CType(0,Single)
            Me.columnt25.DefaultValue = CType(0,Single)
            Me.columna25.DefaultValue = CType(0,Single)
            Me.columnt26.DefaultValue = CType(0,Single)
            Me.columna26.DefaultValue = CType(0,Single)
            Me.columnt27.DefaultValue = CType(0,Single)
            Me.columna27.DefaultValue = CType(0,Single)
            Me.columnt28.DefaultValue = CType(0,Single)
            Me.columna28.DefaultValue = CType(0,Single)
            Me.columnt29.DefaultValue = CType(0,Single)
            Me.columna29.DefaultValue = CType(0,Single)
            Me.columnt30.DefaultValue = CType(0,Single)
            Me.columna30.DefaultValue = CType(0,Single)
            Me.columnt31.Caption = "t9"
            Me.columnt31.DefaultValue = CType(0,Single)
            Me.columnt32.Caption = "t9"
            Me.columnt32.DefaultValue = CType(0,Single)
            Me.columnt33.Caption = "t9"
            Me.columnt33.DefaultValue = CType(0,Single)
            Me.columnt34.Caption = "t9"
            Me.columnt34.DefaultValue = CType(0,Single)
            Me.columnt35.Caption = "t9"
            Me.columnt35.DefaultValue = CType(0,Single)
            Me.columnt36.Caption = "t9"
            Me.columnt36.DefaultValue = CType(0,Single)
            Me.columnt37.Caption = "t9"
            Me.columnt37.DefaultValue = CType(0,Single)
            Me.columnt38.Caption = "t9"
            Me.columnt38.DefaultValue = CType(0,Single)
            Me.columnt39.Caption = "t9"
            Me.columnt39.DefaultValue = CType(0,Single)
            Me.columnt40.Caption = "t9"
            Me.columnt40.DefaultValue = CType(0,Single)
            Me.columna31.Caption = "a9"
            Me.columna31.DefaultValue = 0
            Me.columna32.Caption = "a9"
            Me.columna32.DefaultValue = 0
            Me.columna33.Caption = "a9"
            Me.columna33.DefaultValue = 0
            Me.columna34.Caption = "a9"
            Me.columna34.DefaultValue = 0
            Me.columna35.Caption = "a9"
            Me.columna35.DefaultValue = 0
            Me.columna36.Caption = "a9"
            Me.columna36.DefaultValue = 0
            Me.columna37.Caption = "a9"
            Me.columna37.DefaultValue = 0
            Me.columna38.Caption = "a9"
            Me.columna38.DefaultValue = 0
            Me.columna39.Caption = "a9"
            Me.columna39.DefaultValue = 0
            Me.columna40.Caption = "a9"
            Me.columna40.DefaultValue = 0
            Me.columnt41.Caption = "t9"
            Me.columnt41.DefaultValue = CType(0,Single)
            Me.columnt42.Caption = "t9"
            Me.columnt42.DefaultValue = CType(0,Single)
            Me.columnt43.Caption = "t9"
            Me.columnt43.DefaultValue = CType(0,Single)
            Me.columnt44.Caption = "t9"
            Me.columnt44.DefaultValue = CType(0,Single)
            Me.columnt45.Caption = "t9"
            Me.columnt45.DefaultValue = CType(0,Single)
            Me.columnt46.Caption = "t9"
            Me.columnt46.DefaultValue = CType(0,Single)
            Me.columnt47.Caption = "t9"
            Me.columnt47.DefaultValue = CType(0,Single)
            Me.columnt48.Caption = "t9"
            Me.columnt48.DefaultValue = CType(0,Single)
            Me.columnt49.Caption = "t9"
            Me.columnt49.DefaultValue = CType(0,Single)
            Me.columnt50.Caption = "t9"
            Me.columnt50.DefaultValue = CType(0,Single)
            Me.columna41.Caption = "a9"
            Me.columna41.DefaultValue = 0
            Me.columna42.Caption = "a9"
            Me.columna42.DefaultValue = 0
            Me.columna43.Caption = "a9"
            Me.columna43.DefaultValue = 0
            Me.columna44.Caption = "a9"
            Me.columna44.DefaultValue = 0
            Me.columna45.Caption = "a9"
            Me.columna45.DefaultValue = 0
            Me.columna46.Caption = "a9"
            Me.columna46.DefaultValue = 0
            Me.columna47.Caption = "a9"
            Me.columna47.DefaultValue = 0
            Me.columna48.Caption = "a9"
            Me.columna48.DefaultValue = 0
            Me.columna49.Caption = "a9"
            Me.columna49.DefaultValue = 0
            Me.columna50.Caption = "a9"
            Me.columna50.DefaultValue = 0
            Me.columnGenomPoll.DefaultValue = 0
            Me.columnGenomBlack.DefaultValue = 0
            Me.columnGenomRed.DefaultValue = 0
            Me.columnGenomMyostatin.DefaultValue = 0
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewDPAnimalsRow() As DPAnimalsRow
            Return CType(Me.NewRow,DPAnimalsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DPAnimalsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DPAnimalsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DPAnimalsRowChangedEvent) Is Nothing) Then
                RaiseEvent DPAnimalsRowChanged(Me, New DPAnimalsRowChangeEvent(CType(e.Row,DPAnimalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DPAnimalsRowChangingEvent) Is Nothing) Then
                RaiseEvent DPAnimalsRowChanging(Me, New DPAnimalsRowChangeEvent(CType(e.Row,DPAnimalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DPAnimalsRowDeletedEvent) Is Nothing) Then
                RaiseEvent DPAnimalsRowDeleted(Me, New DPAnimalsRowChangeEvent(CType(e.Row,DPAnimalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DPAnimalsRowDeletingEvent) Is Nothing) Then
                RaiseEvent DPAnimalsRowDeleting(Me, New DPAnimalsRowChangeEvent(CType(e.Row,DPAnimalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveDPAnimalsRow(ByVal row As DPAnimalsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
