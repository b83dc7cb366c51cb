' Plain stand-in for DevExpress (XtraRichEdit.Design): not the vendor's product.

Namespace DevExpress.XtraRichEdit.Design

    ''' <summary>Font size editor of the rich-text ribbon: a plain combo box of sizes.</summary>
    Public Class RepositoryItemRichEditFontSizeEdit
        Inherits Global.DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Public Property Control As Object
    End Class

End Namespace
