' Plain stand-in for DevExpress (DevExpress.XtraDataLayout): a layout control bound to a data source, not the vendor's product.
Namespace DevExpress.XtraDataLayout

    ''' <summary>A layout control with a data source; its editors bind to it through their own data bindings.</summary>
    Public Class DataLayoutControl
        Inherits DevExpress.XtraLayout.LayoutControl
        Public Property DataSource As Object
        Public Property DataMember As String
    End Class

End Namespace
