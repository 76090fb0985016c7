Partial Public Class dsAnimalDetails
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnimalDetailsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubSection() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.SubSectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubSection' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.SubSectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GenomPoll() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.GenomPollColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GenomPoll' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.GenomPollColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GenomBlack() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.GenomBlackColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GenomBlack' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.GenomBlackColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GenomRed() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.GenomRedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GenomRed' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.GenomRedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GenomMyostatin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.GenomMyostatinColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GenomMyostatin' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.GenomMyostatinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.t1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't1' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.t1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t10() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.t10Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't10' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.t10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t11() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.t11Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't11' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.t11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t12() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.t12Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't12' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.t12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t13() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.t13Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't13' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.t13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t14() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.t14Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't14' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.t14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t15() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.t15Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't15' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.t15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t16() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.t16Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't16' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.t16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t17() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.t17Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't17' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.t17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t18() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.t18Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't18' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.t18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t19() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.t19Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't19' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.t19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.t2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't2' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.t2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t20() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.t20Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't20' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.t20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t21() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.t21Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't21' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.t21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t22() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.t22Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't22' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.t22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t23() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.t23Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't23' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.t23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t24() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.t24Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't24' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.t24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t25() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.t25Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't25' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.t25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t26() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.t26Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't26' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.t26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t27() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.t27Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't27' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.t27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t28() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.t28Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't28' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.t28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t29() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.t29Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't29' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.t29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.t3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't3' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.t3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t30() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.t30Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't30' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.t30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t4() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.t4Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't4' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.t4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t5() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.t5Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't5' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.t5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t6() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.t6Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't6' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.t6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t7() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.t7Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't7' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.t7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t8() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.t8Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't8' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.t8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t9() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.t9Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't9' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.t9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t31() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.t31Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't31' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.t31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t32() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.t32Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't32' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.t32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t33() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.t33Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't33' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.t33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property t34() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.t34Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't34' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.t34Column) = value
            End Set
        End Property
        
    End Class
    
End Class
