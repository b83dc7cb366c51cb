' Plain stand-in for DevExpress (XtraRichEdit.UI): not the vendor's product.
' Generated from the program's designer code: the bar items, ribbon pages and groups it creates, as
' plain subclasses of the stand-in's bar and ribbon types.

Namespace DevExpress.XtraRichEdit.UI

    ''' <summary>
    ''' Every class in this file is an empty subclass of a bar or ribbon type. None of them carries
    ''' the rich-edit command that the DevExpress item of the same name runs on the document, so
    ''' using one here changes nothing in any text.
    ''' </summary>
    Public Class AddSpacingAfterParagraphItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class AddSpacingBeforeParagraphItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class CapitalizeEachWordCaseItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ChangeFloatingObjectAlignmentItem : Inherits Global.DevExpress.XtraBars.BarSubItem : End Class
    Public Class ChangeFloatingObjectFillColorItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ChangeFloatingObjectOutlineColorItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ChangeFloatingObjectOutlineWeightItem : Inherits Global.DevExpress.XtraBars.BarEditItem : End Class
    Public Class ChangeFloatingObjectTextWrapTypeItem : Inherits Global.DevExpress.XtraBars.BarSubItem : End Class
    Public Class ChangeFontColorItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ChangeFontHighlightColorItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ChangeFontNameItem : Inherits Global.DevExpress.XtraBars.BarEditItem : End Class
    Public Class ChangeFontSizeItem : Inherits Global.DevExpress.XtraBars.BarEditItem : End Class
    Public Class ChangePageColorItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ChangeParagraphBackColorItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ChangeParagraphLineSpacingItem : Inherits Global.DevExpress.XtraBars.BarSubItem : End Class
    Public Class ChangeTableBorderColorItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ChangeTableBorderLineStyleItem : Inherits Global.DevExpress.XtraBars.BarEditItem : End Class
    Public Class ChangeTableBorderLineWeightItem : Inherits Global.DevExpress.XtraBars.BarEditItem : End Class
    Public Class ChangeTableBordersItem : Inherits Global.DevExpress.XtraBars.BarSubItem : End Class
    Public Class ChangeTableCellsShadingItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ChangeTextCaseItem : Inherits Global.DevExpress.XtraBars.BarSubItem : End Class
    Public Class ClearFormattingItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class CopyItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class CutItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class DecreaseIndentItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class DeleteTableColumnsItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class DeleteTableElementsItem : Inherits Global.DevExpress.XtraBars.BarSubItem : End Class
    Public Class DeleteTableItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class DeleteTableRowsItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class DeleteWatermarkItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class FileOpenItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class FindItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class FloatingObjectBringForwardItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class FloatingObjectBringForwardSubItem : Inherits Global.DevExpress.XtraBars.BarSubItem : End Class
    Public Class FloatingObjectBringInFrontOfTextItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class FloatingObjectBringToFrontItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class FloatingObjectSendBackwardItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class FloatingObjectSendBackwardSubItem : Inherits Global.DevExpress.XtraBars.BarSubItem : End Class
    Public Class FloatingObjectSendBehindTextItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class FloatingObjectSendToBackItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class FontSizeDecreaseItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class FontSizeIncreaseItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    ''' <summary>
    ''' Unlike DevExpress, where this gallery is filled with the document's styles, here it gets no
    ''' items of its own.
    ''' </summary>
    Public Class GalleryChangeStyleItem : Inherits Global.DevExpress.XtraBars.RibbonGalleryBarItem : End Class
    ''' <summary>
    ''' The table-style gallery is not filled with the document's table styles as in DevExpress. Its
    ''' extra properties only keep whatever is assigned to them.
    ''' </summary>
    Public Class GalleryChangeTableStyleItem
        Inherits Global.DevExpress.XtraBars.RibbonGalleryBarItem
        Public Property CurrentItem As Object
        Public Property DeleteItemLink As Object
        Public Property ModifyItemLink As Object
        Public Property NewItemLink As Object
        Public Property PopupGallery As Object
    End Class

    Public Class IncreaseIndentItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class InsertBookmarkItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class InsertFloatingPictureItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class InsertHyperlinkItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class InsertSymbolItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class InsertTableColumnToLeftItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class InsertTableColumnToRightItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class InsertTableItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class InsertTableRowAboveItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class InsertTableRowBelowItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class MakeTextLowerCaseItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class MakeTextUpperCaseItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class MergeTableCellsItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class PasteItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class PasteSpecialItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class RedoItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class RemoveSpacingAfterParagraphItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class RemoveSpacingBeforeParagraphItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ReplaceItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ResetTableCellsAllBordersItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class RtlDecreaseIndentItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class RtlIncreaseIndentItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class RtlToggleBulletedListItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class RtlToggleMultiLevelListItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class RtlToggleNumberingListItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SelectTableCellItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SelectTableColumnItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SelectTableElementsItem : Inherits Global.DevExpress.XtraBars.BarSubItem : End Class
    Public Class SelectTableItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SelectTableRowItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetDoubleParagraphSpacingItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetFloatingObjectBehindTextWrapTypeItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetFloatingObjectBottomCenterAlignmentItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetFloatingObjectBottomLeftAlignmentItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetFloatingObjectBottomRightAlignmentItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetFloatingObjectInFrontOfTextWrapTypeItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetFloatingObjectInlineTextWrapTypeItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetFloatingObjectMiddleCenterAlignmentItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetFloatingObjectMiddleLeftAlignmentItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetFloatingObjectMiddleRightAlignmentItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetFloatingObjectSquareTextWrapTypeItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetFloatingObjectThroughTextWrapTypeItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetFloatingObjectTightTextWrapTypeItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetFloatingObjectTopAndBottomTextWrapTypeItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetFloatingObjectTopCenterAlignmentItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetFloatingObjectTopLeftAlignmentItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetFloatingObjectTopRightAlignmentItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetSesquialteralParagraphSpacingItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetSingleParagraphSpacingItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ShowDeleteTableCellsFormItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ShowLineSpacingFormItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ShowSplitTableCellsForm : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ShowTableOptionsFormItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ShowTablePropertiesFormItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SplitTableItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class StylesRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class ToggleBandedColumnsItem : Inherits Global.DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleBandedRowsItem : Inherits Global.DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleBulletedListItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleFirstColumnItem : Inherits Global.DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleFirstRowItem : Inherits Global.DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleFontBoldItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleFontDoubleStrikeoutItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleFontDoubleUnderlineItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleFontItalicItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleFontStrikeoutItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleFontSubscriptItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleFontSuperscriptItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleFontUnderlineItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleLastColumnItem : Inherits Global.DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleLastRowItem : Inherits Global.DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleMultiLevelListItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleNumberingListItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleParagraphAlignmentArabicJustifyGroupItem : Inherits Global.DevExpress.XtraBars.BarSubItem : End Class
    Public Class ToggleParagraphAlignmentArabicJustifyItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleParagraphAlignmentCenterItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleParagraphAlignmentDistributeItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleParagraphAlignmentJustifyHighItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleParagraphAlignmentJustifyItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleParagraphAlignmentJustifyLowItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleParagraphAlignmentJustifyMediumItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleParagraphAlignmentLeftItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleParagraphAlignmentRightItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleParagraphAlignmentThaiDistributeItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleParagraphLeftToRightItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleParagraphRightToLeftItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleShowTableGridLinesItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleShowWhitespaceItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleTableAutoFitContentsItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleTableAutoFitItem : Inherits Global.DevExpress.XtraBars.BarSubItem : End Class
    Public Class ToggleTableAutoFitWindowItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleTableCellsAllBordersItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleTableCellsBottomBorderItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleTableCellsBottomCenterAlignmentItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleTableCellsBottomLeftAlignmentItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleTableCellsBottomRightAlignmentItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleTableCellsInsideBorderItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleTableCellsInsideHorizontalBorderItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleTableCellsInsideVerticalBorderItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleTableCellsLeftBorderItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleTableCellsMiddleCenterAlignmentItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleTableCellsMiddleLeftAlignmentItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleTableCellsMiddleRightAlignmentItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleTableCellsOutsideBorderItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleTableCellsRightBorderItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleTableCellsTopBorderItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleTableCellsTopCenterAlignmentItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleTableCellsTopLeftAlignmentItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleTableCellsTopRightAlignmentItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleTableFixedColumnWidthItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ToggleTextCaseItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class UndoItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class
    Public Class WatermarkItem : Inherits Global.DevExpress.XtraBars.BarButtonItem : End Class

End Namespace
