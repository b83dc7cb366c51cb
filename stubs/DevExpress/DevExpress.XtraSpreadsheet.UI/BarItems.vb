' Plain stand-in for DevExpress (XtraSpreadsheet.UI): not the vendor's product.
' Generated from the program's designer code: the bar items, ribbon pages and groups it creates, as
' plain subclasses of the stand-in's bar and ribbon types.

Namespace DevExpress.XtraSpreadsheet.UI

    Public Class CommonBar
        Inherits Global.DevExpress.XtraBars.Bar
        Public Property Control As Object
    End Class

    Public Class SpreadsheetBarController
        Inherits Global.DevExpress.XtraBars.Commands.ControlCommandBarControllerBase(Of Global.DevExpress.XtraSpreadsheet.SpreadsheetControl, Global.DevExpress.XtraSpreadsheet.Commands.SpreadsheetCommandId)
        Public Sub New()
        End Sub
        Public Sub New(container As System.ComponentModel.IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class SpreadsheetCommandBarButtonGalleryDropDownItem
        Inherits Global.DevExpress.XtraBars.BarButtonItem
        Public Property CommandName As String
    End Class

    Public Class SpreadsheetCommandBarButtonItem
        Inherits Global.DevExpress.XtraBars.BarButtonItem
        Public Property CommandName As String
    End Class

    Public Class SpreadsheetCommandGalleryItem
        Inherits Global.DevExpress.XtraBars.Ribbon.GalleryItem
        Public Property CommandName As String
    End Class

    Public Class SpreadsheetCommandGalleryItemGroup
        Inherits Global.DevExpress.XtraBars.Ribbon.GalleryItemGroup
        Public Property CommandName As String
    End Class


End Namespace
