Option Strict Off
Option Explicit On

Partial Public Class dsDPAnimals
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DPAnimalsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t26() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDPAnimals.t26Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't26' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDPAnimals.t26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a26() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDPAnimals.a26Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a26' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDPAnimals.a26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t27() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDPAnimals.t27Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't27' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDPAnimals.t27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a27() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDPAnimals.a27Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a27' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDPAnimals.a27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t28() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDPAnimals.t28Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't28' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDPAnimals.t28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a28() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDPAnimals.a28Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a28' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDPAnimals.a28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t29() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDPAnimals.t29Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't29' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDPAnimals.t29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a29() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDPAnimals.a29Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a29' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDPAnimals.a29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t30() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDPAnimals.t30Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't30' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDPAnimals.t30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a30() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDPAnimals.a30Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a30' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDPAnimals.a30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t31() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDPAnimals.t31Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't31' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDPAnimals.t31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t32() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDPAnimals.t32Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't32' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDPAnimals.t32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t33() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDPAnimals.t33Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't33' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDPAnimals.t33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t34() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDPAnimals.t34Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't34' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDPAnimals.t34Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t35() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDPAnimals.t35Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't35' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDPAnimals.t35Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t36() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDPAnimals.t36Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't36' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDPAnimals.t36Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t37() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDPAnimals.t37Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't37' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDPAnimals.t37Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t38() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDPAnimals.t38Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't38' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDPAnimals.t38Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t39() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDPAnimals.t39Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't39' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDPAnimals.t39Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t40() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDPAnimals.t40Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't40' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDPAnimals.t40Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a31() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDPAnimals.a31Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a31' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDPAnimals.a31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a32() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDPAnimals.a32Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a32' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDPAnimals.a32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a33() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDPAnimals.a33Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a33' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDPAnimals.a33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a34() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDPAnimals.a34Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a34' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDPAnimals.a34Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a35() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDPAnimals.a35Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a35' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDPAnimals.a35Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a36() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDPAnimals.a36Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a36' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDPAnimals.a36Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a37() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDPAnimals.a37Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a37' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDPAnimals.a37Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a38() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDPAnimals.a38Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a38' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDPAnimals.a38Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a39() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDPAnimals.a39Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a39' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDPAnimals.a39Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a40() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDPAnimals.a40Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a40' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDPAnimals.a40Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t41() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDPAnimals.t41Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't41' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDPAnimals.t41Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t42() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDPAnimals.t42Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't42' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDPAnimals.t42Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t43() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDPAnimals.t43Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't43' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDPAnimals.t43Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t44() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDPAnimals.t44Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't44' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDPAnimals.t44Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t45() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDPAnimals.t45Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't45' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDPAnimals.t45Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t46() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDPAnimals.t46Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't46' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDPAnimals.t46Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t47() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDPAnimals.t47Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't47' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDPAnimals.t47Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t48() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDPAnimals.t48Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't48' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDPAnimals.t48Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t49() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDPAnimals.t49Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't49' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDPAnimals.t49Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t50() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDPAnimals.t50Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't50' in table 'DPAnimals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDPAnimals.t50Column) = value
            End Set
        End Property
        
    End Class
    
End Class
