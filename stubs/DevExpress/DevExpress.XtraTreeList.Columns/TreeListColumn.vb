' Plain stand-in for DevExpress (DevExpress.XtraTreeList.Columns): tree list columns, not the vendor's product.
Namespace DevExpress.XtraTreeList.Columns
    Partial Public Class TreeListColumn
        Inherits System.ComponentModel.Component
        Public Property FieldName As String = ""
        Public Property Caption As String = ""
        Public Property Visible As Boolean
        Public Property VisibleIndex As Integer = -1
    End Class
End Namespace
