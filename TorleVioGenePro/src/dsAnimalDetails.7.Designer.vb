Partial Public Class dsAnimalDetails
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnimalDetailsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.a9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a9' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.a9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a31() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.a31Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a31' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.a31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a32() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.a32Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a32' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.a32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a33() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.a33Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a33' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.a33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a34() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.a34Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a34' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.a34Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a35() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.a35Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a35' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.a35Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a36() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.a36Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a36' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.a36Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a37() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.a37Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a37' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.a37Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a38() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.a38Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a38' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.a38Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a39() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.a39Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a39' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.a39Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a40() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.a40Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a40' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.a40Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a41() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.a41Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a41' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.a41Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a42() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.a42Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a42' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.a42Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a43() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.a43Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a43' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.a43Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a44() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.a44Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a44' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.a44Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a45() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.a45Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a45' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.a45Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a46() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.a46Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a46' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.a46Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a47() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.a47Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a47' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.a47Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a48() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.a48Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a48' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.a48Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a49() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.a49Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a49' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.a49Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property a50() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.a50Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a50' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.a50Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.ActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Active' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.ActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Animal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.AnimalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Animal' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.AnimalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Birthdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.BirthdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Birthdate' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.BirthdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BLUBInbreed() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.BLUBInbreedColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BLUBInbreed' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.BLUBInbreedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BreedingBull() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.BreedingBullColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BreedingBull' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.BreedingBullColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CalvingSeason() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.CalvingSeasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CalvingSeason' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.CalvingSeasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GroupCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.GroupCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GroupCode' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.GroupCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableAnimalDetails.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableAnimalDetails.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Inbreed() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.InbreedColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inbreed' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.InbreedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsemCost() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.InsemCostColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InsemCost' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.InsemCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Male() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.MaleColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Male' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.MaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NumCalves() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.NumCalvesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumCalves' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.NumCalvesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OwnerAnimal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.OwnerAnimalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OwnerAnimal' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.OwnerAnimalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Pregnant() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.PregnantColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pregnant' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.PregnantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriSection() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.PriSectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriSection' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.PriSectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.RegNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegNumber' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.RegNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Relation() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.RelationColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Relation' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.RelationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnimalDetails.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'AnimalDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnimalDetails.StatusColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
