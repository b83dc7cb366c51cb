' Plain stand-in for DevExpress (DevExpress.XtraBars.Ribbon.Gallery): gallery option kinds, not the vendor's product.
Namespace DevExpress.XtraBars.Ribbon.Gallery

    Public Enum ShowScrollBar
        Auto = 0
        Show = 1
        Hide = 2
    End Enum

    Public Enum ItemCheckMode
        None = 0
        SingleCheck = 1
        SingleRadio = 2
        Multiple = 3
        SingleRadioInGroup = 4
        SingleCheckInGroup = 5
    End Enum

End Namespace
