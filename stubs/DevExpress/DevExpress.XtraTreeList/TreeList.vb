' Plain stand-in for DevExpress (DevExpress.XtraTreeList): a tree of the data source's rows (key and parent fields) shown in a Windows Forms TreeView; not the vendor's product.
Imports System.ComponentModel
Imports System.Windows.Forms
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraTreeList.Nodes

Namespace DevExpress.XtraTreeList

    Partial Public Class TreeList
        Inherits UserControl
        Implements ISupportInitialize

        Private ReadOnly _tv As New TreeView() With {.Dock = DockStyle.Fill, .HideSelection = False}
        Private _dataSource As Object
        Private ReadOnly _roots As New List(Of TreeListNode)

        Public Sub New()
            Controls.Add(_tv)
            AddHandler _tv.AfterSelect, Sub(s, e) RaiseEvent FocusedNodeChanged(Me, EventArgs.Empty)
        End Sub

        Public ReadOnly Property Columns As New DevExpress.Data.ItemCollection(Of TreeListColumn)
        Public Property KeyFieldName As String = ""
        Public Property ParentFieldName As String = ""

        Public Event FocusedNodeChanged As EventHandler
        Public Event GetSelectImage As EventHandler(Of GetSelectImageEventArgs)
        Public Event GetStateImage As EventHandler(Of GetStateImageEventArgs)

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                If TypeOf value Is BindingSource Then AddHandler DirectCast(value, BindingSource).ListChanged, Sub(s, e) Build()
                Build()
            End Set
        End Property

        Public ReadOnly Property Nodes As List(Of TreeListNode)
            Get
                Return _roots
            End Get
        End Property

        Private Function TextColumn() As TreeListColumn
            Return Columns.Where(Function(c) c.Visible OrElse c.VisibleIndex >= 0).OrderBy(Function(c) c.VisibleIndex).FirstOrDefault()
        End Function

        ''' <summary>Builds the nodes: each row hangs under the row whose key equals its parent value.</summary>
        Public Sub Build()
            _roots.Clear()
            _tv.Nodes.Clear()
            ' MultiSelect here turns on TreeView check boxes, and Selection then lists the ticked
            ' nodes; in DevExpress, MultiSelect lets the user select several rows, and check boxes
            ' belong to a separate view option.
            _tv.CheckBoxes = OptionsSelection.MultiSelect
            Dim list = TryCast(If(TypeOf _dataSource Is IListSource, DirectCast(_dataSource, IListSource).GetList(), _dataSource), IList)
            If list Is Nothing Then Return
            Dim byKey As New Dictionary(Of String, TreeListNode)
            Dim all As New List(Of TreeListNode)
            For Each r In list
                Dim n As New TreeListNode(r, Nothing)
                all.Add(n)
                Dim k = Convert.ToString(n.GetValue(KeyFieldName))
                If Not byKey.ContainsKey(k) Then byKey(k) = n
            Next
            Dim col = TextColumn()
            For Each n In all
                Dim p As TreeListNode = Nothing
                Dim pk = Convert.ToString(n.GetValue(ParentFieldName))
                If ParentFieldName <> "" AndAlso byKey.TryGetValue(pk, p) AndAlso p IsNot n Then
                    Dim child As New TreeListNode(n.Row, p)
                    p.Nodes.Add(child)
                    byKey(Convert.ToString(n.GetValue(KeyFieldName))) = child
                Else
                    _roots.Add(n)
                End If
            Next
            For Each r In _roots
                _tv.Nodes.Add(ViewOf(r, col))
            Next
        End Sub

        Private Function ViewOf(n As TreeListNode, col As TreeListColumn) As TreeNode
            ' Only one column labels each node: the first visible column by VisibleIndex, or the
            ' key value when there is none. DevExpress shows a cell for every visible column.
            Dim t As New TreeNode(If(col Is Nothing, Convert.ToString(n.GetValue(KeyFieldName)), n.GetDisplayText(col))) With {.Tag = n}
            n.ViewNode = t
            For Each c In n.Nodes
                t.Nodes.Add(ViewOf(c, col))
            Next
            Return t
        End Function

        Public Property FocusedNode As TreeListNode
            Get
                Return If(_tv.SelectedNode Is Nothing, Nothing, TryCast(_tv.SelectedNode.Tag, TreeListNode))
            End Get
            Set(value As TreeListNode)
                SetFocusedNode(value)
            End Set
        End Property

        Public Sub SetFocusedNode(node As TreeListNode)
            _tv.SelectedNode = If(node Is Nothing, Nothing, node.ViewNode)
        End Sub

        ''' <summary>The selected nodes: with MultiSelect every node whose box the user ticked, and the focused node.</summary>
        Public ReadOnly Property Selection As TreeListSelection
            Get
                Dim nodes As New List(Of TreeListNode)
                If OptionsSelection.MultiSelect Then AddChecked(_tv.Nodes, nodes)
                If FocusedNode IsNot Nothing AndAlso Not nodes.Contains(FocusedNode) Then nodes.Add(FocusedNode)
                Return New TreeListSelection(nodes)
            End Get
        End Property

        Private Shared Sub AddChecked(views As TreeNodeCollection, nodes As List(Of TreeListNode))
            For Each t As TreeNode In views
                If t.Checked Then nodes.Add(DirectCast(t.Tag, TreeListNode))
                AddChecked(t.Nodes, nodes)
            Next
        End Sub

        Public Sub ExpandAll()
            _tv.ExpandAll()
        End Sub

        Public Sub CollapseAll()
            _tv.CollapseAll()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Build()
        End Sub
    End Class

    Public Class TreeListSelection
        Inherits System.Collections.ObjectModel.ReadOnlyCollection(Of TreeListNode)
        Public Sub New(nodes As IList(Of TreeListNode))
            MyBase.New(nodes)
        End Sub
    End Class

    Public Class GetSelectImageEventArgs
        Inherits EventArgs
        Public Property Node As TreeListNode
        Public Property FocusedNode As Boolean
        Public Property NodeImageIndex As Integer = -1
    End Class

    Public Class GetStateImageEventArgs
        Inherits EventArgs
        Public Property Node As TreeListNode
        Public Property NodeImageIndex As Integer = -1
    End Class
End Namespace
