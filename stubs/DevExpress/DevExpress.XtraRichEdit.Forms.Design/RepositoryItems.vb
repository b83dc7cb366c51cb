' Plain stand-in for DevExpress (XtraRichEdit.Forms.Design): not the vendor's product.
' Line style/weight editors of the rich-text ribbon: plain combo boxes.

Namespace DevExpress.XtraRichEdit.Forms.Design

    Public Class RepositoryItemBorderLineStyle
        Inherits Global.DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Public Property Control As Object
    End Class

    Public Class RepositoryItemBorderLineWeight
        Inherits Global.DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Public Property Control As Object
    End Class

    Public Class RepositoryItemFloatingObjectOutlineWeight
        Inherits Global.DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Public Property Control As Object
    End Class

End Namespace
