' Plain stand-in for DevExpress (XtraPdfViewer.Bars): not the vendor's product.
' Generated from the program's designer code: the bar items, ribbon pages and groups it creates, as
' plain subclasses of the stand-in's bar and ribbon types.

Namespace DevExpress.XtraPdfViewer.Bars

    ''' <summary>
    ''' Control is only stored and nothing ties the items in BarItems to it, so they run no viewer
    ''' commands, unlike DevExpress, where the controller connects its items to the PDF viewer.
    ''' </summary>
    Public Class PdfBarController
        Inherits System.ComponentModel.Component
        Public Sub New()
        End Sub
        Public Sub New(container As System.ComponentModel.IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public ReadOnly Property BarItems As New List(Of Global.DevExpress.XtraBars.BarItem)
        Public Property Control As Object
    End Class

    ''' <summary>
    ''' Each of these classes adds nothing to its base, so it carries none of the caption, image or
    ''' command that the DevExpress item of the same name comes with.
    ''' </summary>
    Public Class PdfCommentRibbonPage : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPage : End Class
    Public Class PdfExactZoomListBarSubItem : Inherits Global.DevExpress.XtraBars.BarSubItem : End Class
    Public Class PdfExportFormDataBarItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class PdfFileOpenBarItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class PdfFilePrintBarItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class PdfFileRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class PdfFileSaveAsBarItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class PdfFindRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class PdfFindTextBarItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class PdfFormDataBarPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class PdfFormDataRibbonPage : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPage : End Class
    Public Class PdfImportFormDataBarItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class PdfNavigationRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class PdfNextPageBarItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class PdfNoteCommentPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class PdfPreviousPageBarItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class PdfRibbonPage : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPage : End Class
    Public Class PdfSetActualSizeZoomModeCheckItem : Inherits Global.DevExpress.XtraBars.BarCheckItem : End Class
    Public Class PdfSetFitVisibleZoomModeCheckItem : Inherits Global.DevExpress.XtraBars.BarCheckItem : End Class
    Public Class PdfSetFitWidthZoomModeCheckItem : Inherits Global.DevExpress.XtraBars.BarCheckItem : End Class
    Public Class PdfSetPageLevelZoomModeCheckItem : Inherits Global.DevExpress.XtraBars.BarCheckItem : End Class
    Public Class PdfSetPageNumberBarItem : Inherits Global.DevExpress.XtraBars.BarEditItem : End Class
    Public Class PdfStickyNoteBarItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class PdfTextCommentPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class PdfTextHighlightBarItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class PdfTextStrikethroughBarItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class PdfTextUnderlineBarItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class PdfZoom100CheckItem : Inherits Global.DevExpress.XtraBars.BarCheckItem : End Class
    Public Class PdfZoom10CheckItem : Inherits Global.DevExpress.XtraBars.BarCheckItem : End Class
    Public Class PdfZoom125CheckItem : Inherits Global.DevExpress.XtraBars.BarCheckItem : End Class
    Public Class PdfZoom150CheckItem : Inherits Global.DevExpress.XtraBars.BarCheckItem : End Class
    Public Class PdfZoom200CheckItem : Inherits Global.DevExpress.XtraBars.BarCheckItem : End Class
    Public Class PdfZoom25CheckItem : Inherits Global.DevExpress.XtraBars.BarCheckItem : End Class
    Public Class PdfZoom400CheckItem : Inherits Global.DevExpress.XtraBars.BarCheckItem : End Class
    Public Class PdfZoom500CheckItem : Inherits Global.DevExpress.XtraBars.BarCheckItem : End Class
    Public Class PdfZoom50CheckItem : Inherits Global.DevExpress.XtraBars.BarCheckItem : End Class
    Public Class PdfZoom75CheckItem : Inherits Global.DevExpress.XtraBars.BarCheckItem : End Class
    Public Class PdfZoomInBarItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class PdfZoomOutBarItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class PdfZoomRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class

End Namespace
