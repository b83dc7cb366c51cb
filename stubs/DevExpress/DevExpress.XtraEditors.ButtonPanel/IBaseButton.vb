' Plain stand-in for DevExpress (DevExpress.XtraEditors.ButtonPanel): the header button contract, not the vendor's product.
Namespace DevExpress.XtraEditors.ButtonPanel

    Public Interface IButtonProperties
        Property Caption As String
        Property Checked As Boolean
    End Interface

    Public Interface IBaseButton
        Property Tag As Object
        ReadOnly Property Properties As IButtonProperties
    End Interface

End Namespace
