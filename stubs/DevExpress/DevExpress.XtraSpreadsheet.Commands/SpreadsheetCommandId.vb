' Plain stand-in for DevExpress (XtraSpreadsheet.Commands): not the vendor's product.

Namespace DevExpress.XtraSpreadsheet.Commands

    Public Enum SpreadsheetCommandId
        None
        FileNew
        FileOpen
        FileSave
        FileSaveAs
    End Enum

End Namespace
