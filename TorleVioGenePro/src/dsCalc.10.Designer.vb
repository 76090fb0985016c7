Option Strict Off
Option Explicit On

Partial Public Class dsCalc
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CalcRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b28p() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b28pColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b28p' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b28pColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b28o() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b28oColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b28o' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b28oColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b28i() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b28iColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b28i' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b28iColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b29() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b29Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b29' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b29err() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b29errColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b29err' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b29errColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b29r() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b29rColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b29r' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b29rColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b29s() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b29sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b29s' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b29sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b29p() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b29pColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b29p' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b29pColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b29o() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b29oColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b29o' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b29oColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b29i() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b29iColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b29i' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b29iColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b30() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b30Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b30' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b30err() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b30errColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b30err' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b30errColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b30r() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b30rColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b30r' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b30rColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b30s() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b30sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b30s' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b30sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b30p() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b30pColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b30p' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b30pColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b30o() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b30oColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b30o' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b30oColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b30i() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b30iColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b30i' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b30iColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b1ao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b1aoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b1ao' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b1aoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b2ao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b2aoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b2ao' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b2aoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b3ao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b3aoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b3ao' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b3aoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b4ao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b4aoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b4ao' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b4aoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b5ao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b5aoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b5ao' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b5aoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b6ao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b6aoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b6ao' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b6aoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b7ao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b7aoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b7ao' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b7aoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b8ao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b8aoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b8ao' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b8aoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b9ao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b9aoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b9ao' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b9aoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b10ao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b10aoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b10ao' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b10aoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b11ao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b11aoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b11ao' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b11aoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b12ao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b12aoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b12ao' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b12aoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b13ao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b13aoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b13ao' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b13aoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b14ao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b14aoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b14ao' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b14aoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b15ao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b15aoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b15ao' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b15aoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b16ao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b16aoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b16ao' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b16aoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b17ao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b17aoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b17ao' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b17aoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b18ao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b18aoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b18ao' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b18aoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b19ao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b19aoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b19ao' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b19aoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b20ao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b20aoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b20ao' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b20aoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b21ao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b21aoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b21ao' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b21aoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b22ao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b22aoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b22ao' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b22aoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b23ao() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b23aoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b23ao' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b23aoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
