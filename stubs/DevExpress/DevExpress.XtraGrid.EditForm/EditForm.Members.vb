' Plain stand-in for DevExpress (DevExpress.XtraGrid.EditForm): members the program's designer code sets, not the vendor's product.
Namespace DevExpress.XtraGrid.EditForm

    Public Enum EditFormColumnCaptionLocation
        [Top] = 1
    End Enum

End Namespace
