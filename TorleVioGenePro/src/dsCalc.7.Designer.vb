Option Strict Off
Option Explicit On

Partial Public Class dsCalc
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CalcRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b11() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b11Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b11' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b11err() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b11errColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b11err' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b11errColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b11r() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b11rColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b11r' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b11rColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b11s() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b11sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b11s' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b11sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b11p() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b11pColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b11p' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b11pColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b11o() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b11oColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b11o' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b11oColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b11i() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b11iColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b11i' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b11iColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b12() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b12Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b12' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b12err() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b12errColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b12err' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b12errColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b12r() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b12rColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b12r' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b12rColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b12s() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b12sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b12s' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b12sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b12p() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b12pColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b12p' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b12pColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b12o() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b12oColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b12o' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b12oColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b12i() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b12iColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b12i' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b12iColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b13() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b13Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b13' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b13err() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b13errColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b13err' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b13errColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b13r() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b13rColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b13r' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b13rColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b13s() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b13sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b13s' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b13sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b13p() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b13pColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b13p' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b13pColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b13o() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b13oColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b13o' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b13oColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b13i() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b13iColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b13i' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b13iColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b14() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b14Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b14' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b14err() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b14errColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b14err' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b14errColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b14r() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b14rColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b14r' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b14rColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b14s() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b14sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b14s' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b14sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b14p() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b14pColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b14p' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b14pColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b14o() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b14oColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b14o' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b14oColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b14i() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b14iColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b14i' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b14iColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b15() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b15Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b15' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b15err() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b15errColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b15err' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b15errColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b15r() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b15rColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b15r' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b15rColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b15s() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b15sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b15s' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b15sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b15p() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b15pColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b15p' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b15pColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b15o() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b15oColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b15o' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b15oColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b15i() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b15iColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b15i' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b15iColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b16() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b16Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b16' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b16err() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b16errColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b16err' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b16errColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b16r() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b16rColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b16r' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b16rColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b16s() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b16sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b16s' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b16sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b16p() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b16pColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b16p' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b16pColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b16o() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b16oColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b16o' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b16oColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
