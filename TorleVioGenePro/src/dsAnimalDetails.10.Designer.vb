Imports System
Imports System.Data

Partial Public Class dsAnimalDetails
    Inherits DataSet
    
    Partial Public Class AnimalDetailsRow
        Inherits DataRow
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property x26() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.x26Column),Single)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'x26' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.x26Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property x27() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.x27Column),Single)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'x27' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.x27Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property x28() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.x28Column),Single)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'x28' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.x28Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property x29() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.x29Column),Single)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'x29' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.x29Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property x3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.x3Column),Single)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'x3' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.x3Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property x30() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.x30Column),Single)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'x30' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.x30Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property x4() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.x4Column),Single)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'x4' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.x4Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property x5() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.x5Column),Single)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'x5' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.x5Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property x6() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.x6Column),Single)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'x6' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.x6Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property x7() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.x7Column),Single)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'x7' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.x7Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property x8() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.x8Column),Single)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'x8' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.x8Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property x9() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.x9Column),Single)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'x9' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.x9Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property x31() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.x31Column),Single)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'x31' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.x31Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property x32() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.x32Column),Single)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'x32' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.x32Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property x33() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.x33Column),Single)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'x33' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.x33Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property x34() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.x34Column),Single)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'x34' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.x34Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property x35() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.x35Column),Single)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'x35' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.x35Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property x36() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.x36Column),Single)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'x36' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.x36Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property x37() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.x37Column),Single)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'x37' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.x37Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property x38() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.x38Column),Single)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'x38' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.x38Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property x39() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.x39Column),Single)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'x39' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.x39Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property x40() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.x40Column),Single)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'x40' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.x40Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property x41() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.x41Column),Single)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'x41' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.x41Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property x42() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.x42Column),Single)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'x42' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.x42Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property x43() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.x43Column),Single)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'x43' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.x43Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property x44() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.x44Column),Single)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'x44' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.x44Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property x45() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.x45Column),Single)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'x45' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.x45Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property x46() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.x46Column),Single)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'x46' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.x46Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property x47() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.x47Column),Single)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'x47' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.x47Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property x48() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.x48Column),Single)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'x48' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.x48Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property x49() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.x49Column),Single)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'x49' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.x49Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property x50() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.x50Column),Single)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'x50' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.x50Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StartID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.StartIDColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'StartID' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.StartIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FarmCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.FarmCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FarmCode' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.FarmCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tmpbv1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.tmpbv1Column),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'tmpbv1' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.tmpbv1Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tmpbv2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.tmpbv2Column),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'tmpbv2' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.tmpbv2Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tmpf() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.tmpfColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'tmpf' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.tmpfColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sortPos() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.sortPosColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'sortPos' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.sortPosColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MyostatinCarrierPerc() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.MyostatinCarrierPercColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MyostatinCarrierPerc' in table 'AnimalDetails' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.MyostatinCarrierPercColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isa1Null() As Boolean
            Return Me.IsNull(Me.tableAnimalDetails.a1Column)
        End Function
        
    End Class
End Class
