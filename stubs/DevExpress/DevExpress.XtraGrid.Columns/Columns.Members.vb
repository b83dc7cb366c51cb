' Plain stand-in for DevExpress (DevExpress.XtraGrid.Columns): members the program's designer code sets, not the vendor's product.
Namespace DevExpress.XtraGrid.Columns

    Partial Public Class GridColumn
        Public Property AccessibleName As String
        Public Property ColumnName As Object
        Public Property CustomizationCaption As String
        Public Property FieldNameSortGroup As String
        Public Property FilterMode As DevExpress.XtraGrid.ColumnFilterMode
        Public Property Fixed As DevExpress.XtraGrid.Columns.FixedStyle
        Public Property Format As New Global.DevExpress.Utils.FormatInfo()
        Public Property GroupFormat As New Global.DevExpress.Utils.FormatInfo()
        Public Property ImageOptions As New GridColumnImageOptions()
        Public Property LayoutViewField As DevExpress.XtraGrid.Views.Layout.LayoutViewField
        Public Property MinWidth As Integer
        Public Property OptionsEditForm As New GridColumnOptionsEditForm()
        Public Property OptionsFilter As New GridColumnOptionsFilter()
        Public Property ShowButtonMode As DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum
        Public Property ShowUnboundExpressionMenu As Boolean
        Public Property SortMode As DevExpress.XtraGrid.ColumnSortMode
        Public Property ToolTip As Object
        Public Property UnboundDataType As Object
        Public Property UnboundExpression As String
    End Class

    Partial Public Class GridColumnCollection
        Public Property ColumnEdit As Object
        Public Property OptionsColumn As New GridColumnCollectionOptionsColumn()
    End Class

    Partial Public Class GridColumnImageOptions
        Public Property Image As System.Drawing.Image
        Public Property SvgImage As DevExpress.Utils.Svg.SvgImage
    End Class

    Partial Public Class GridColumnOptionsColumn
        ''' <summary>
        ''' AllowSort is only stored: the view's Rebuild gives every grid column automatic sorting
        ''' whatever this holds, while DevExpress stops header sorting when it is False.
        ''' </summary>
        Public Property AllowSort As DevExpress.Utils.DefaultBoolean
        Public Property ShowCaption As Boolean
    End Class

    Partial Public Class GridColumnOptionsEditForm
        Public Property Caption As String
        Public Property CaptionLocation As DevExpress.XtraGrid.EditForm.EditFormColumnCaptionLocation
        Public Property ColumnSpan As Integer
        Public Property RowSpan As Integer
        Public Property StartNewRow As Boolean
        Public Property UseEditorColRowSpan As Boolean
        Public Property Visible As DevExpress.Utils.DefaultBoolean
        Public Property VisibleIndex As Integer
    End Class

    Partial Public Class GridColumnOptionsFilter
        Public Property AllowFilter As Boolean
        Public Property AutoFilterCondition As Object
        Public Property FilterBySortField As DevExpress.Utils.DefaultBoolean
        Public Property FilterPopupMode As DevExpress.XtraGrid.Columns.FilterPopupMode
        Public Property ImmediateUpdatePopupDateFilterOnCheck As DevExpress.Utils.DefaultBoolean
        Public Property ImmediateUpdatePopupDateFilterOnDateChange As DevExpress.Utils.DefaultBoolean
        Public Property PopupExcelFilterDefaultTab As DevExpress.XtraGrid.Columns.ExcelFilterDefaultTab
        Public Property PopupExcelFilterTextFilters As DevExpress.XtraGrid.Columns.ExcelFilterTextFilters
        Public Property ShowEmptyDateFilter As Boolean
    End Class

    Partial Public Class GridColumnCollectionOptionsColumn
        Public Property AllowEdit As Boolean
    End Class

    ''' <summary>
    ''' These enums hold only the members the program's designer code uses; DevExpress defines more
    ''' for each.
    ''' </summary>
    Public Enum FilterPopupMode
        [CheckedList] = 1
        [Excel] = 2
        [List] = 4
    End Enum

    Public Enum FixedStyle
        [Left] = 1
    End Enum

    Public Enum AutoFilterCondition
        [Contains] = 1
        [Like] = 2
    End Enum

    Public Enum ExcelFilterDefaultTab
        [Filters] = 1
    End Enum

    Public Enum ExcelFilterTextFilters
        [AllFilters] = 1
    End Enum

End Namespace
