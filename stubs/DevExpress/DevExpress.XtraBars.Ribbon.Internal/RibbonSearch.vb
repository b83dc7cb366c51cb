' Plain stand-in for DevExpress (DevExpress.XtraBars.Ribbon.Internal): the ribbon search editor settings, not the vendor's product.
Namespace DevExpress.XtraBars.Ribbon.Internal

    Public Class RepositoryItemRibbonSearchEdit
        Inherits DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    End Class

End Namespace
