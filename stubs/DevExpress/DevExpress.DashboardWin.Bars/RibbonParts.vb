' Plain stand-in for DevExpress (DashboardWin.Bars): not the vendor's product.
' Ribbon pages, groups, categories and controllers the designer code names by field only
' (field Name1 -> type Name), placed in the namespace of the items they hold.

Namespace DevExpress.DashboardWin.Bars

    ''' <summary>
    ''' Empty subclasses of DevExpress ribbon types that give the designer's fields a type to hold;
    ''' unlike DevExpress, none of these pages, groups or categories supplies its own caption, bar
    ''' items or commands.
    ''' </summary>
    Public Class BoundImageToolsRibbonPageCategory : Inherits Global.DevExpress.XtraBars.Commands.Ribbon.ControlCommandBasedRibbonPageCategory(Of Global.DevExpress.DashboardWin.DashboardDesigner, Global.DevExpress.DashboardWin.Commands.DashboardCommandId) : End Class
    Public Class BubbleMapToolsRibbonPageCategory : Inherits Global.DevExpress.XtraBars.Commands.Ribbon.ControlCommandBasedRibbonPageCategory(Of Global.DevExpress.DashboardWin.DashboardDesigner, Global.DevExpress.DashboardWin.Commands.DashboardCommandId) : End Class
    Public Class CardsToolsRibbonPageCategory : Inherits Global.DevExpress.XtraBars.Commands.Ribbon.ControlCommandBasedRibbonPageCategory(Of Global.DevExpress.DashboardWin.DashboardDesigner, Global.DevExpress.DashboardWin.Commands.DashboardCommandId) : End Class
    Public Class ChartLayoutPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class ChartLegendPositionPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class ChartStylePageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class ChartToolsRibbonPageCategory : Inherits Global.DevExpress.XtraBars.Commands.Ribbon.ControlCommandBasedRibbonPageCategory(Of Global.DevExpress.DashboardWin.DashboardDesigner, Global.DevExpress.DashboardWin.Commands.DashboardCommandId) : End Class
    Public Class ChoroplethMapToolsRibbonPageCategory : Inherits Global.DevExpress.XtraBars.Commands.Ribbon.ControlCommandBasedRibbonPageCategory(Of Global.DevExpress.DashboardWin.DashboardDesigner, Global.DevExpress.DashboardWin.Commands.DashboardCommandId) : End Class
    Public Class ColoringOptionsRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class CommonItemDesignRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class ContentArrangementRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class DashboardBarController
        Inherits Global.DevExpress.XtraBars.Commands.ControlCommandBarControllerBase(Of Global.DevExpress.DashboardWin.DashboardDesigner, Global.DevExpress.DashboardWin.Commands.DashboardCommandId)
        Public Sub New()
        End Sub
        Public Sub New(container As System.ComponentModel.IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class DashboardDesignRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class DashboardPopupMenu
        Inherits Global.DevExpress.XtraBars.PopupMenu
        Public Property Name As String
    End Class

    Public Class DataSourceFilteringRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class DataSourceRibbonPage : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPage : End Class
    Public Class DataSourceRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class DateFilterInteractivityRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class DateFilterLayoutRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class DateFilterToolsRibbonPageCategory : Inherits Global.DevExpress.XtraBars.Commands.Ribbon.ControlCommandBasedRibbonPageCategory(Of Global.DevExpress.DashboardWin.DashboardDesigner, Global.DevExpress.DashboardWin.Commands.DashboardCommandId) : End Class
    Public Class ExtractSourceRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class FederationDataSourceQueryRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class FileRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class FilterElementItemOptionsRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class FilterElementToolsRibbonPageCategory : Inherits Global.DevExpress.XtraBars.Commands.Ribbon.ControlCommandBasedRibbonPageCategory(Of Global.DevExpress.DashboardWin.DashboardDesigner, Global.DevExpress.DashboardWin.Commands.DashboardCommandId) : End Class
    Public Class FilterElementTypeRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class GaugeStyleRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class GaugesLabelsRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class GaugesToolsRibbonPageCategory : Inherits Global.DevExpress.XtraBars.Commands.Ribbon.ControlCommandBasedRibbonPageCategory(Of Global.DevExpress.DashboardWin.DashboardDesigner, Global.DevExpress.DashboardWin.Commands.DashboardCommandId) : End Class
    Public Class GeoPointMapClusterizationRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class GeoPointMapToolsRibbonPageCategory : Inherits Global.DevExpress.XtraBars.Commands.Ribbon.ControlCommandBasedRibbonPageCategory(Of Global.DevExpress.DashboardWin.DashboardDesigner, Global.DevExpress.DashboardWin.Commands.DashboardCommandId) : End Class
    Public Class GridColumnWidthModeRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class GridFilterRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class GridLayoutRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class GridStyleRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class GridToolsRibbonPageCategory : Inherits Global.DevExpress.XtraBars.Commands.Ribbon.ControlCommandBasedRibbonPageCategory(Of Global.DevExpress.DashboardWin.DashboardDesigner, Global.DevExpress.DashboardWin.Commands.DashboardCommandId) : End Class
    Public Class GroupOperationRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class GroupToolsRibbonPageCategory : Inherits Global.DevExpress.XtraBars.Commands.Ribbon.ControlCommandBasedRibbonPageCategory(Of Global.DevExpress.DashboardWin.DashboardDesigner, Global.DevExpress.DashboardWin.Commands.DashboardCommandId) : End Class
    Public Class HistoryRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class HomeRibbonPage : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPage : End Class
    Public Class ImageAlignmentRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class ImageOpenRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class ImageSizeModeRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class ImageToolsRibbonPageCategory : Inherits Global.DevExpress.XtraBars.Commands.Ribbon.ControlCommandBasedRibbonPageCategory(Of Global.DevExpress.DashboardWin.DashboardDesigner, Global.DevExpress.DashboardWin.Commands.DashboardCommandId) : End Class
    Public Class InsertRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class ItemOperationRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class MapLegendPositionPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class MapNavigationPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class MapShapeLabelsAttributePageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class MapShapefileRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class MasterFilterRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class MongoDBDataSourceQueryRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class PieLabelsRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class PieMapOptionsPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class PieMapToolsRibbonPageCategory : Inherits Global.DevExpress.XtraBars.Commands.Ribbon.ControlCommandBasedRibbonPageCategory(Of Global.DevExpress.DashboardWin.DashboardDesigner, Global.DevExpress.DashboardWin.Commands.DashboardCommandId) : End Class
    Public Class PieStyleRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class PiesToolsRibbonPageCategory : Inherits Global.DevExpress.XtraBars.Commands.Ribbon.ControlCommandBasedRibbonPageCategory(Of Global.DevExpress.DashboardWin.DashboardDesigner, Global.DevExpress.DashboardWin.Commands.DashboardCommandId) : End Class
    Public Class PivotInitialStateRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class PivotLayoutRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class QuickAccessHistoryRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class RangeFilterInteractivityRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class RangeFilterSeriesTypeRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class RangeFilterToolsRibbonPageCategory : Inherits Global.DevExpress.XtraBars.Commands.Ribbon.ControlCommandBasedRibbonPageCategory(Of Global.DevExpress.DashboardWin.DashboardDesigner, Global.DevExpress.DashboardWin.Commands.DashboardCommandId) : End Class
    Public Class ScatterChartLayoutPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class ScatterChartLegendPositionPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class ScatterChartPointLabelPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class ScatterChartToolsRibbonPageCategory : Inherits Global.DevExpress.XtraBars.Commands.Ribbon.ControlCommandBasedRibbonPageCategory(Of Global.DevExpress.DashboardWin.DashboardDesigner, Global.DevExpress.DashboardWin.Commands.DashboardCommandId) : End Class
    Public Class SkinPaletteGalleryRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class SkinsRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class SqlDataSourceQueryRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class TabContainerOperationRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class TabContainerReorderTabsRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class TabContainerToolsRibbonPageCategory : Inherits Global.DevExpress.XtraBars.Commands.Ribbon.ControlCommandBasedRibbonPageCategory(Of Global.DevExpress.DashboardWin.DashboardDesigner, Global.DevExpress.DashboardWin.Commands.DashboardCommandId) : End Class
    Public Class TabPageLayoutRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class TabPageOperationRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class TabPageToolsRibbonPageCategory : Inherits Global.DevExpress.XtraBars.Commands.Ribbon.ControlCommandBasedRibbonPageCategory(Of Global.DevExpress.DashboardWin.DashboardDesigner, Global.DevExpress.DashboardWin.Commands.DashboardCommandId) : End Class
    Public Class TargetDimensionsRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class TextBoxEditingRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class TextBoxEditorBarController
        Inherits Global.DevExpress.XtraBars.Commands.CommandBarController
        Public Sub New()
        End Sub
        Public Sub New(container As System.ComponentModel.IContainer)
            MyBase.New(container)
        End Sub
        Public Property Designer As Global.DevExpress.DashboardWin.DashboardDesigner
    End Class

    Public Class TextBoxToolsRibbonPageCategory : Inherits Global.DevExpress.XtraBars.Commands.Ribbon.ControlCommandBasedRibbonPageCategory(Of Global.DevExpress.DashboardWin.DashboardDesigner, Global.DevExpress.DashboardWin.Commands.DashboardCommandId) : End Class
    Public Class TreeViewLayoutRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class TreeViewOptionsRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class TreemapGroupLabelsRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class TreemapLayoutRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class TreemapTileLabelsRibbonPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class TreemapToolsRibbonPageCategory : Inherits Global.DevExpress.XtraBars.Commands.Ribbon.ControlCommandBasedRibbonPageCategory(Of Global.DevExpress.DashboardWin.DashboardDesigner, Global.DevExpress.DashboardWin.Commands.DashboardCommandId) : End Class
    Public Class ViewRibbonPage : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPage : End Class
    Public Class WeightedLegendPageGroup : Inherits Global.DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class

End Namespace
