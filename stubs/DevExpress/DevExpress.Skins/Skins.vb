' Plain stand-in for DevExpress (DevExpress.Skins): skin measures, not the vendor's product.
Namespace DevExpress.Skins

    Public Class SkinPaddingEdges
        Public Property Left As Integer
        Public Property Right As Integer
        Public Property Top As Integer
        Public Property Bottom As Integer
        Public Property All As Integer
    End Class

End Namespace
