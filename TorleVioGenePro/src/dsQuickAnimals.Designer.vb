Option Strict Off
Option Explicit On

'''<summary>
'''Typed DataSet for the animal pick lists (ID and IDnr), filled by clGPCommonMain.LoadQuickAnimals.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Public Class dsQuickAnimals
    Inherits Global.System.Data.DataSet

    Private tableQuickAnimals As QuickAnimalsDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.DataSetName = "dsQuickAnimals"
        Me.Namespace = "http://tempuri.org/dsQuickAnimals.xsd"
        Me.tableQuickAnimals = New QuickAnimalsDataTable()
        MyBase.Tables.Add(Me.tableQuickAnimals)
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property QuickAnimals() As QuickAnimalsDataTable
        Get
            Return Me.tableQuickAnimals
        End Get
    End Property

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class QuickAnimalsDataTable
        Inherits Global.System.Data.TypedTableBase(Of QuickAnimalsRow)

        Private columnID As Global.System.Data.DataColumn

        Private columnIDnr As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "QuickAnimals"
            Me.BeginInit
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnIDnr = New Global.System.Data.DataColumn("IDnr", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDnr)
            Me.EndInit
        End Sub

        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        Public ReadOnly Property IDnrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDnr
            End Get
        End Property

        Public Function NewQuickAnimalsRow() As QuickAnimalsRow
            Return CType(Me.NewRow,QuickAnimalsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New QuickAnimalsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(QuickAnimalsRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class QuickAnimalsRow
        Inherits Global.System.Data.DataRow

        Private tableQuickAnimals As QuickAnimalsDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQuickAnimals = CType(Me.Table,QuickAnimalsDataTable)
        End Sub

        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableQuickAnimals.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableQuickAnimals.IDColumn) = value
            End Set
        End Property

        Public Property IDnr() As String
            Get
                Return CType(Me(Me.tableQuickAnimals.IDnrColumn),String)
            End Get
            Set
                Me(Me.tableQuickAnimals.IDnrColumn) = value
            End Set
        End Property
    End Class
End Class
