' Stands in for DevExpress.XtraTreeList: a tree of the rows of DataSource, linked by
' KeyFieldName / ParentFieldName (a row whose parent is no row's key is a root), on TreeView.
Imports System.ComponentModel
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraTreeList.Nodes

Namespace DevExpress.XtraTreeList.Columns

    Public Class TreeListColumn
        Inherits Component

        Public Property Name As String = ""
        Public Property FieldName As String = ""
        ''' <summary>
        ''' Caption and Width are only stored, and nothing draws a column header or sizes a column.
        ''' DevExpress shows the caption in the header and honours the width.
        ''' </summary>
        Public Property Caption As String = ""
        Public Property Visible As Boolean = True
        Public Property VisibleIndex As Integer
        Public Property Width As Integer = 75
        Public Property Tag As Object
    End Class

    Public Class TreeListColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of TreeListColumn)

        Public Sub AddRange(ByVal columns As TreeListColumn())
            For Each c In columns
                Add(c)
            Next
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraTreeList.Nodes

    Public Class TreeListNode
        Inherits TreeNode

        Public ReadOnly Property DataRow As Object

        Friend Sub New(ByVal text As String, ByVal row As Object)
            MyBase.New(text)
            DataRow = row
        End Sub

        Public Property Expanded As Boolean
            Get
                Return IsExpanded
            End Get
            Set(ByVal value As Boolean)
                If value Then Expand() Else Collapse()
            End Set
        End Property

        Public Shadows ReadOnly Property Nodes As TreeListNodes
            Get
                Return New TreeListNodes(MyBase.Nodes)
            End Get
        End Property

        ''' <summary>The value of the node's row in the named field.</summary>
        Public Function GetValue(ByVal fieldName As String) As Object
            Dim p = TypeDescriptor.GetProperties(DataRow).Find(fieldName, True)
            Return If(p Is Nothing, Nothing, p.GetValue(DataRow))
        End Function
    End Class

    Public Class TreeListNodes
        Implements IEnumerable
        Private ReadOnly mNodes As TreeNodeCollection

        Friend Sub New(ByVal nodes As TreeNodeCollection)
            mNodes = nodes
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return mNodes.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As TreeListNode
            Get
                Return DirectCast(mNodes(index), TreeListNode)
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return mNodes.GetEnumerator
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraTreeList

    ''' <summary>What part of the tree a point is on: Button is a node's expand button.</summary>
    Public Enum HitInfoType
        None
        Row
        Button
    End Enum

    Public Class TreeListHitInfo
        Public Property Node As TreeListNode
        Public Property HitInfoType As HitInfoType
    End Class

    Public Class TreeList
        Inherits TreeView
        Implements ISupportInitialize

        Public ReadOnly Property Columns As New TreeListColumnCollection
        Private mSource As Object
        Private mKey As String = "ID"
        Private mParent As String = "ParentID"
        Private mLock As Integer
        Private mDirty As Boolean
        Private mList As IBindingList

        Public Sub New()
            HideSelection = False
        End Sub

        Public Property DataSource As Object
            Get
                Return mSource
            End Get
            Set(ByVal value As Object)
                mSource = value
                If mList IsNot Nothing Then RemoveHandler mList.ListChanged, AddressOf ListChanged
                mList = TryCast(ListBindingHelper.GetList(value, ""), IBindingList)
                If mList IsNot Nothing Then AddHandler mList.ListChanged, AddressOf ListChanged
                RefreshDataSource()
            End Set
        End Property

        Public Property KeyFieldName As String
            Get
                Return mKey
            End Get
            Set(ByVal value As String)
                mKey = value : RefreshDataSource()
            End Set
        End Property

        Public Property ParentFieldName As String
            Get
                Return mParent
            End Get
            Set(ByVal value As String)
                mParent = value : RefreshDataSource()
            End Set
        End Property

        Public Shadows ReadOnly Property Nodes As TreeListNodes
            Get
                Return New TreeListNodes(MyBase.Nodes)
            End Get
        End Property

        Public Sub SetFocusedNode(ByVal node As TreeListNode)
            SelectedNode = node
        End Sub

        Public Property FocusedNode As TreeListNode
            Get
                Return TryCast(SelectedNode, TreeListNode)
            End Get
            Set(ByVal value As TreeListNode)
                SelectedNode = value
            End Set
        End Property

        ''' <summary>What lies at pt (in the tree's coordinates): the node there, if any, and whether pt is on its expand button.</summary>
        Public Function CalcHitInfo(ByVal pt As Point) As TreeListHitInfo
            Dim hit = HitTest(pt)
            Dim kind = If(hit.Node Is Nothing, HitInfoType.None, If(hit.Location = TreeViewHitTestLocations.PlusMinus, HitInfoType.Button, HitInfoType.Row))
            Return New TreeListHitInfo With {.Node = TryCast(GetNodeAt(pt), TreeListNode), .HitInfoType = kind}
        End Function

        Public Property TopVisibleNodeIndex As Integer
            Get
                ' TopNode.Index counts only among the node's siblings, and the setter reaches only
                ' root nodes. DevExpress numbers every visible node in the tree.
                Return If(TopNode Is Nothing, 0, TopNode.Index)
            End Get
            Set(ByVal value As Integer)
                If value >= 0 AndAlso value < MyBase.Nodes.Count Then TopNode = MyBase.Nodes(value)
            End Set
        End Property

        Public Shadows Sub BeginUpdate()
            mLock += 1
            MyBase.BeginUpdate()
        End Sub

        Public Shadows Sub EndUpdate()
            If mLock > 0 Then mLock -= 1
            MyBase.EndUpdate()
            If mLock = 0 AndAlso mDirty Then RefreshDataSource()
        End Sub

        Private Sub ListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            RefreshDataSource()
        End Sub

        ''' <summary>Rebuilds the nodes from the rows; node text is the visible columns' values.</summary>
        Public Sub RefreshDataSource()
            If mLock > 0 Then mDirty = True : Return
            mDirty = False
            MyBase.BeginUpdate()
            MyBase.Nodes.Clear()
            Dim rows = TryCast(ListBindingHelper.GetList(mSource, ""), IList)
            If rows IsNot Nothing Then
                Dim props = ListBindingHelper.GetListItemProperties(rows)
                Dim kp = props.Find(mKey, True), pp = props.Find(mParent, True)
                Dim shown = Columns.Where(Function(c) c.Visible AndAlso props.Find(c.FieldName, True) IsNot Nothing).OrderBy(Function(c) c.VisibleIndex).ToList
                Dim byKey As New Dictionary(Of String, TreeListNode)
                Dim all As New List(Of Tuple(Of TreeListNode, String))
                For Each r In rows
                    Dim texts = shown.Select(Function(c) Convert.ToString(props.Find(c.FieldName, True).GetValue(r)))
                    ' Each node shows its visible columns' values as one line of text, joined by
                    ' three spaces. The DevExpress TreeList shows each column in a cell of its
                    ' own.
                    Dim n As New TreeListNode(String.Join("   ", texts), r)
                    Dim k = If(kp Is Nothing, "", Convert.ToString(kp.GetValue(r)))
                    If k <> "" AndAlso Not byKey.ContainsKey(k) Then byKey(k) = n
                    all.Add(Tuple.Create(n, If(pp Is Nothing, "", Convert.ToString(pp.GetValue(r)))))
                Next
                For Each t In all
                    Dim parent As TreeListNode = Nothing
                    If byKey.TryGetValue(t.Item2, parent) AndAlso parent IsNot t.Item1 Then
                        DirectCast(parent, TreeNode).Nodes.Add(t.Item1)
                    Else
                        MyBase.Nodes.Add(t.Item1)
                    End If
                Next
            End If
            MyBase.EndUpdate()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
