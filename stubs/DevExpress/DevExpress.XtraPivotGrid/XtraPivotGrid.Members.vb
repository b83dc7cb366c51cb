' Plain stand-in for DevExpress (DevExpress.XtraPivotGrid): members the program's designer code sets, not the vendor's product.
Namespace DevExpress.XtraPivotGrid

    Partial Public Class PivotDrillDownDataRow
        Public Property HasRows As Object
    End Class

    Partial Public Class PivotDrillDownDataSource
        Public Property CommandType As New PivotDrillDownDataSourceCommandType()
    End Class

    Partial Public Class PivotGridControl
        ''' <summary>
        ''' These option and appearance objects are plain stored values in this stub, while in
        ''' DevExpress the control draws and behaves by what they hold.
        ''' </summary>
        Public Property Appearance As New PivotGridControlAppearance()
        Public Property AppearancePrint As New PivotGridControlAppearancePrint()
        Public Property OptionsBehavior As New PivotGridControlOptionsBehavior()
        Public Property OptionsCustomization As New PivotGridControlOptionsCustomization()
        Public Property OptionsData As New PivotGridControlOptionsData()
        Public Property OptionsPrint As New PivotGridControlOptionsPrint()
    End Class

    Partial Public Class PivotGridCustomTotal
        Public Property SummaryType As Object
        Public Property Tag As String
    End Class

    Partial Public Class PivotGridField
        ''' <summary>
        ''' AllowedAreas takes any object here and nothing checks or applies it, whereas in
        ''' DevExpress it is a PivotGridAllowedAreas value that limits which areas the field may be
        ''' moved into.
        ''' </summary>
        Public Property AllowedAreas As Object
        Public Property Appearance As New PivotGridFieldAppearance()
        Public ReadOnly Property CustomTotals As New Global.DevExpress.Data.ItemCollection(Of DevExpress.XtraPivotGrid.PivotGridCustomTotal)
        Public Property DisplayFolder As String
        Public Property FieldEdit As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Public Property ImageOptions As New PivotGridFieldImageOptions()
        Public Property KPIGraphic As DevExpress.XtraPivotGrid.PivotKPIGraphic
        Public Property MinWidth As Integer
        Public Property SortByAttribute As String
        Public Property SortBySummaryInfo As New PivotGridFieldSortBySummaryInfo()
        Public Property SortMode As DevExpress.XtraPivotGrid.PivotSortMode
        Public Property ToolTips As New PivotGridFieldToolTips()
    End Class

    Partial Public Class PivotGridFieldOptions
        Public Property AllowDrag As DevExpress.Utils.DefaultBoolean
        Public Property AllowDragInCustomizationForm As Object
        Public Property AllowFilterBySummary As DevExpress.Utils.DefaultBoolean
        Public Property AllowSortBySummary As DevExpress.Utils.DefaultBoolean
        Public Property FieldFilterPopupMode As DevExpress.XtraPivotGrid.FieldFilterPopupMode
        Public Property ShowExpressionEditorMenu As Boolean
        Public Property ShowUnboundExpressionMenu As Boolean
    End Class

    Partial Public Class PivotGridFormatRule
        Public Property Measure As DevExpress.XtraPivotGrid.PivotGridField
        Public Property Name As String
        Public Property Rule As Object
        Public Property Settings As Object
    End Class

    Partial Public Class PivotGridGroup
        Public Property Caption As String
        Public ReadOnly Property Fields As New Global.DevExpress.Data.ItemCollection(Of Object)
    End Class

    Partial Public Class PivotGridStyleFormatCondition
        Public Property Appearance As New Global.DevExpress.Utils.AppearanceObject()
        Public Property Condition As DevExpress.XtraGrid.FormatConditionEnum
        Public Property Expression As String
        Public Property Field As DevExpress.XtraPivotGrid.PivotGridField
        Public Property FieldName As String
    End Class

    Partial Public Class PivotDrillDownDataSourceCommandType
        Public Property StoredProcedure As Object
    End Class

    Partial Public Class PivotGridControlAppearance
        Public Property HeaderArea As New Global.DevExpress.Utils.AppearanceObject()
    End Class

    Partial Public Class PivotGridControlAppearancePrint
        Public Property Cell As New Global.DevExpress.Utils.AppearanceObject()
        Public Property CustomTotalCell As New Global.DevExpress.Utils.AppearanceObject()
        Public Property FieldHeader As New Global.DevExpress.Utils.AppearanceObject()
        Public Property FieldValue As New Global.DevExpress.Utils.AppearanceObject()
        Public Property FieldValueGrandTotal As New Global.DevExpress.Utils.AppearanceObject()
        Public Property FieldValueTotal As New Global.DevExpress.Utils.AppearanceObject()
        Public Property FilterSeparator As New Global.DevExpress.Utils.AppearanceObject()
        Public Property GrandTotalCell As New Global.DevExpress.Utils.AppearanceObject()
        Public Property HeaderGroupLine As New Global.DevExpress.Utils.AppearanceObject()
        Public Property Lines As New Global.DevExpress.Utils.AppearanceObject()
        Public Property TotalCell As New Global.DevExpress.Utils.AppearanceObject()
    End Class

    Partial Public Class PivotGridControlOptionsBehavior
        ''' <summary>
        ''' UseAsyncMode is only stored here, whereas setting it in the DevExpress control makes the
        ''' grid process its data in the background.
        ''' </summary>
        Public Property UseAsyncMode As Boolean
    End Class

    Partial Public Class PivotGridControlOptionsCustomization
        Public Property AllowFilter As Boolean
        Public Property AllowFilterInCustomizationForm As Boolean
        Public Property AllowSortInCustomizationForm As Boolean
        Public Property CustomizationFormSearchBoxVisible As Boolean
        Public Property CustomizationFormStyle As DevExpress.XtraPivotGrid.Customization.CustomizationFormStyle
        Public Property FilterPanelVisible As DevExpress.XtraPivotGrid.FilterPanelVisible
    End Class

    Partial Public Class PivotGridControlOptionsData
        Public Property AutoExpandGroups As DevExpress.Utils.DefaultBoolean
        Public Property DataProcessingEngine As DevExpress.XtraPivotGrid.PivotDataProcessingEngine
    End Class

    Partial Public Class PivotGridControlOptionsPrint
        Public Property UsePrintAppearance As Boolean
    End Class

    Partial Public Class PivotGridFieldAppearance
        Implements System.ComponentModel.ISupportInitialize
        Private Sub BeginInitX() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Private Sub EndInitX() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
        Public Property Cell As New Global.DevExpress.Utils.AppearanceObject()
        Public Property CellGrandTotal As New Global.DevExpress.Utils.AppearanceObject()
        Public Property CellTotal As New Global.DevExpress.Utils.AppearanceObject()
        Public Property Header As New Global.DevExpress.Utils.AppearanceObject()
        Public Property Value As New Global.DevExpress.Utils.AppearanceObject()
        Public Property ValueGrandTotal As New Global.DevExpress.Utils.AppearanceObject()
        Public Property ValueTotal As New Global.DevExpress.Utils.AppearanceObject()
    End Class

    Partial Public Class PivotGridFieldImageOptions
        Public Property Image As System.Drawing.Image
        Public Property ImageIndex As Integer
    End Class

    Partial Public Class PivotGridFieldSortBySummaryInfo
        Public Property CustomTotalSummaryType As Object
        Public Property Field As Object
        Public Property FieldName As String
    End Class

    Partial Public Class PivotGridFieldToolTips
        Public Property HeaderText As String
        Public Property ValueFormat As New Global.DevExpress.Utils.FormatInfo()
        Public Property ValueText As String
    End Class

    Public Enum PivotGridAllowedAreas
        [ColumnArea] = 1
        [DataArea] = 2
        [FilterArea] = 4
        [RowArea] = 8
    End Enum

    Public Enum FieldFilterPopupMode
        [Checked] = 1
        [CheckedList] = 2
        [Classic] = 4
        [Excel] = 8
        [Hidden] = 16
        [List] = 32
    End Enum

    Public Enum PivotSortMode
        [Value] = 1
    End Enum

    Public Enum PivotDataProcessingEngine
        [Optimized] = 1
    End Enum

    Partial Public Class FormatRuleTotalTypeSettings
    End Class

    Public Enum PivotKPIGraphic
        [Shapes] = 1
    End Enum

    Public Enum FilterPanelVisible
        [Auto] = 1
    End Enum

End Namespace
