' Plain stand-in for DevExpress (DevExpress.XtraTreeList.Nodes): a node of a tree list over one data row, not the vendor's product.
Namespace DevExpress.XtraTreeList.Nodes
    Public Class TreeListNode
        Public Sub New(row As Object, parent As TreeListNode)
            Me.Row = row
            ParentNode = parent
        End Sub
        Public ReadOnly Property Row As Object
        Public ReadOnly Property ParentNode As TreeListNode
        Public ReadOnly Property Nodes As New List(Of TreeListNode)
        Public Property Expanded As Boolean
        Public Property Tag As Object
        Public Property Name As String = ""
        Friend Property ViewNode As System.Windows.Forms.TreeNode

        Public ReadOnly Property HasChildren As Boolean
            Get
                Return Nodes.Count > 0
            End Get
        End Property

        Public Function GetValue(field As Object) As Object
            Dim name = If(TypeOf field Is DevExpress.XtraTreeList.Columns.TreeListColumn, DirectCast(field, DevExpress.XtraTreeList.Columns.TreeListColumn).FieldName, Convert.ToString(field))
            Dim p = System.ComponentModel.TypeDescriptor.GetProperties(Row).Find(name, True)
            Return If(p Is Nothing, Nothing, p.GetValue(Row))
        End Function

        ''' <summary>
        ''' GetDisplayText here returns the raw value converted to text, with no display format
        ''' applied, unlike DevExpress, which returns the formatted cell text.
        ''' </summary>
        Public Function GetDisplayText(field As Object) As String
            Return Convert.ToString(GetValue(field))
        End Function
    End Class
End Namespace
