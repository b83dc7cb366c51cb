' Plain stand-in for DevExpress (XtraRichEdit.UI): not the vendor's product.
' Ribbon pages, groups, categories and controllers the designer code names by field only
' (field Name1 -> type Name), placed in the namespace of the items they hold.

Namespace DevExpress.XtraRichEdit.UI

    Public Class ClipboardRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class CommonRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class EditingRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class FileRibbonPage : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPage : End Class
    Public Class FloatingPictureToolsArrangePageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class FloatingPictureToolsFormatPage : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPage : End Class
    Public Class FloatingPictureToolsShapeStylesPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class FontRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class IllustrationsRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class InsertRibbonPage : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPage : End Class
    Public Class LinksRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class PageBackgroundRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class PageLayoutRibbonPage : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPage : End Class
    Public Class ParagraphRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class SymbolsRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class TableAlignmentRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class TableCellSizeRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class TableDesignRibbonPage : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPage : End Class
    Public Class TableDrawBordersRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class TableLayoutRibbonPage : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPage : End Class
    Public Class TableMergeRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class TableRowsAndColumnsRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class TableStyleOptionsRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class TableStylesRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class TableTableRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class TablesRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class TextBoxEditorRibbonPageCategory
        Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageCategory
        ''' <summary>
        ''' Control is only stored as a plain Object and nothing here reads it, unlike the library's
        ''' category, which is typed to the rich edit control and binds its ribbon commands to it.
        ''' </summary>
        Public Property Control As Object
    End Class


End Namespace
