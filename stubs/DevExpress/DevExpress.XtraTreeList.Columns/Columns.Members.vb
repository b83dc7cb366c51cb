' Plain stand-in for DevExpress (DevExpress.XtraTreeList.Columns): members the program's designer code sets, not the vendor's product.
Namespace DevExpress.XtraTreeList.Columns

    Partial Public Class TreeListColumn
        ''' <summary>
        ''' The appearance and option objects can be replaced here; in DevExpress these properties
        ''' are read-only.
        ''' </summary>
        Public Property AppearanceCell As New Global.DevExpress.Utils.AppearanceObject()
        Public Property AppearanceHeader As New Global.DevExpress.Utils.AppearanceObject()
        Public Property Format As New Global.DevExpress.Utils.FormatInfo()
        Public Property MinWidth As Integer
        Public Property Name As String
        Public Property OptionsColumn As New TreeListColumnOptionsColumn()
        Public Property OptionsFilter As New TreeListColumnOptionsFilter()
        Public Property SortOrder As System.Windows.Forms.SortOrder
        Public Property Width As Integer
    End Class

    Partial Public Class TreeListColumnOptionsColumn
        Public Property AllowEdit As Boolean
        Public Property [ReadOnly] As Boolean
    End Class

    Partial Public Class TreeListColumnOptionsFilter
        Public Property FilterPopupMode As DevExpress.XtraGrid.Columns.FilterPopupMode
    End Class

End Namespace
