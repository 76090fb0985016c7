Option Strict Off
Option Explicit On

Partial Public Class dsCalc
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CalcRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b24ao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b24aoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b24ao' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b24aoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b25ao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b25aoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b25ao' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b25aoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b26ao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b26aoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b26ao' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b26aoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b27ao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b27aoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b27ao' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b27aoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b28ao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b28aoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b28ao' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b28aoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b29ao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b29aoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b29ao' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b29aoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b30ao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b30aoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b30ao' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b30aoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b1lp() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b1lpColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b1lp' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b1lpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b2lp() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b2lpColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b2lp' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b2lpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b3lp() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b3lpColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b3lp' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b3lpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b4lp() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b4lpColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b4lp' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b4lpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b5lp() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b5lpColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b5lp' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b5lpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b6lp() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b6lpColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b6lp' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b6lpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b7lp() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b7lpColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b7lp' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b7lpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b8lp() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b8lpColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b8lp' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b8lpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b9lp() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b9lpColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b9lp' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b9lpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b10lp() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b10lpColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b10lp' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b10lpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b11lp() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b11lpColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b11lp' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b11lpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b12lp() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b12lpColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b12lp' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b12lpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b13lp() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b13lpColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b13lp' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b13lpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b14lp() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b14lpColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b14lp' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b14lpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b15lp() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b15lpColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b15lp' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b15lpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b16lp() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b16lpColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b16lp' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b16lpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b17lp() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b17lpColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b17lp' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b17lpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b18lp() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b18lpColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b18lp' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b18lpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b19lp() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b19lpColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b19lp' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b19lpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b20lp() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b20lpColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b20lp' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b20lpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b21lp() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b21lpColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b21lp' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b21lpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b22lp() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b22lpColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b22lp' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b22lpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b23lp() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b23lpColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b23lp' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b23lpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b24lp() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b24lpColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b24lp' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b24lpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b25lp() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b25lpColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b25lp' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b25lpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b26lp() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b26lpColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b26lp' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b26lpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b27lp() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b27lpColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b27lp' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b27lpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b28lp() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b28lpColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b28lp' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b28lpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b29lp() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b29lpColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b29lp' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b29lpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b30lp() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b30lpColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b30lp' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b30lpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCowNull() As Boolean
            Return Me.IsNull(Me.tableCalc.CowColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCowNull()
            Me(Me.tableCalc.CowColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMatedNull() As Boolean
            Return Me.IsNull(Me.tableCalc.MatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMatedNull()
            Me(Me.tableCalc.MatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isb1Null() As Boolean
            Return Me.IsNull(Me.tableCalc.b1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setb1Null()
            Me(Me.tableCalc.b1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isb1errNull() As Boolean
            Return Me.IsNull(Me.tableCalc.b1errColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setb1errNull()
            Me(Me.tableCalc.b1errColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
