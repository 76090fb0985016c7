Option Strict Off
Option Explicit On

Partial Public Class dsCalc
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CalcDataTable
        Inherits Global.System.Data.TypedTableBase(Of CalcRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b25aoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb25ao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b26aoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb26ao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b27aoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb27ao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b28aoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb28ao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b29aoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb29ao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b30aoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb30ao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b1lpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb1lp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b2lpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb2lp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b3lpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb3lp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b4lpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb4lp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b5lpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb5lp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b6lpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb6lp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b7lpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb7lp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b8lpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb8lp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b9lpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb9lp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b10lpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb10lp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b11lpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb11lp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b12lpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb12lp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b13lpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb13lp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b14lpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb14lp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b15lpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb15lp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b16lpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb16lp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b17lpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb17lp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b18lpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb18lp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b19lpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb19lp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b20lpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb20lp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b21lpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb21lp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b22lpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb22lp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b23lpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb23lp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b24lpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb24lp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b25lpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb25lp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b26lpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb26lp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b27lpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb27lp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b28lpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb28lp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b29lpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb29lp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property b30lpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb30lp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CalcRow
            Get
                Return CType(Me.Rows(index),CalcRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddCalcRow(ByVal row As CalcRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddCalcRow( _
                    ByVal Cow As Integer,  _
                    ByVal Mated As Boolean,  _
                    ByVal b1 As Integer,  _
                    ByVal b1err As Integer,  _
                    ByVal b1r As Single,  _
                    ByVal b1s As String,  _
                    ByVal b1p As String,  _
                    ByVal b1o As Single,  _
                    ByVal b1i As Single,  _
                    ByVal b2 As Integer,  _
                    ByVal b2err As Integer,  _
                    ByVal b2r As Single,  _
                    ByVal b2s As String,  _
                    ByVal b2p As String,  _
                    ByVal b2o As Single,  _
                    ByVal b2i As Single,  _
                    ByVal b3 As Integer,  _
                    ByVal b3err As Integer,  _
                    ByVal b3r As Single,  _
                    ByVal b3s As String,  _
                    ByVal b3p As String,  _
                    ByVal b3o As Single,  _
                    ByVal b3i As Single,  _
                    ByVal b4 As Integer,  _
                    ByVal b4err As Integer,  _
                    ByVal b4r As Single,  _
                    ByVal b4s As String,  _
                    ByVal b4p As String,  _
                    ByVal b4o As Single,  _
                    ByVal b4i As Single,  _
                    ByVal b5 As Integer,  _
                    ByVal b5err As Integer,  _
                    ByVal b5r As Single,  _
                    ByVal b5s As String,  _
                    ByVal b5p As String,  _
                    ByVal b5o As Single,  _
                    ByVal b5i As Single,  _
                    ByVal b6 As Integer,  _
                    ByVal b6err As Integer,  _
                    ByVal b6r As Single,  _
                    ByVal b6s As String,  _
                    ByVal b6p As String,  _
                    ByVal b6o As Single,  _
                    ByVal b6i As Single,  _
                    ByVal b7 As Integer,  _
                    ByVal b7err As Integer,  _
                    ByVal b7r As Single,  _
                    ByVal b7s As String,  _
                    ByVal b7p As String,  _
                    ByVal b7o As Single,  _
                    ByVal b7i As Single,  _
                    ByVal b8 As Integer,  _
                    ByVal b8err As Integer,  _
                    ByVal b8r As Single,  _
                    ByVal b8s As String,  _
                    ByVal b8p As String,  _
                    ByVal b8o As Single,  _
                    ByVal b8i As Single,  _
                    ByVal b9 As Integer,  _
                    ByVal b9err As Integer,  _
                    ByVal b9r As Single,  _
                    ByVal b9s As String,  _
                    ByVal b9p As String,  _
                    ByVal b9o As Single,  _
                    ByVal b9i As Single,  _
                    ByVal b10 As Integer,  _
                    ByVal b10err As Integer,  _
                    ByVal b10r As Single,  _
                    ByVal b10s As String,  _
                    ByVal b10p As String,  _
                    ByVal b10o As Single,  _
                    ByVal b10i As Single,  _
                    ByVal b11 As Integer,  _
                    ByVal b11err As Integer,  _
                    ByVal b11r As Single,  _
                    ByVal b11s As String,  _
                    ByVal b11p As String,  _
                    ByVal b11o As Single,  _
                    ByVal b11i As Single,  _
                    ByVal b12 As Integer,  _
                    ByVal b12err As Integer,  _
                    ByVal b12r As Single,  _
                    ByVal b12s As String,  _
                    ByVal b12p As String,  _
                    ByVal b12o As Single,  _
                    ByVal b12i As Single,  _
                    ByVal b13 As Integer,  _
                    ByVal b13err As Integer,  _
                    ByVal b13r As Single,  _
                    ByVal b13s As String,  _
                    ByVal b13p As String,  _
                    ByVal b13o As Single,  _
                    ByVal b13i As Single,  _
                    ByVal b14 As Integer,  _
                    ByVal b14err As Integer,  _
                    ByVal b14r As Single,  _
                    ByVal b14s As String,  _
                    ByVal b14p As String,  _
                    ByVal b14o As Single,  _
                    ByVal b14i As Single,  _
                    ByVal b15 As Integer,  _
                    ByVal b15err As Integer,  _
                    ByVal b15r As Single,  _
                    ByVal b15s As String,  _
                    ByVal b15p As String,  _
                    ByVal b15o As Single,  _
                    ByVal b15i As Single,  _
                    ByVal b16 As Integer,  _
                    ByVal b16err As Integer,  _
                    ByVal b16r As Single,  _
                    ByVal b16s As String,  _
                    ByVal b16p As String,  _
                    ByVal b16o As Single,  _
                    ByVal b16i As Single,  _
                    ByVal b17 As Integer,  _
                    ByVal b17err As Integer,  _
                    ByVal b17r As Single,  _
                    ByVal b17s As String,  _
                    ByVal b17p As String,  _
                    ByVal b17o As Single,  _
                    ByVal b17i As Single,  _
                    ByVal b18 As Integer,  _
                    ByVal b18err As Integer,  _
                    ByVal b18r As Single,  _
                    ByVal b18s As String,  _
                    ByVal b18p As String,  _
                    ByVal b18o As Single,  _
                    ByVal b18i As Single,  _
                    ByVal b19 As Integer,  _
                    ByVal b19err As Integer,  _
                    ByVal b19r As Single,  _
                    ByVal b19s As String,  _
                    ByVal b19p As String,  _
                    ByVal b19o As Single,  _
                    ByVal b19i As Single,  _
                    ByVal b20 As Integer,  _
                    ByVal b20err As Integer,  _
                    ByVal b20r As Single,  _
                    ByVal b20s As String,  _
                    ByVal b20p As String,  _
                    ByVal b20o As Single,  _
                    ByVal b20i As Single,  _
                    ByVal b21 As Integer,  _
                    ByVal b21err As Integer,  _
                    ByVal b21r As Single,  _
                    ByVal b21s As String,  _
                    ByVal b21p As String,  _
                    ByVal b21o As Single,  _
                    ByVal b21i As Single,  _
                    ByVal b22 As Integer,  _
                    ByVal b22err As Integer,  _
                    ByVal b22r As Single,  _
                    ByVal b22s As String,  _
                    ByVal b22p As String,  _
                    ByVal b22o As Single,  _
                    ByVal b22i As Single,  _
                    ByVal b23 As Integer,  _
                    ByVal b23err As Integer,  _
                    ByVal b23r As Single,  _
                    ByVal b23s As String,  _
                    ByVal b23p As String,  _
                    ByVal b23o As Single,  _
                    ByVal b23i As Single,  _
                    ByVal b24 As Integer,  _
                    ByVal b24err As Integer,  _
                    ByVal b24r As Single,  _
                    ByVal b24s As String,  _
                    ByVal b24p As String,  _
                    ByVal b24o As Single,  _
                    ByVal b24i As Single,  _
                    ByVal b25 As Integer,  _
                    ByVal b25err As Integer,  _
                    ByVal b25r As Single,  _
                    ByVal b25s As String,  _
                    ByVal b25p As String,  _
                    ByVal b25o As Single,  _
                    ByVal b25i As Single,  _
                    ByVal b26 As Integer,  _
                    ByVal b26err As Integer,  _
                    ByVal b26r As Single,  _
                    ByVal b26s As String,  _
                    ByVal b26p As String,  _
                    ByVal b26o As Single,  _
                    ByVal b26i As Single,  _
                    ByVal b27 As Integer,  _
                    ByVal b27err As Integer,  _
                    ByVal b27r As Single,  _
                    ByVal b27s As String,  _
                    ByVal b27p As String,  _
                    ByVal b27o As Single,  _
                    ByVal b27i As Single,  _
                    ByVal b28 As Integer,  _
                    ByVal b28err As Integer,  _
                    ByVal b28r As Single,  _
                    ByVal b28s As String,  _
                    ByVal b28p As String,  _
                    ByVal b28o As Single,  _
                    ByVal b28i As Single,  _
                    ByVal b29 As Integer,  _
                    ByVal b29err As Integer,  _
                    ByVal b29r As Single,  _
                    ByVal b29s As String,  _
                    ByVal b29p As String,  _
                    ByVal b29o As Single,  _
                    ByVal b29i As Single,  _
                    ByVal b30 As Integer,  _
                    ByVal b30err As Integer,  _
                    ByVal b30r As Single,  _
                    ByVal b30s As String,  _
                    ByVal b30p As String,  _
                    ByVal b30o As Single,  _
                    ByVal b30i As Single,  _
                    ByVal b1ao As Integer,  _
                    ByVal b2ao As Integer,  _
                    ByVal b3ao As Integer,  _
                    ByVal b4ao As Integer,  _
                    ByVal b5ao As Integer,  _
                    ByVal b6ao As Integer,  _
                    ByVal b7ao As Integer,  _
                    ByVal b8ao As Integer,  _
                    ByVal b9ao As Integer,  _
                    ByVal b10ao As Integer,  _
                    ByVal b11ao As Integer,  _
                    ByVal b12ao As Integer,  _
                    ByVal b13ao As Integer,  _
                    ByVal b14ao As Integer,  _
                    ByVal b15ao As Integer,  _
                    ByVal b16ao As Integer,  _
                    ByVal b17ao As Integer,  _
                    ByVal b18ao As Integer,  _
                    ByVal b19ao As Integer,  _
                    ByVal b20ao As Integer,  _
                    ByVal b21ao As Integer,  _
                    ByVal b22ao As Integer,  _
                    ByVal b23ao As Integer,  _
                    ByVal b24ao As Integer,  _
                    ByVal b25ao As Integer,  _
                    ByVal b26ao As Integer,  _
                    ByVal b27ao As Integer,  _
                    ByVal b28ao As Integer,  _
                    ByVal b29ao As Integer,  _
                    ByVal b30ao As Integer,  _
                    ByVal b1lp As Double,  _
                    ByVal b2lp As Double,  _
                    ByVal b3lp As Double,  _
                    ByVal b4lp As Double,  _
                    ByVal b5lp As Double,  _
                    ByVal b6lp As Double,  _
                    ByVal b7lp As Double,  _
                    ByVal b8lp As Double,  _
                    ByVal b9lp As Double,  _
                    ByVal b10lp As Double,  _
                    ByVal b11lp As Double,  _
                    ByVal b12lp As Double,  _
                    ByVal b13lp As Double,  _
                    ByVal b14lp As Double,  _
                    ByVal b15lp As Double,  _
                    ByVal b16lp As Double,  _
                    ByVal b17lp As Double,  _
                    ByVal b18lp As Double,  _
                    ByVal b19lp As Double,  _
                    ByVal b20lp As Double,  _
                    ByVal b21lp As Double,  _
                    ByVal b22lp As Double,  _
                    ByVal b23lp As Double,  _
                    ByVal b24lp As Double,  _
                    ByVal b25lp As Double,  _
                    ByVal b26lp As Double,  _
                    ByVal b27lp As Double,  _
                    ByVal b28lp As Double,  _
                    ByVal b29lp As Double,  _
                    ByVal b30lp As Double) As CalcRow
            Dim rowCalcRow As CalcRow = CType(Me.NewRow,CalcRow)
            Dim columnValuesArray() As Object = New Object() {Cow, Mated, b1, b1err, b1r, b1s, b1p, b1o, b1i, b2, b2err, b2r, b2s, b2p, b2o, b2i, b3, b3err, b3r, b3s, b3p, b3o, b3i, b4, b4err, b4r, b4s, b4p, b4o, b4i, b5, b5err, b5r, b5s, b5p, b5o, b5i, b6, b6err, b6r, b6s, b6p, b6o, b6i, b7, b7err, b7r, b7s, b7p, b7o, b7i, b8, b8err, b8r, b8s, b8p, b8o, b8i, b9, b9err, b9r, b9s, b9p, b9o, b9i, b10, b10err, b10r, b10s, b10p, b10o, b10i, b11, b11err, b11r, b11s, b11p, b11o, b11i, b12, b12err, b12r, b12s, b12p, b12o, b12i, b13, b13err, b13r, b13s, b13p, b13o, b13i, b14, b14err, b14r, b14s, b14p, b14o, b14i, b15, b15err, b15r, b15s, b15p, b15o, b15i, b16, b16err, b16r, b16s, b16p, b16o, b16i, b17, b17err, b17r, b17s, b17p, b17o, b17i, b18, b18err, b18r, b18s, b18p, b18o, b18i, b19, b19err, b19r, b19s, b19p, b19o, b19i, b20, b20err, b20r, b20s, b20p, b20o, b20i, b21, b21err, b21r, b21s, b21p, b21o, b21i, b22, b22err, b22r, b22s, b22p, b22o, b22i, b23, b23err, b23r, b23s, b23p, b23o, b23i, b24, b24err, b24r, b24s, b24p, b24o, b24i, b25, b25err, b25r, b25s, b25p, b25o, b25i, b26, b26err, b26r, b26s, b26p, b26o, b26i, b27, b27err, b27r, b27s, b27p, b27o, b27i, b28, b28err, b28r, b28s, b28p, b28o, b28i, b29, b29err, b29r, b29s, b29p, b29o, b29i, b30, b30err, b30r, b30s, b30p, b30o, b30i, b1ao, b2ao, b3ao, b4ao, b5ao, b6ao, b7ao, b8ao, b9ao, b10ao, b11ao, b12ao, b13ao, b14ao, b15ao, b16ao, b17ao, b18ao, b19ao, b20ao, b21ao, b22ao, b23ao, b24ao, b25ao, b26ao, b27ao, b28ao, b29ao, b30ao, b1lp, b2lp, b3lp, b4lp, b5lp, b6lp, b7lp, b8lp, b9lp, b10lp, b11lp, b12lp, b13lp, b14lp, b15lp, b16lp, b17lp, b18lp, b19lp, b20lp, b21lp, b22lp, b23lp, b24lp, b25lp, b26lp, b27lp, b28lp, b29lp, b30lp}
            rowCalcRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCalcRow)
            Return rowCalcRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CalcDataTable = CType(MyBase.Clone,CalcDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CalcDataTable()
        End Function
        
    End Class
    
End Class
