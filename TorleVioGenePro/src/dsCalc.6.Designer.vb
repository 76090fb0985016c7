Partial Public Class dsCalc
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CalcRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b5err() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b5errColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b5err' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b5errColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b5r() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b5rColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b5r' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b5rColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b5s() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b5sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b5s' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b5sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b5p() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b5pColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b5p' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b5pColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b5o() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b5oColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b5o' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b5oColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b5i() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b5iColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b5i' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b5iColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b6' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b6err() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b6errColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b6err' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b6errColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b6r() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b6rColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b6r' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b6rColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b6s() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b6sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b6s' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b6sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b6p() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b6pColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b6p' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b6pColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b6o() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b6oColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b6o' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b6oColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b6i() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b6iColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b6i' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b6iColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b7' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b7err() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b7errColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b7err' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b7errColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b7r() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b7rColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b7r' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b7rColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b7s() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b7sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b7s' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b7sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b7p() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b7pColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b7p' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b7pColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b7o() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b7oColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b7o' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b7oColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b7i() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b7iColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b7i' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b7iColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b8() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b8' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b8err() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b8errColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b8err' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b8errColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b8r() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b8rColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b8r' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b8rColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b8s() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b8sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b8s' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b8sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b8p() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b8pColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b8p' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b8pColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b8o() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b8oColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b8o' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b8oColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b8i() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b8iColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b8i' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b8iColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b9' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b9err() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b9errColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b9err' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b9errColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b9r() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b9rColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b9r' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b9rColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b9s() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b9sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b9s' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b9sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b9p() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b9pColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b9p' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b9pColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b9o() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b9oColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b9o' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b9oColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b9i() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b9iColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b9i' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b9iColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b10() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b10Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b10' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b10err() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b10errColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b10err' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b10errColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b10r() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b10rColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b10r' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b10rColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b10s() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b10sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b10s' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b10sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b10p() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b10pColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b10p' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b10pColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b10o() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b10oColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b10o' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b10oColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property b10i() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCalc.b10iColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b10i' in table 'Calc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalc.b10iColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
