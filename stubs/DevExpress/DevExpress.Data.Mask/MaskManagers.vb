' Plain stand-in for DevExpress (DevExpress.Data.Mask): mask manager kinds named by mask settings, not the vendor's product.
Namespace DevExpress.Data.Mask

    Public MustInherit Class MaskManager
    End Class

    Public Class NumericMaskManager
        Inherits MaskManager
    End Class

    Public Class RegExpMaskManager
        Inherits MaskManager
    End Class

End Namespace
