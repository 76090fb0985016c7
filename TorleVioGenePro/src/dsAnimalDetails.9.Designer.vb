Partial Public Class dsAnimalDetails
    Inherits Global.System.Data.DataSet
    
        Partial Public Class AnimalDetailsRow
            Inherits Global.System.Data.DataRow
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property t35() As Single
                Get
                    Try 
                        Return CType(Me(Me.tableAnimalDetails.t35Column),Single)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 't35' in table 'AnimalDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAnimalDetails.t35Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property t36() As Single
                Get
                    Try 
                        Return CType(Me(Me.tableAnimalDetails.t36Column),Single)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 't36' in table 'AnimalDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAnimalDetails.t36Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property t37() As Single
                Get
                    Try 
                        Return CType(Me(Me.tableAnimalDetails.t37Column),Single)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 't37' in table 'AnimalDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAnimalDetails.t37Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property t38() As Single
                Get
                    Try 
                        Return CType(Me(Me.tableAnimalDetails.t38Column),Single)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 't38' in table 'AnimalDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAnimalDetails.t38Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property t39() As Single
                Get
                    Try 
                        Return CType(Me(Me.tableAnimalDetails.t39Column),Single)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 't39' in table 'AnimalDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAnimalDetails.t39Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property t40() As Single
                Get
                    Try 
                        Return CType(Me(Me.tableAnimalDetails.t40Column),Single)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 't40' in table 'AnimalDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAnimalDetails.t40Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property t41() As Single
                Get
                    Try 
                        Return CType(Me(Me.tableAnimalDetails.t41Column),Single)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 't41' in table 'AnimalDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAnimalDetails.t41Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property t42() As Single
                Get
                    Try 
                        Return CType(Me(Me.tableAnimalDetails.t42Column),Single)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 't42' in table 'AnimalDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAnimalDetails.t42Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property t43() As Single
                Get
                    Try 
                        Return CType(Me(Me.tableAnimalDetails.t43Column),Single)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 't43' in table 'AnimalDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAnimalDetails.t43Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property t44() As Single
                Get
                    Try 
                        Return CType(Me(Me.tableAnimalDetails.t44Column),Single)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 't44' in table 'AnimalDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAnimalDetails.t44Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property t45() As Single
                Get
                    Try 
                        Return CType(Me(Me.tableAnimalDetails.t45Column),Single)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 't45' in table 'AnimalDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAnimalDetails.t45Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property t46() As Single
                Get
                    Try 
                        Return CType(Me(Me.tableAnimalDetails.t46Column),Single)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 't46' in table 'AnimalDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAnimalDetails.t46Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property t47() As Single
                Get
                    Try 
                        Return CType(Me(Me.tableAnimalDetails.t47Column),Single)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 't47' in table 'AnimalDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAnimalDetails.t47Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property t48() As Single
                Get
                    Try 
                        Return CType(Me(Me.tableAnimalDetails.t48Column),Single)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 't48' in table 'AnimalDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAnimalDetails.t48Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property t49() As Single
                Get
                    Try 
                        Return CType(Me(Me.tableAnimalDetails.t49Column),Single)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 't49' in table 'AnimalDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAnimalDetails.t49Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property t50() As Single
                Get
                    Try 
                        Return CType(Me(Me.tableAnimalDetails.t50Column),Single)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 't50' in table 'AnimalDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAnimalDetails.t50Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TypedBLUP() As Boolean
                Get
                    Try 
                        Return CType(Me(Me.tableAnimalDetails.TypedBLUPColumn),Boolean)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TypedBLUP' in table 'AnimalDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAnimalDetails.TypedBLUPColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DamID() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableAnimalDetails.DamIDColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DamID' in table 'AnimalDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAnimalDetails.DamIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SireID() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableAnimalDetails.SireIDColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SireID' in table 'AnimalDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAnimalDetails.SireIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property dsPos() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableAnimalDetails.dsPosColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'dsPos' in table 'AnimalDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAnimalDetails.dsPosColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property tag() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableAnimalDetails.tagColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'tag' in table 'AnimalDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAnimalDetails.tagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property x1() As Single
                Get
                    Try 
                        Return CType(Me(Me.tableAnimalDetails.x1Column),Single)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'x1' in table 'AnimalDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAnimalDetails.x1Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property x10() As Single
                Get
                    Try 
                        Return CType(Me(Me.tableAnimalDetails.x10Column),Single)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'x10' in table 'AnimalDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAnimalDetails.x10Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property x11() As Single
                Get
                    Try 
                        Return CType(Me(Me.tableAnimalDetails.x11Column),Single)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'x11' in table 'AnimalDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAnimalDetails.x11Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property x12() As Single
                Get
                    Try 
                        Return CType(Me(Me.tableAnimalDetails.x12Column),Single)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'x12' in table 'AnimalDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAnimalDetails.x12Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property x13() As Single
                Get
                    Try 
                        Return CType(Me(Me.tableAnimalDetails.x13Column),Single)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'x13' in table 'AnimalDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAnimalDetails.x13Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property x14() As Single
                Get
                    Try 
                        Return CType(Me(Me.tableAnimalDetails.x14Column),Single)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'x14' in table 'AnimalDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAnimalDetails.x14Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property x15() As Single
                Get
                    Try 
                        Return CType(Me(Me.tableAnimalDetails.x15Column),Single)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'x15' in table 'AnimalDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAnimalDetails.x15Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property x16() As Single
                Get
                    Try 
                        Return CType(Me(Me.tableAnimalDetails.x16Column),Single)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'x16' in table 'AnimalDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAnimalDetails.x16Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property x17() As Single
                Get
                    Try 
                        Return CType(Me(Me.tableAnimalDetails.x17Column),Single)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'x17' in table 'AnimalDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAnimalDetails.x17Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property x18() As Single
                Get
                    Try 
                        Return CType(Me(Me.tableAnimalDetails.x18Column),Single)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'x18' in table 'AnimalDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAnimalDetails.x18Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property x19() As Single
                Get
                    Try 
                        Return CType(Me(Me.tableAnimalDetails.x19Column),Single)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'x19' in table 'AnimalDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAnimalDetails.x19Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property x2() As Single
                Get
                    Try 
                        Return CType(Me(Me.tableAnimalDetails.x2Column),Single)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'x2' in table 'AnimalDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAnimalDetails.x2Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property x20() As Single
                Get
                    Try 
                        Return CType(Me(Me.tableAnimalDetails.x20Column),Single)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'x20' in table 'AnimalDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAnimalDetails.x20Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property x21() As Single
                Get
                    Try 
                        Return CType(Me(Me.tableAnimalDetails.x21Column),Single)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'x21' in table 'AnimalDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAnimalDetails.x21Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property x22() As Single
                Get
                    Try 
                        Return CType(Me(Me.tableAnimalDetails.x22Column),Single)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'x22' in table 'AnimalDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAnimalDetails.x22Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property x23() As Single
                Get
                    Try 
                        Return CType(Me(Me.tableAnimalDetails.x23Column),Single)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'x23' in table 'AnimalDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAnimalDetails.x23Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property x24() As Single
                Get
                    Try 
                        Return CType(Me(Me.tableAnimalDetails.x24Column),Single)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'x24' in table 'AnimalDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAnimalDetails.x24Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property x25() As Single
                Get
                    Try 
                        Return CType(Me(Me.tableAnimalDetails.x25Column),Single)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'x25' in table 'AnimalDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableAnimalDetails.x25Column) = value
                End Set
            End Property
            
        End Class
        
End Class
