' Plain stand-in for DevExpress (DevExpress.XtraBars.Commands.Ribbon): ribbon page categories bound to a control, not the vendor's product.
Namespace DevExpress.XtraBars.Commands.Ribbon

    Public Class ControlCommandBasedRibbonPageCategory(Of TControl, TCommandId As Structure)
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageCategory
        Public Property Control As TControl
    End Class

End Namespace
