' Plain stand-in for DevExpress (DevExpress.XtraGrid.Views.Base): members the program's designer code sets, not the vendor's product.
Namespace DevExpress.XtraGrid.Views.Base

    Public Enum ShowButtonModeEnum
        [ShowAlways] = 1
        [ShowForFocusedCell] = 2
        [ShowForFocusedRow] = 4
    End Enum

    Public Enum ShowFilterPanelMode
        [ShowAlways] = 1
    End Enum

    Public Enum ScrollVisibility
        [Auto] = 1
    End Enum

End Namespace
