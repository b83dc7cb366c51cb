' Plain stand-in for DevExpress (DevExpress.XtraPivotGrid.Customization): members the program's designer code sets, not the vendor's product.
Namespace DevExpress.XtraPivotGrid.Customization

    Public Enum CustomizationFormStyle
        [Excel2007] = 1
    End Enum

End Namespace
