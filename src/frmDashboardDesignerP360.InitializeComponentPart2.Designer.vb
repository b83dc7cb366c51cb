<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmDashboardDesignerP360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.DataRibbonPage19 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.InteractivitySettingsRibbonPageGroup17 = New DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup()
        Me.DashboardItemDesignRibbonPage21 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.DateFilterLayoutRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.DateFilterLayoutRibbonPageGroup()
        Me.DateFilterInteractivityRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.DateFilterInteractivityRibbonPageGroup()
        Me.CommonItemDesignRibbonPageGroup20 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.HomeRibbonPage1 = New DevExpress.DashboardWin.Bars.HomeRibbonPage()
        Me.FileRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.FileRibbonPageGroup()
        Me.QuickAccessHistoryRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.QuickAccessHistoryRibbonPageGroup()
        Me.HistoryRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.HistoryRibbonPageGroup()
        Me.InsertRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.InsertRibbonPageGroup()
        Me.ItemOperationRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.ItemOperationRibbonPageGroup()
        Me.GroupOperationRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.GroupOperationRibbonPageGroup()
        Me.TabContainerOperationRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.TabContainerOperationRibbonPageGroup()
        Me.TabPageOperationRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.TabPageOperationRibbonPageGroup()
        Me.DashboardDesignRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.DashboardDesignRibbonPageGroup()
        Me.DataSourceRibbonPage1 = New DevExpress.DashboardWin.Bars.DataSourceRibbonPage()
        Me.DataSourceRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.DataSourceRibbonPageGroup()
        Me.SqlDataSourceQueryRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.SqlDataSourceQueryRibbonPageGroup()
        Me.ExtractSourceRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.ExtractSourceRibbonPageGroup()
        Me.DataSourceFilteringRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.DataSourceFilteringRibbonPageGroup()
        Me.FederationDataSourceQueryRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.FederationDataSourceQueryRibbonPageGroup()
        Me.MongoDBDataSourceQueryRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.MongoDBDataSourceQueryRibbonPageGroup()
        Me.ViewRibbonPage1 = New DevExpress.DashboardWin.Bars.ViewRibbonPage()
        Me.SkinsRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.SkinsRibbonPageGroup()
        Me.SkinPaletteGalleryRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.SkinPaletteGalleryRibbonPageGroup()
        Me.DashboardPopupMenu1 = New DevExpress.DashboardWin.Bars.DashboardPopupMenu()
        Me.DashboardBarController1 = New DevExpress.DashboardWin.Bars.DashboardBarController(Me.components)
        Me.TextBoxEditorBarController1 = New DevExpress.DashboardWin.Bars.TextBoxEditorBarController(Me.components)
        Me.CommonItemDesignRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.PivotInitialStateRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.PivotInitialStateRibbonPageGroup()
        Me.PivotLayoutRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.PivotLayoutRibbonPageGroup()
        Me.GridToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.GridToolsRibbonPageCategory()
        Me.DataRibbonPage2 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.DashboardItemDesignRibbonPage2 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.FilteringRibbonPageGroup2 = New DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup()
        Me.MasterFilterRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.MasterFilterRibbonPageGroup()
        Me.InteractivitySettingsRibbonPageGroup2 = New DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup()
        Me.CommonItemDesignRibbonPageGroup2 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.GridStyleRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.GridStyleRibbonPageGroup()
        Me.GridLayoutRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.GridLayoutRibbonPageGroup()
        Me.GridColumnWidthModeRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.GridColumnWidthModeRibbonPageGroup()
        Me.GridFilterRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.GridFilterRibbonPageGroup()
        Me.ChartToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.ChartToolsRibbonPageCategory()
        Me.DataRibbonPage3 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.DashboardItemDesignRibbonPage3 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.FilteringRibbonPageGroup3 = New DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup()
        Me.MasterFilterRibbonPageGroup2 = New DevExpress.DashboardWin.Bars.MasterFilterRibbonPageGroup()
        Me.InteractivitySettingsRibbonPageGroup3 = New DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup()
        Me.TargetDimensionsRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.TargetDimensionsRibbonPageGroup()
        Me.CommonItemDesignRibbonPageGroup3 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.ChartLayoutPageGroup1 = New DevExpress.DashboardWin.Bars.ChartLayoutPageGroup()
        Me.ChartLegendPositionPageGroup1 = New DevExpress.DashboardWin.Bars.ChartLegendPositionPageGroup()
        Me.ChartStylePageGroup1 = New DevExpress.DashboardWin.Bars.ChartStylePageGroup()
        Me.ColoringOptionsRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.ColoringOptionsRibbonPageGroup()
        Me.ScatterChartToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.ScatterChartToolsRibbonPageCategory()
        Me.DataRibbonPage4 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.DashboardItemDesignRibbonPage4 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.FilteringRibbonPageGroup4 = New DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup()
        Me.MasterFilterRibbonPageGroup3 = New DevExpress.DashboardWin.Bars.MasterFilterRibbonPageGroup()
        Me.InteractivitySettingsRibbonPageGroup4 = New DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup()
        Me.CommonItemDesignRibbonPageGroup4 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.ScatterChartLayoutPageGroup1 = New DevExpress.DashboardWin.Bars.ScatterChartLayoutPageGroup()
        Me.ScatterChartPointLabelPageGroup1 = New DevExpress.DashboardWin.Bars.ScatterChartPointLabelPageGroup()
        Me.ScatterChartLegendPositionPageGroup1 = New DevExpress.DashboardWin.Bars.ScatterChartLegendPositionPageGroup()
        Me.ColoringOptionsRibbonPageGroup2 = New DevExpress.DashboardWin.Bars.ColoringOptionsRibbonPageGroup()
        Me.PiesToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.PiesToolsRibbonPageCategory()
        Me.DataRibbonPage5 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.DashboardItemDesignRibbonPage5 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.FilteringRibbonPageGroup5 = New DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup()
        Me.MasterFilterRibbonPageGroup4 = New DevExpress.DashboardWin.Bars.MasterFilterRibbonPageGroup()
        Me.InteractivitySettingsRibbonPageGroup5 = New DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup()
        Me.TargetDimensionsRibbonPageGroup2 = New DevExpress.DashboardWin.Bars.TargetDimensionsRibbonPageGroup()
        Me.CommonItemDesignRibbonPageGroup5 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.ContentArrangementRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.ContentArrangementRibbonPageGroup()
        Me.PieLabelsRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.PieLabelsRibbonPageGroup()
        Me.PieStyleRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.PieStyleRibbonPageGroup()
        Me.ColoringOptionsRibbonPageGroup3 = New DevExpress.DashboardWin.Bars.ColoringOptionsRibbonPageGroup()
        Me.GaugesToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.GaugesToolsRibbonPageCategory()
        Me.DataRibbonPage6 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.DashboardItemDesignRibbonPage6 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.FilteringRibbonPageGroup6 = New DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup()
        Me.MasterFilterRibbonPageGroup5 = New DevExpress.DashboardWin.Bars.MasterFilterRibbonPageGroup()
        Me.InteractivitySettingsRibbonPageGroup6 = New DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup()
        Me.CommonItemDesignRibbonPageGroup6 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.ContentArrangementRibbonPageGroup2 = New DevExpress.DashboardWin.Bars.ContentArrangementRibbonPageGroup()
        Me.GaugeStyleRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.GaugeStyleRibbonPageGroup()
        Me.GaugesLabelsRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.GaugesLabelsRibbonPageGroup()
        Me.CardsToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.CardsToolsRibbonPageCategory()
        Me.DataRibbonPage7 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.DashboardItemDesignRibbonPage7 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.FilteringRibbonPageGroup7 = New DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup()
        Me.MasterFilterRibbonPageGroup6 = New DevExpress.DashboardWin.Bars.MasterFilterRibbonPageGroup()
        Me.InteractivitySettingsRibbonPageGroup7 = New DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup()
        Me.CommonItemDesignRibbonPageGroup7 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.ContentArrangementRibbonPageGroup3 = New DevExpress.DashboardWin.Bars.ContentArrangementRibbonPageGroup()
        Me.RangeFilterToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.RangeFilterToolsRibbonPageCategory()
        Me.DataRibbonPage8 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.DashboardItemDesignRibbonPage8 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.FilteringRibbonPageGroup8 = New DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup()
        Me.InteractivitySettingsRibbonPageGroup8 = New DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup()
        Me.CommonItemDesignRibbonPageGroup8 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.RangeFilterSeriesTypeRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.RangeFilterSeriesTypeRibbonPageGroup()
        Me.RangeFilterInteractivityRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.RangeFilterInteractivityRibbonPageGroup()
        Me.ColoringOptionsRibbonPageGroup4 = New DevExpress.DashboardWin.Bars.ColoringOptionsRibbonPageGroup()
        Me.ChoroplethMapToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.ChoroplethMapToolsRibbonPageCategory()
        Me.DataRibbonPage9 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.DashboardItemDesignRibbonPage9 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.FilteringRibbonPageGroup9 = New DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup()
        Me.MasterFilterRibbonPageGroup7 = New DevExpress.DashboardWin.Bars.MasterFilterRibbonPageGroup()
        Me.InteractivitySettingsRibbonPageGroup9 = New DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup()
        Me.CommonItemDesignRibbonPageGroup9 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.MapShapefileRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.MapShapefileRibbonPageGroup()
        Me.MapNavigationPageGroup1 = New DevExpress.DashboardWin.Bars.MapNavigationPageGroup()
        Me.MapShapeLabelsAttributePageGroup1 = New DevExpress.DashboardWin.Bars.MapShapeLabelsAttributePageGroup()
        Me.MapLegendPositionPageGroup1 = New DevExpress.DashboardWin.Bars.MapLegendPositionPageGroup()
        Me.GeoPointMapToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.GeoPointMapToolsRibbonPageCategory()
        Me.DataRibbonPage10 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.DashboardItemDesignRibbonPage10 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.FilteringRibbonPageGroup10 = New DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup()
        Me.MasterFilterRibbonPageGroup8 = New DevExpress.DashboardWin.Bars.MasterFilterRibbonPageGroup()
        Me.InteractivitySettingsRibbonPageGroup10 = New DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup()
        Me.GeoPointMapClusterizationRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.GeoPointMapClusterizationRibbonPageGroup()
        Me.CommonItemDesignRibbonPageGroup10 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.MapShapefileRibbonPageGroup2 = New DevExpress.DashboardWin.Bars.MapShapefileRibbonPageGroup()
        Me.MapNavigationPageGroup2 = New DevExpress.DashboardWin.Bars.MapNavigationPageGroup()
        Me.MapShapeLabelsAttributePageGroup2 = New DevExpress.DashboardWin.Bars.MapShapeLabelsAttributePageGroup()
        Me.BubbleMapToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.BubbleMapToolsRibbonPageCategory()
        Me.DataRibbonPage11 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.DashboardItemDesignRibbonPage11 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.FilteringRibbonPageGroup11 = New DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup()
        Me.MasterFilterRibbonPageGroup9 = New DevExpress.DashboardWin.Bars.MasterFilterRibbonPageGroup()
        Me.InteractivitySettingsRibbonPageGroup11 = New DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup()
        Me.GeoPointMapClusterizationRibbonPageGroup2 = New DevExpress.DashboardWin.Bars.GeoPointMapClusterizationRibbonPageGroup()
        Me.CommonItemDesignRibbonPageGroup11 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.MapShapefileRibbonPageGroup3 = New DevExpress.DashboardWin.Bars.MapShapefileRibbonPageGroup()
        Me.MapNavigationPageGroup3 = New DevExpress.DashboardWin.Bars.MapNavigationPageGroup()
        Me.MapShapeLabelsAttributePageGroup3 = New DevExpress.DashboardWin.Bars.MapShapeLabelsAttributePageGroup()
        Me.MapLegendPositionPageGroup2 = New DevExpress.DashboardWin.Bars.MapLegendPositionPageGroup()
        Me.WeightedLegendPageGroup1 = New DevExpress.DashboardWin.Bars.WeightedLegendPageGroup()
        Me.PieMapToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.PieMapToolsRibbonPageCategory()
        Me.DataRibbonPage12 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.DashboardItemDesignRibbonPage12 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.FilteringRibbonPageGroup12 = New DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup()
        Me.MasterFilterRibbonPageGroup10 = New DevExpress.DashboardWin.Bars.MasterFilterRibbonPageGroup()
        Me.InteractivitySettingsRibbonPageGroup12 = New DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup()
        Me.GeoPointMapClusterizationRibbonPageGroup3 = New DevExpress.DashboardWin.Bars.GeoPointMapClusterizationRibbonPageGroup()
        Me.CommonItemDesignRibbonPageGroup12 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.MapShapefileRibbonPageGroup4 = New DevExpress.DashboardWin.Bars.MapShapefileRibbonPageGroup()
        Me.MapNavigationPageGroup4 = New DevExpress.DashboardWin.Bars.MapNavigationPageGroup()
        Me.MapShapeLabelsAttributePageGroup4 = New DevExpress.DashboardWin.Bars.MapShapeLabelsAttributePageGroup()
        Me.MapLegendPositionPageGroup3 = New DevExpress.DashboardWin.Bars.MapLegendPositionPageGroup()
        Me.WeightedLegendPageGroup2 = New DevExpress.DashboardWin.Bars.WeightedLegendPageGroup()
        Me.PieMapOptionsPageGroup1 = New DevExpress.DashboardWin.Bars.PieMapOptionsPageGroup()
        Me.ColoringOptionsRibbonPageGroup5 = New DevExpress.DashboardWin.Bars.ColoringOptionsRibbonPageGroup()
        Me.FilterElementToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.FilterElementToolsRibbonPageCategory()
        Me.DataRibbonPage13 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.DashboardItemDesignRibbonPage13 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.FilteringRibbonPageGroup13 = New DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup()
        Me.InteractivitySettingsRibbonPageGroup13 = New DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup()
        Me.CommonItemDesignRibbonPageGroup13 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.FilterElementTypeRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.FilterElementTypeRibbonPageGroup()
        Me.FilterElementItemOptionsRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.FilterElementItemOptionsRibbonPageGroup()
        Me.TreeViewOptionsRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.TreeViewOptionsRibbonPageGroup()
        Me.TreeViewLayoutRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.TreeViewLayoutRibbonPageGroup()
        Me.BoundImageToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.BoundImageToolsRibbonPageCategory()
        Me.DataRibbonPage14 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.DashboardItemDesignRibbonPage14 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.FilteringRibbonPageGroup14 = New DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup()
        Me.InteractivitySettingsRibbonPageGroup14 = New DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup()
        Me.CommonItemDesignRibbonPageGroup14 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.ImageSizeModeRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.ImageSizeModeRibbonPageGroup()
        Me.ImageAlignmentRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.ImageAlignmentRibbonPageGroup()
        Me.TextBoxToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.TextBoxToolsRibbonPageCategory()
        Me.DataRibbonPage15 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.DashboardItemDesignRibbonPage15 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.FilteringRibbonPageGroup15 = New DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup()
        Me.InteractivitySettingsRibbonPageGroup15 = New DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup()
        Me.CommonItemDesignRibbonPageGroup15 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.TextBoxEditingRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.TextBoxEditingRibbonPageGroup()
        Me.TreemapToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.TreemapToolsRibbonPageCategory()
        Me.DataRibbonPage16 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.DashboardItemDesignRibbonPage16 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.FilteringRibbonPageGroup16 = New DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup()
        Me.MasterFilterRibbonPageGroup11 = New DevExpress.DashboardWin.Bars.MasterFilterRibbonPageGroup()
        Me.InteractivitySettingsRibbonPageGroup16 = New DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup()
        Me.CommonItemDesignRibbonPageGroup16 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.TreemapLayoutRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.TreemapLayoutRibbonPageGroup()
        Me.TreemapTileLabelsRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.TreemapTileLabelsRibbonPageGroup()
        Me.TreemapGroupLabelsRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.TreemapGroupLabelsRibbonPageGroup()
        Me.ColoringOptionsRibbonPageGroup6 = New DevExpress.DashboardWin.Bars.ColoringOptionsRibbonPageGroup()
        Me.ImageToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.ImageToolsRibbonPageCategory()
        Me.DashboardItemDesignRibbonPage17 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.CommonItemDesignRibbonPageGroup17 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.ImageOpenRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.ImageOpenRibbonPageGroup()
        Me.ImageSizeModeRibbonPageGroup2 = New DevExpress.DashboardWin.Bars.ImageSizeModeRibbonPageGroup()
        Me.ImageAlignmentRibbonPageGroup2 = New DevExpress.DashboardWin.Bars.ImageAlignmentRibbonPageGroup()
        Me.GroupToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.GroupToolsRibbonPageCategory()
        Me.DataRibbonPage17 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.DashboardItemDesignRibbonPage18 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.MasterFilterRibbonPageGroup12 = New DevExpress.DashboardWin.Bars.MasterFilterRibbonPageGroup()
        Me.CommonItemDesignRibbonPageGroup18 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.TabPageToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.TabPageToolsRibbonPageCategory()
        Me.DataRibbonPage18 = New DevExpress.DashboardWin.Bars.DataRibbonPage()
        Me.DashboardItemDesignRibbonPage19 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.MasterFilterRibbonPageGroup13 = New DevExpress.DashboardWin.Bars.MasterFilterRibbonPageGroup()
        Me.CommonItemDesignRibbonPageGroup19 = New DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup()
        Me.TabPageLayoutRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.TabPageLayoutRibbonPageGroup()
        Me.TabContainerToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.TabContainerToolsRibbonPageCategory()
        Me.DashboardItemDesignRibbonPage20 = New DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage()
        Me.TabContainerReorderTabsRibbonPageGroup1 = New DevExpress.DashboardWin.Bars.TabContainerReorderTabsRibbonPageGroup()
        Me.TextBoxEditorRibbonPageCategory1 = New DevExpress.XtraRichEdit.UI.TextBoxEditorRibbonPageCategory()
        Me.FileRibbonPage1 = New DevExpress.XtraRichEdit.UI.FileRibbonPage()
        Me.HomeRibbonPage2 = New DevExpress.DashboardWin.Bars.HomeRibbonPage()
        Me.InsertRibbonPage1 = New DevExpress.XtraRichEdit.UI.InsertRibbonPage()
        Me.PageLayoutRibbonPage1 = New DevExpress.XtraRichEdit.UI.PageLayoutRibbonPage()
        Me.TableDesignRibbonPage1 = New DevExpress.XtraRichEdit.UI.TableDesignRibbonPage()
        Me.TableLayoutRibbonPage1 = New DevExpress.XtraRichEdit.UI.TableLayoutRibbonPage()
        Me.FloatingPictureToolsFormatPage1 = New DevExpress.XtraRichEdit.UI.FloatingPictureToolsFormatPage()
        Me.CommonRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.CommonRibbonPageGroup()
        Me.ClipboardRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.ClipboardRibbonPageGroup()
        Me.FontRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.FontRibbonPageGroup()
        Me.ParagraphRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.ParagraphRibbonPageGroup()
        Me.EditingRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.EditingRibbonPageGroup()
        Me.TablesRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.TablesRibbonPageGroup()
        Me.IllustrationsRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.IllustrationsRibbonPageGroup()
        Me.LinksRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.LinksRibbonPageGroup()
        Me.SymbolsRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.SymbolsRibbonPageGroup()
        Me.PageBackgroundRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.PageBackgroundRibbonPageGroup()
        Me.TableStyleOptionsRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.TableStyleOptionsRibbonPageGroup()
        Me.TableStylesRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.TableStylesRibbonPageGroup()
        Me.TableDrawBordersRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.TableDrawBordersRibbonPageGroup()
        Me.TableTableRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.TableTableRibbonPageGroup()
        Me.TableRowsAndColumnsRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.TableRowsAndColumnsRibbonPageGroup()
        Me.TableMergeRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.TableMergeRibbonPageGroup()
        Me.TableCellSizeRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.TableCellSizeRibbonPageGroup()
        Me.TableAlignmentRibbonPageGroup1 = New DevExpress.XtraRichEdit.UI.TableAlignmentRibbonPageGroup()
        Me.FloatingPictureToolsShapeStylesPageGroup1 = New DevExpress.XtraRichEdit.UI.FloatingPictureToolsShapeStylesPageGroup()
        Me.FloatingPictureToolsArrangePageGroup1 = New DevExpress.XtraRichEdit.UI.FloatingPictureToolsArrangePageGroup()
        Me.DateFilterToolsRibbonPageCategory1 = New DevExpress.DashboardWin.Bars.DateFilterToolsRibbonPageCategory()
        CType(Me.DashboardDesigner1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DashboardBarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DashboardBackstageViewControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemFontEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichEditFontSizeEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemBorderLineStyle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemBorderLineWeight1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemFloatingObjectOutlineWeight1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DashboardPopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DashboardBarController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBoxEditorBarController1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DashboardBackstageViewControl1.SuspendLayout()
        Me.BackstageViewClientControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DashboardDesigner1
        '
        Me.DashboardDesigner1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DashboardDesigner1.Location = New System.Drawing.Point(0, 158)
        Me.DashboardDesigner1.MenuManager = Me.RibbonControl1
        Me.DashboardDesigner1.Name = "DashboardDesigner1"
        Me.DashboardDesigner1.Size = New System.Drawing.Size(1661, 825)
        Me.DashboardDesigner1.TabIndex = 0
        '
        'RibbonControl1
        '
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.CrossDataSourceFilteringBarItem1, Me.IgnoreMasterFiltersBarItem1, Me.DateFilterTypeBarItem1, Me.DateFilterArrangementModeBarItem1, Me.DateFilterDatePickerLocationBarItem1, Me.DateFilterEditDateTimePeriodsBarItem1, Me.ShowItemCaptionBarItem1, Me.EditItemNamesBarItem1, Me.FileNewBarItem1, Me.FileOpenBarItem1, Me.FileSaveBarItem1, Me.FileSaveAsBarItem1, Me.QuickAccessUndoBarItem1, Me.QuickAccessRedoBarItem1, Me.UndoBarItem1, Me.RedoBarItem1, Me.InsertPivotBarItem1, Me.InsertGridBarItem1, Me.InsertChartBarItem1, Me.InsertScatterChartBarItem1, Me.InsertPiesBarItem1, Me.InsertGaugesBarItem1, Me.InsertCardsBarItem1, Me.InsertTreemapBarItem1, Me.InsertChoroplethMapBarItem1, Me.InsertGeoPointMapBarSubItem1, Me.InsertRangeFilterBarItem1, Me.InsertImagesBarSubItem1, Me.InsertTextBoxBarItem1, Me.InsertGroupBarItem1, Me.InsertTabContainerBarItem1, Me.InsertFilterElementSubItem1, Me.DuplicateItemBarItem1, Me.DeleteItemBarItem1, Me.RemoveDataItemsBarItem1, Me.TransposeItemBarItem1, Me.EditRulesBarItem1, Me.ConvertDashboardItemTypeBarItem1, Me.DeleteGroupBarItem1, Me.DeleteTabContainerBarItem1, Me.DeleteTabPageBarItem1, Me.DashboardTitleBarItem1, Me.SetCurrencyCultureBarItem1, Me.DashboardColorSchemeBarItem1, Me.DashboardAutomaticUpdatesBarItem1, Me.UpdateDataBarItem1, Me.LayoutOptionsBarItem1, Me.DashboardParametersBarItem1, Me.NewDataSourceBarItem1, Me.EditSqlConnectionBarItem1, Me.EditOlapConnectionBarItem1, Me.EditObjectDataSourceBarItem1, Me.EditExcelDataSourceBarItem1, Me.EditEFDataSourceBarItem1, Me.EditExtractOptionsBarItem1, Me.RenameDataSourceBarItem1, Me.DeleteDataSourceBarItem1, Me.ServerModeBarItem1, Me.UpateDataExtractBarItem1, Me.EditMongoDBConnectionBarItem1, Me.EditXpoConnectionBarItem1, Me.EditJsonDataSourceBarItem1, Me.AddCalculatedFieldBarItem1, Me.AddQueryBarItem1, Me.EditQueryBarItem1, Me.RenameQueryBarItem1, Me.EditQueryFilterBarItem1, Me.DeleteQueryBarItem1, Me.EditExtractSourceConnectionBarItem1, Me.EditExtractSourceBarItem1, Me.EditExtractSourceQueryBarItem1, Me.EditDataSourceFilterBarItem1, Me.ClearDataSourceFilterBarItem1, Me.AddFederationQueryBarItem1, Me.EditFederationQueryBarItem1, Me.RenameFederationQueryBarItem1, Me.DeleteFederationQueryBarItem1, Me.ManageMongoDBQueriesBarItem1, Me.RenameMongoDBQueryBarItem1, Me.DeleteMongoDBQueryBarItem1, Me.DashboardSkinsBarItem1, Me.DashboardSkinsBarItem2, Me.DashboardSkinsBarItem3, Me.DashboardSkinsBarItem4, Me.DashboardSkinDropDownButtonItem1, Me.DashboardSkinsBarItem5, Me.DashboardSkinDropDownButtonItem2, Me.DashboardSkinPaletteRibbonGalleryBarItem1, Me.DashboardSkinPaletteRibbonGalleryBarItem2, Me.EditFilterBarItem1, Me.ClearFilterBarItem1, Me.EditVisibleDataFilterBarItem1, Me.MapLoadBarItem1, Me.MapImportBarItem1, Me.MapDefaultShapefileBarItem1, Me.MapFullExtentBarItem1, Me.ImageLoadBarItem1, Me.ImageImportBarItem1, Me.TextBoxEditTextBarItem1, Me.TextBoxInsertFieldBarItem1, Me.RangeFilterEditDateTimePeriodsBarItem1, Me.PivotResetLayoutOptionsBarItem1, Me.InsertGeoPointMapBarItem1, Me.InsertBubbleMapBarItem1, Me.InsertPieMapBarItem1, Me.InsertImageBarItem1, Me.InsertBoundImageBarItem1, Me.PivotInitialStateBarItem1, Me.PivotAutoExpandColumnBarItem1, Me.PivotAutoExpandRowBarItem1, Me.MasterFilterBarItem1, Me.MultipleValuesMasterFilterBarItem1, Me.DrillDownBarItem1, Me.GridHorizontalLinesBarItem1, Me.GridVerticalLinesBarItem1, Me.GridBandedRowsBarItem1, Me.GridMergeCellsBarItem1, Me.GridColumnHeadersBarItem1, Me.GridWordWrapBarItem1, Me.GridAutoFitToContentsColumnWidthModeBarItem1, Me.GridAutoFitToGridColumnWidthModeBarItem1, Me.ManualGridColumnWidthModeBarItem1, Me.ChartTargetDimensionsArgumentsBarItem1, Me.ChartTargetDimensionsSeriesBarItem1, Me.ChartTargetDimensionsPointsBarItem1, Me.ChartRotateBarItem1, Me.ChartXAxisSettingsBarItem1, Me.ChartYAxisSettingsBarItem1, Me.ChartShowLegendBarItem1, Me.UseGlobalColorsBarItem1, Me.UseLocalColorsBarItem1, Me.EditActualColorsBarItem1, Me.ScatterChartRotateBarItem1, Me.ScatterChartXAxisSettingsBarItem1, Me.ScatterChartYAxisSettingsBarItem1, Me.ScatterChartPointLabelOptionsBarItem1, Me.ScatterChartShowLegendBarItem1, Me.PieTargetDimensionsArgumentsBarItem1, Me.PieTargetDimensionsSeriesBarItem1, Me.PieTargetDimensionsPointsBarItem1, Me.ContentAutoArrangeBarItem1, Me.ContentArrangeInColumnsBarItem1, Me.ContentArrangeInRowsBarItem1, Me.ContentArrangementCountBarItem1, Me.PieLabelsDataLabelsBarItem1, Me.PieLabelsDataLabelsNoneBarItem1, Me.PieLabelsDataLabelArgumentBarItem1, Me.PieLabelsDataLabelsValueBarItem1, Me.PieLabelsDataLabelsArgumentAndValueBarItem1, Me.PieLabelsDataLabelsPercentBarItem1, Me.PieLabelsDataLabelsValueAndPercentBarItem1, Me.PieLabelsDataLabelsArgumentAndPercentBarItem1, Me.PieLabelsDataLabelsArgumentValueAndPercentBarItem1, Me.PieLabelPositionBarItem1, Me.PieLabelPositionOutsideBarItem1, Me.PieLabelPositionInsideBarItem1, Me.PieTooltipsBarItem1, Me.PieLabelsTooltipsNoneBarItem1, Me.PieLabelsTooltipsArgumentBarItem1, Me.PieLabelsTooltipsValueBarItem1, Me.PieLabelsTooltipsArgumentAndValueBarItem1, Me.PieLabelsTooltipsPercentBarItem1, Me.PieLabelsTooltipsValueAndPercentBarItem1, Me.PieLabelsTooltipsArgumentAndPercentBarItem1, Me.PieLabelsTooltipsArgumentValueAndPercentBarItem1, Me.PieStylePieBarItem1, Me.PieStyleDonutBarItem1, Me.PieShowCaptionsBarItem1, Me.GaugeStyleFullCircularBarItem1, Me.GaugeStyleHalfCircularBarItem1, Me.GaugeStyleLeftQuarterCircularBarItem1, Me.GaugeStyleRightQuarterCircularBarItem1, Me.GaugeStyleThreeForthCircularBarItem1, Me.GaugeStyleLinearHorizontalBarItem1, Me.GaugeStyleLinearVerticalBarItem1, Me.GaugeShowCaptionsBarItem1, Me.MapWorldCountriesBarItem1, Me.MapEuropeBarItem1, Me.MapAsiaBarItem1, Me.MapNorthAmericaBarItem1, Me.MapSouthAmericaBarItem1, Me.MapAfricaBarItem1, Me.MapUSABarItem1, Me.MapCanadaBarItem1, Me.MapLockNavigationBarItem1, Me.ChoroplethMapShapeLabelsAttributeBarItem1, Me.MapShowLegendBarItem1, Me.GeoPointMapClusterizationBarItem1, Me.MapShapeTitleAttributeBarItem1, Me.ChangeWeightedLegendTypeBarItem1, Me.WeightedLegendNoneBarItem1, Me.WeightedLegendLinearBarItem1, Me.WeightedLegendNestedBarItem1, Me.PieMapIsWeightedBarItem1, Me.ComboBoxStandardTypeBarItem1, Me.ComboBoxCheckedTypeBarItem1, Me.ListBoxCheckedTypeBarItem1, Me.ListBoxRadioTypeBarItem1, Me.FilterElementShowAllValueBarItem1, Me.FilterElementEnableSearchBarItem1, Me.TreeViewAutoExpandBarItem1, Me.ImageSizeModeClipBarItem1, Me.ImageSizeModeStretchBarItem1, Me.ImageSizeModeSqueezeBarItem1, Me.ImageSizeModeZoomBarItem1, Me.ImageAlignmentTopLeftBarItem1, Me.ImageAlignmentCenterLeftBarItem1, Me.ImageAlignmentBottomLeftBarItem1, Me.ImageAlignmentTopCenterBarItem1, Me.ImageAlignmentCenterCenterBarItem1, Me.ImageAlignmentBottomCenterBarItem1, Me.ImageAlignmentTopRightBarItem1, Me.ImageAlignmentCenterRightBarItem1, Me.ImageAlignmentBottomRightBarItem1, Me.TreemapSliceAndDiceLayoutAlgorithmBarItem1, Me.TreemapSquarifiedLayoutAlgorithmBarItem1, Me.TreemapStripedLayoutAlgorithmBarItem1, Me.TreemapLayoutDirectionBarItem1, Me.TreemapBottomLeftToTopRightLayoutDirectionBarItem1, Me.TreemapBottomRightToTopLeftLayoutDirectionBarItem1, Me.TreemapTopLeftToBottomRightLayoutDirectionBarItem1, Me.TreemapTopRightToBottomLeftLayoutDirectionBarItem1, Me.TreemapTileLabelsBarItem1, Me.TreemapTileLabelsNoneBarItem1, Me.TreemapTileLabelsArgumentBarItem1, Me.TreemapTileLabelsValueBarItem1, Me.TreemapTileLabelsArgumentAndValueBarItem1, Me.TreemapTileTooltipsBarItem1, Me.TreemapTileTooltipsNoneBarItem1, Me.TreemapTileTooltipsArgumentBarItem1, Me.TreemapTileTooltipsValueBarItem1, Me.TreemapTileTooltipsArgumentAndValueBarItem1, Me.TreemapGroupLabelsBarItem1, Me.TreemapGroupLabelsNoneBarItem1, Me.TreemapGroupLabelsArgumentBarItem1, Me.TreemapGroupLabelsValueBarItem1, Me.TreemapGroupLabelsArgumentAndValueBarItem1, Me.TreemapGroupTooltipsBarItem1, Me.TreemapGroupTooltipsNoneBarItem1, Me.TreemapGroupTooltipsArgumentBarItem1, Me.TreemapGroupTooltipsValueBarItem1, Me.TreemapGroupTooltipsArgumentAndValueBarItem1, Me.GroupMasterFilterBarItem1, Me.GroupIgnoreMasterFilterBarItem1, Me.ShowGroupCaptionBarItem1, Me.EditGroupNamesBarItem1, Me.TabPageMasterFilterBarItem1, Me.TabPageIgnoreMasterFilterBarItem1, Me.ShowTabPageCaptionBarItem1, Me.EditTabPageNamesBarItem1, Me.DisplayItemAsTabPageBarItem1, Me.ReorderTabsBarItem1, Me.DateFilterExactTypeBarItem1, Me.DateFilterFromTypeBarItem1, Me.DateFilterToTypeBarItem1, Me.DateFilterRangeTypeBarItem1, Me.DateFilterAutoHeightArrangementModeBarItem1, Me.DateFilterHorizontalArrangementModeBarItem1, Me.DateFilterVerticalArrangementModeBarItem1, Me.DateFilterFarDatePickerLocationBarItem1, Me.DateFilterNearDatePickerLocationBarItem1, Me.DateFilterHiddenDatePickerLocationBarItem1, Me.GridFilterRowBarItem1, Me.GridUpdateTotalsBarItem1, Me.InsertComboBoxBarItem1, Me.InsertListBoxBarItem1, Me.InsertTreeViewBarItem1, Me.InsertDateFilterBarItem1, Me.ConvertToPivotBarItem1, Me.ConvertToGridBarItem1, Me.ConvertToChartBarItem1, Me.ConvertToScatterChartBarItem1, Me.ConvertToPieBarItem1, Me.ConvertToGaugeBarItem1, Me.ConvertToCardBarItem1, Me.ConvertToTreemapBarItem1, Me.ConvertToChoroplethMapBarItem1, Me.ConvertToGeoPointMapBarItem1, Me.ConvertToBubbleMapBarItem1, Me.ConvertToPieMapBarItem1, Me.ConvertGeoPointMapBaseBarItem1, Me.ConvertToRangeFilterBarItem1, Me.ConvertToComboBoxBarItem1, Me.ConvertToListBoxBarItem1, Me.ConvertToTreeViewBarItem1, Me.ConvertToDateFilterBarItem1, Me.ConvertToFilterElementsBaseBarItem1, Me.ConvertToBoundImageBarItem1, Me.ConvertToTextBoxBarItem1, Me.PivotShowColumnTotalsBarItem1, Me.PivotShowRowTotalsBarItem1, Me.PivotShowTotalsBarItem1, Me.PivotShowColumnGrandTotalsBarItem1, Me.PivotShowRowGrandTotalsBarItem1, Me.PivotShowGrandTotalsBarItem1, Me.PivotLayoutTypeCompactBarItem1, Me.PivotLayoutTypeTabularBarItem1, Me.PivotLayoutTypeBarItem1, Me.PivotRowTotalsPositionTopBarItem1, Me.PivotRowTotalsPositionBottomBarItem1, Me.PivotRowTotalsPositionBarItem1, Me.PivotColumnTotalsPositionNearBarItem1, Me.PivotColumnTotalsPositionFarBarItem1, Me.PivotColumnTotalsPositionBarItem1, Me.PivotValuesPositionColumnsBarItem1, Me.PivotValuesPositionRowsBarItem1, Me.PivotValuesPositionBarItem1, Me.GalleryChartLegendPositionItem1, Me.GalleryChartSeriesTypeItem1, Me.GalleryScatterChartLegendPositionItem1, Me.GalleryRangeFilterSeriesTypeItem1, Me.GalleryMapLegendPositionItem1, Me.GalleryWeightedLegendPositionItem1, Me.UndoItem1, Me.RedoItem1, Me.FileOpenItem1, Me.PasteItem1, Me.CutItem1, Me.CopyItem1, Me.PasteSpecialItem1, Me.ChangeFontNameItem1, Me.ChangeFontSizeItem1, Me.FontSizeIncreaseItem1, Me.FontSizeDecreaseItem1, Me.ToggleFontBoldItem1, Me.ToggleFontItalicItem1, Me.ToggleFontUnderlineItem1, Me.ToggleFontDoubleUnderlineItem1, Me.ToggleFontStrikeoutItem1, Me.ToggleFontDoubleStrikeoutItem1, Me.ToggleFontSuperscriptItem1, Me.ToggleFontSubscriptItem1, Me.ChangeFontColorItem1, Me.ChangeFontHighlightColorItem1, Me.ChangeTextCaseItem1, Me.MakeTextUpperCaseItem1, Me.MakeTextLowerCaseItem1, Me.CapitalizeEachWordCaseItem1, Me.ToggleTextCaseItem1, Me.ClearFormattingItem1, Me.ToggleBulletedListItem1, Me.ToggleNumberingListItem1, Me.ToggleMultiLevelListItem1, Me.DecreaseIndentItem1, Me.IncreaseIndentItem1, Me.ToggleParagraphLeftToRightItem1, Me.ToggleParagraphRightToLeftItem1, Me.ToggleParagraphAlignmentLeftItem1, Me.ToggleParagraphAlignmentCenterItem1, Me.ToggleParagraphAlignmentRightItem1, Me.ToggleParagraphAlignmentJustifyItem1, Me.ToggleShowWhitespaceItem1, Me.ChangeParagraphLineSpacingItem1, Me.SetSingleParagraphSpacingItem1, Me.SetSesquialteralParagraphSpacingItem1, Me.SetDoubleParagraphSpacingItem1, Me.ShowLineSpacingFormItem1, Me.AddSpacingBeforeParagraphItem1, Me.RemoveSpacingBeforeParagraphItem1, Me.AddSpacingAfterParagraphItem1, Me.RemoveSpacingAfterParagraphItem1, Me.ChangeParagraphBackColorItem1, Me.GalleryChangeStyleItem1, Me.FindItem1, Me.ReplaceItem1, Me.InsertTableItem1, Me.InsertFloatingPictureItem1, Me.InsertBookmarkItem1, Me.InsertHyperlinkItem1, Me.InsertSymbolItem1, Me.ChangePageColorItem1, Me.ToggleFirstRowItem1, Me.ToggleLastRowItem1, Me.ToggleBandedRowsItem1, Me.ToggleFirstColumnItem1, Me.ToggleLastColumnItem1, Me.ToggleBandedColumnsItem1, Me.GalleryChangeTableStyleItem1, Me.ChangeTableBorderLineStyleItem1, Me.ChangeTableBorderLineWeightItem1, Me.ChangeTableBorderColorItem1, Me.ChangeTableBordersItem1, Me.ToggleTableCellsBottomBorderItem1, Me.ToggleTableCellsTopBorderItem1, Me.ToggleTableCellsLeftBorderItem1, Me.ToggleTableCellsRightBorderItem1, Me.ResetTableCellsAllBordersItem1, Me.ToggleTableCellsAllBordersItem1, Me.ToggleTableCellsOutsideBorderItem1, Me.ToggleTableCellsInsideBorderItem1, Me.ToggleTableCellsInsideHorizontalBorderItem1, Me.ToggleTableCellsInsideVerticalBorderItem1, Me.ToggleShowTableGridLinesItem1, Me.ChangeTableCellsShadingItem1, Me.SelectTableElementsItem1, Me.SelectTableCellItem1, Me.SelectTableColumnItem1, Me.SelectTableRowItem1, Me.SelectTableItem1, Me.ShowTablePropertiesFormItem1, Me.DeleteTableElementsItem1, Me.ShowDeleteTableCellsFormItem1, Me.DeleteTableColumnsItem1, Me.DeleteTableRowsItem1, Me.DeleteTableItem1, Me.InsertTableRowAboveItem1, Me.InsertTableRowBelowItem1, Me.InsertTableColumnToLeftItem1, Me.InsertTableColumnToRightItem1, Me.MergeTableCellsItem1, Me.ShowSplitTableCellsForm1, Me.SplitTableItem1, Me.ToggleTableAutoFitItem1, Me.ToggleTableAutoFitContentsItem1, Me.ToggleTableAutoFitWindowItem1, Me.ToggleTableFixedColumnWidthItem1, Me.ToggleTableCellsTopLeftAlignmentItem1, Me.ToggleTableCellsMiddleLeftAlignmentItem1, Me.ToggleTableCellsBottomLeftAlignmentItem1, Me.ToggleTableCellsTopCenterAlignmentItem1, Me.ToggleTableCellsMiddleCenterAlignmentItem1, Me.ToggleTableCellsBottomCenterAlignmentItem1, Me.ToggleTableCellsTopRightAlignmentItem1, Me.ToggleTableCellsMiddleRightAlignmentItem1, Me.ToggleTableCellsBottomRightAlignmentItem1, Me.ShowTableOptionsFormItem1, Me.ChangeFloatingObjectFillColorItem1, Me.ChangeFloatingObjectOutlineColorItem1, Me.ChangeFloatingObjectOutlineWeightItem1, Me.ChangeFloatingObjectTextWrapTypeItem1, Me.SetFloatingObjectInlineTextWrapTypeItem1, Me.SetFloatingObjectSquareTextWrapTypeItem1, Me.SetFloatingObjectTightTextWrapTypeItem1, Me.SetFloatingObjectThroughTextWrapTypeItem1, Me.SetFloatingObjectTopAndBottomTextWrapTypeItem1, Me.SetFloatingObjectBehindTextWrapTypeItem1, Me.SetFloatingObjectInFrontOfTextWrapTypeItem1, Me.ChangeFloatingObjectAlignmentItem1, Me.SetFloatingObjectTopLeftAlignmentItem1, Me.SetFloatingObjectTopCenterAlignmentItem1, Me.SetFloatingObjectTopRightAlignmentItem1, Me.SetFloatingObjectMiddleLeftAlignmentItem1, Me.SetFloatingObjectMiddleCenterAlignmentItem1, Me.SetFloatingObjectMiddleRightAlignmentItem1, Me.SetFloatingObjectBottomLeftAlignmentItem1, Me.SetFloatingObjectBottomCenterAlignmentItem1, Me.SetFloatingObjectBottomRightAlignmentItem1, Me.FloatingObjectBringForwardSubItem1, Me.FloatingObjectBringForwardItem1, Me.FloatingObjectBringToFrontItem1, Me.FloatingObjectBringInFrontOfTextItem1, Me.FloatingObjectSendBackwardSubItem1, Me.FloatingObjectSendBackwardItem1, Me.FloatingObjectSendToBackItem1, Me.FloatingObjectSendBehindTextItem1, Me.RtlToggleBulletedListItem1, Me.RtlToggleNumberingListItem1, Me.RtlToggleMultiLevelListItem1, Me.RtlDecreaseIndentItem1, Me.RtlIncreaseIndentItem1, Me.ToggleParagraphAlignmentArabicJustifyItem1, Me.ToggleParagraphAlignmentJustifyLowItem1, Me.ToggleParagraphAlignmentJustifyMediumItem1, Me.ToggleParagraphAlignmentJustifyHighItem1, Me.ToggleParagraphAlignmentArabicJustifyGroupItem1, Me.ToggleParagraphAlignmentDistributeItem1, Me.ToggleParagraphAlignmentThaiDistributeItem1, Me.WatermarkItem1, Me.DeleteWatermarkItem1, Me.BarButtonGroup1, Me.BarButtonGroup2, Me.BarButtonGroup3, Me.BarButtonGroup4, Me.BarButtonGroup5, Me.BarButtonGroup6, Me.BarButtonGroup7})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 477
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.PageCategories.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageCategory() {Me.PivotToolsRibbonPageCategory1, Me.GridToolsRibbonPageCategory1, Me.ChartToolsRibbonPageCategory1, Me.ScatterChartToolsRibbonPageCategory1, Me.PiesToolsRibbonPageCategory1, Me.GaugesToolsRibbonPageCategory1, Me.CardsToolsRibbonPageCategory1, Me.RangeFilterToolsRibbonPageCategory1, Me.ChoroplethMapToolsRibbonPageCategory1, Me.GeoPointMapToolsRibbonPageCategory1, Me.BubbleMapToolsRibbonPageCategory1, Me.PieMapToolsRibbonPageCategory1, Me.FilterElementToolsRibbonPageCategory1, Me.BoundImageToolsRibbonPageCategory1, Me.TextBoxToolsRibbonPageCategory1, Me.TreemapToolsRibbonPageCategory1, Me.ImageToolsRibbonPageCategory1, Me.GroupToolsRibbonPageCategory1, Me.TabPageToolsRibbonPageCategory1, Me.TabContainerToolsRibbonPageCategory1, Me.TextBoxEditorRibbonPageCategory1, Me.DateFilterToolsRibbonPageCategory1})
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.HomeRibbonPage1, Me.DataSourceRibbonPage1, Me.ViewRibbonPage1})
        Me.RibbonControl1.Size = New System.Drawing.Size(1661, 158)
        '
        'DashboardBarController1
        '
        Me.DashboardBarController1.Control = Me.DashboardDesigner1

    End Sub

    Friend WithEvents DataRibbonPage19 As DevExpress.DashboardWin.Bars.DataRibbonPage
    Friend WithEvents InteractivitySettingsRibbonPageGroup17 As DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup
    Friend WithEvents CrossDataSourceFilteringBarItem1 As DevExpress.DashboardWin.Bars.CrossDataSourceFilteringBarItem
    Friend WithEvents IgnoreMasterFiltersBarItem1 As DevExpress.DashboardWin.Bars.IgnoreMasterFiltersBarItem
    Friend WithEvents DashboardItemDesignRibbonPage21 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents DateFilterLayoutRibbonPageGroup1 As DevExpress.DashboardWin.Bars.DateFilterLayoutRibbonPageGroup
    Friend WithEvents DateFilterInteractivityRibbonPageGroup1 As DevExpress.DashboardWin.Bars.DateFilterInteractivityRibbonPageGroup
    Friend WithEvents CommonItemDesignRibbonPageGroup20 As DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup
    Friend WithEvents DateFilterTypeBarItem1 As DevExpress.DashboardWin.Bars.DateFilterTypeBarItem
    Friend WithEvents DateFilterArrangementModeBarItem1 As DevExpress.DashboardWin.Bars.DateFilterArrangementModeBarItem
    Friend WithEvents DateFilterDatePickerLocationBarItem1 As DevExpress.DashboardWin.Bars.DateFilterDatePickerLocationBarItem
    Friend WithEvents DateFilterEditDateTimePeriodsBarItem1 As DevExpress.DashboardWin.Bars.DateFilterEditDateTimePeriodsBarItem
    Friend WithEvents ShowItemCaptionBarItem1 As DevExpress.DashboardWin.Bars.ShowItemCaptionBarItem
    Friend WithEvents EditItemNamesBarItem1 As DevExpress.DashboardWin.Bars.EditItemNamesBarItem
    Friend WithEvents HomeRibbonPage1 As DevExpress.DashboardWin.Bars.HomeRibbonPage
    Friend WithEvents FileRibbonPageGroup1 As DevExpress.DashboardWin.Bars.FileRibbonPageGroup
    Friend WithEvents QuickAccessHistoryRibbonPageGroup1 As DevExpress.DashboardWin.Bars.QuickAccessHistoryRibbonPageGroup
    Friend WithEvents HistoryRibbonPageGroup1 As DevExpress.DashboardWin.Bars.HistoryRibbonPageGroup
    Friend WithEvents InsertRibbonPageGroup1 As DevExpress.DashboardWin.Bars.InsertRibbonPageGroup
    Friend WithEvents ItemOperationRibbonPageGroup1 As DevExpress.DashboardWin.Bars.ItemOperationRibbonPageGroup
    Friend WithEvents GroupOperationRibbonPageGroup1 As DevExpress.DashboardWin.Bars.GroupOperationRibbonPageGroup
    Friend WithEvents TabContainerOperationRibbonPageGroup1 As DevExpress.DashboardWin.Bars.TabContainerOperationRibbonPageGroup
    Friend WithEvents TabPageOperationRibbonPageGroup1 As DevExpress.DashboardWin.Bars.TabPageOperationRibbonPageGroup
    Friend WithEvents DashboardDesignRibbonPageGroup1 As DevExpress.DashboardWin.Bars.DashboardDesignRibbonPageGroup
    Friend WithEvents FileNewBarItem1 As DevExpress.DashboardWin.Bars.FileNewBarItem
    Friend WithEvents FileOpenBarItem1 As DevExpress.DashboardWin.Bars.FileOpenBarItem
    Friend WithEvents FileSaveBarItem1 As DevExpress.DashboardWin.Bars.FileSaveBarItem
    Friend WithEvents FileSaveAsBarItem1 As DevExpress.DashboardWin.Bars.FileSaveAsBarItem
    Friend WithEvents QuickAccessUndoBarItem1 As DevExpress.DashboardWin.Bars.QuickAccessUndoBarItem
    Friend WithEvents QuickAccessRedoBarItem1 As DevExpress.DashboardWin.Bars.QuickAccessRedoBarItem
    Friend WithEvents UndoBarItem1 As DevExpress.DashboardWin.Bars.UndoBarItem
    Friend WithEvents RedoBarItem1 As DevExpress.DashboardWin.Bars.RedoBarItem
    Friend WithEvents InsertPivotBarItem1 As DevExpress.DashboardWin.Bars.InsertPivotBarItem
    Friend WithEvents InsertGridBarItem1 As DevExpress.DashboardWin.Bars.InsertGridBarItem
    Friend WithEvents InsertChartBarItem1 As DevExpress.DashboardWin.Bars.InsertChartBarItem
    Friend WithEvents InsertScatterChartBarItem1 As DevExpress.DashboardWin.Bars.InsertScatterChartBarItem
    Friend WithEvents InsertPiesBarItem1 As DevExpress.DashboardWin.Bars.InsertPiesBarItem
    Friend WithEvents InsertGaugesBarItem1 As DevExpress.DashboardWin.Bars.InsertGaugesBarItem
    Friend WithEvents InsertCardsBarItem1 As DevExpress.DashboardWin.Bars.InsertCardsBarItem
    Friend WithEvents InsertTreemapBarItem1 As DevExpress.DashboardWin.Bars.InsertTreemapBarItem
    Friend WithEvents InsertChoroplethMapBarItem1 As DevExpress.DashboardWin.Bars.InsertChoroplethMapBarItem
    Friend WithEvents InsertGeoPointMapBarSubItem1 As DevExpress.DashboardWin.Bars.InsertGeoPointMapBarSubItem
    Friend WithEvents InsertRangeFilterBarItem1 As DevExpress.DashboardWin.Bars.InsertRangeFilterBarItem
    Friend WithEvents InsertImagesBarSubItem1 As DevExpress.DashboardWin.Bars.InsertImagesBarSubItem
    Friend WithEvents InsertTextBoxBarItem1 As DevExpress.DashboardWin.Bars.InsertTextBoxBarItem
    Friend WithEvents InsertGroupBarItem1 As DevExpress.DashboardWin.Bars.InsertGroupBarItem
    Friend WithEvents InsertTabContainerBarItem1 As DevExpress.DashboardWin.Bars.InsertTabContainerBarItem
    Friend WithEvents InsertFilterElementSubItem1 As DevExpress.DashboardWin.Bars.InsertFilterElementSubItem
    Friend WithEvents DuplicateItemBarItem1 As DevExpress.DashboardWin.Bars.DuplicateItemBarItem
    Friend WithEvents DeleteItemBarItem1 As DevExpress.DashboardWin.Bars.DeleteItemBarItem
    Friend WithEvents RemoveDataItemsBarItem1 As DevExpress.DashboardWin.Bars.RemoveDataItemsBarItem
    Friend WithEvents TransposeItemBarItem1 As DevExpress.DashboardWin.Bars.TransposeItemBarItem
    Friend WithEvents EditRulesBarItem1 As DevExpress.DashboardWin.Bars.EditRulesBarItem
    Friend WithEvents ConvertDashboardItemTypeBarItem1 As DevExpress.DashboardWin.Bars.ConvertDashboardItemTypeBarItem
    Friend WithEvents DeleteGroupBarItem1 As DevExpress.DashboardWin.Bars.DeleteGroupBarItem
    Friend WithEvents DeleteTabContainerBarItem1 As DevExpress.DashboardWin.Bars.DeleteTabContainerBarItem
    Friend WithEvents DeleteTabPageBarItem1 As DevExpress.DashboardWin.Bars.DeleteTabPageBarItem
    Friend WithEvents DashboardTitleBarItem1 As DevExpress.DashboardWin.Bars.DashboardTitleBarItem
    Friend WithEvents SetCurrencyCultureBarItem1 As DevExpress.DashboardWin.Bars.SetCurrencyCultureBarItem
    Friend WithEvents DashboardColorSchemeBarItem1 As DevExpress.DashboardWin.Bars.DashboardColorSchemeBarItem
    Friend WithEvents DashboardAutomaticUpdatesBarItem1 As DevExpress.DashboardWin.Bars.DashboardAutomaticUpdatesBarItem
    Friend WithEvents UpdateDataBarItem1 As DevExpress.DashboardWin.Bars.UpdateDataBarItem
    Friend WithEvents LayoutOptionsBarItem1 As DevExpress.DashboardWin.Bars.LayoutOptionsBarItem
    Friend WithEvents DashboardParametersBarItem1 As DevExpress.DashboardWin.Bars.DashboardParametersBarItem
    Friend WithEvents DataSourceRibbonPage1 As DevExpress.DashboardWin.Bars.DataSourceRibbonPage
    Friend WithEvents DataSourceRibbonPageGroup1 As DevExpress.DashboardWin.Bars.DataSourceRibbonPageGroup
    Friend WithEvents SqlDataSourceQueryRibbonPageGroup1 As DevExpress.DashboardWin.Bars.SqlDataSourceQueryRibbonPageGroup
    Friend WithEvents ExtractSourceRibbonPageGroup1 As DevExpress.DashboardWin.Bars.ExtractSourceRibbonPageGroup
    Friend WithEvents DataSourceFilteringRibbonPageGroup1 As DevExpress.DashboardWin.Bars.DataSourceFilteringRibbonPageGroup
    Friend WithEvents FederationDataSourceQueryRibbonPageGroup1 As DevExpress.DashboardWin.Bars.FederationDataSourceQueryRibbonPageGroup
    Friend WithEvents MongoDBDataSourceQueryRibbonPageGroup1 As DevExpress.DashboardWin.Bars.MongoDBDataSourceQueryRibbonPageGroup
    Friend WithEvents NewDataSourceBarItem1 As DevExpress.DashboardWin.Bars.NewDataSourceBarItem
    Friend WithEvents EditSqlConnectionBarItem1 As DevExpress.DashboardWin.Bars.EditSqlConnectionBarItem
    Friend WithEvents EditOlapConnectionBarItem1 As DevExpress.DashboardWin.Bars.EditOlapConnectionBarItem
    Friend WithEvents EditObjectDataSourceBarItem1 As DevExpress.DashboardWin.Bars.EditObjectDataSourceBarItem
    Friend WithEvents EditExcelDataSourceBarItem1 As DevExpress.DashboardWin.Bars.EditExcelDataSourceBarItem
    Friend WithEvents EditEFDataSourceBarItem1 As DevExpress.DashboardWin.Bars.EditEFDataSourceBarItem
    Friend WithEvents EditExtractOptionsBarItem1 As DevExpress.DashboardWin.Bars.EditExtractOptionsBarItem
    Friend WithEvents RenameDataSourceBarItem1 As DevExpress.DashboardWin.Bars.RenameDataSourceBarItem
    Friend WithEvents DeleteDataSourceBarItem1 As DevExpress.DashboardWin.Bars.DeleteDataSourceBarItem
    Friend WithEvents ServerModeBarItem1 As DevExpress.DashboardWin.Bars.ServerModeBarItem
    Friend WithEvents UpateDataExtractBarItem1 As DevExpress.DashboardWin.Bars.UpateDataExtractBarItem
    Friend WithEvents EditMongoDBConnectionBarItem1 As DevExpress.DashboardWin.Bars.EditMongoDBConnectionBarItem
    Friend WithEvents EditXpoConnectionBarItem1 As DevExpress.DashboardWin.Bars.EditXpoConnectionBarItem
    Friend WithEvents EditJsonDataSourceBarItem1 As DevExpress.DashboardWin.Bars.EditJsonDataSourceBarItem
    Friend WithEvents AddCalculatedFieldBarItem1 As DevExpress.DashboardWin.Bars.AddCalculatedFieldBarItem
    Friend WithEvents AddQueryBarItem1 As DevExpress.DashboardWin.Bars.AddQueryBarItem
    Friend WithEvents EditQueryBarItem1 As DevExpress.DashboardWin.Bars.EditQueryBarItem
    Friend WithEvents RenameQueryBarItem1 As DevExpress.DashboardWin.Bars.RenameQueryBarItem
    Friend WithEvents EditQueryFilterBarItem1 As DevExpress.DashboardWin.Bars.EditQueryFilterBarItem
    Friend WithEvents DeleteQueryBarItem1 As DevExpress.DashboardWin.Bars.DeleteQueryBarItem
    Friend WithEvents EditExtractSourceConnectionBarItem1 As DevExpress.DashboardWin.Bars.EditExtractSourceConnectionBarItem
    Friend WithEvents EditExtractSourceBarItem1 As DevExpress.DashboardWin.Bars.EditExtractSourceBarItem
    Friend WithEvents EditExtractSourceQueryBarItem1 As DevExpress.DashboardWin.Bars.EditExtractSourceQueryBarItem
    Friend WithEvents EditDataSourceFilterBarItem1 As DevExpress.DashboardWin.Bars.EditDataSourceFilterBarItem
    Friend WithEvents ClearDataSourceFilterBarItem1 As DevExpress.DashboardWin.Bars.ClearDataSourceFilterBarItem
    Friend WithEvents AddFederationQueryBarItem1 As DevExpress.DashboardWin.Bars.AddFederationQueryBarItem
    Friend WithEvents EditFederationQueryBarItem1 As DevExpress.DashboardWin.Bars.EditFederationQueryBarItem
    Friend WithEvents RenameFederationQueryBarItem1 As DevExpress.DashboardWin.Bars.RenameFederationQueryBarItem
    Friend WithEvents DeleteFederationQueryBarItem1 As DevExpress.DashboardWin.Bars.DeleteFederationQueryBarItem
    Friend WithEvents ManageMongoDBQueriesBarItem1 As DevExpress.DashboardWin.Bars.ManageMongoDBQueriesBarItem
    Friend WithEvents RenameMongoDBQueryBarItem1 As DevExpress.DashboardWin.Bars.RenameMongoDBQueryBarItem
    Friend WithEvents DeleteMongoDBQueryBarItem1 As DevExpress.DashboardWin.Bars.DeleteMongoDBQueryBarItem
    Friend WithEvents ViewRibbonPage1 As DevExpress.DashboardWin.Bars.ViewRibbonPage
    Friend WithEvents SkinsRibbonPageGroup1 As DevExpress.DashboardWin.Bars.SkinsRibbonPageGroup
    Friend WithEvents SkinPaletteGalleryRibbonPageGroup1 As DevExpress.DashboardWin.Bars.SkinPaletteGalleryRibbonPageGroup
    Friend WithEvents DashboardSkinsBarItem1 As DevExpress.DashboardWin.Bars.DashboardSkinsBarItem
    Friend WithEvents DashboardSkinsBarItem2 As DevExpress.DashboardWin.Bars.DashboardSkinsBarItem
    Friend WithEvents DashboardSkinsBarItem3 As DevExpress.DashboardWin.Bars.DashboardSkinsBarItem
    Friend WithEvents DashboardSkinsBarItem4 As DevExpress.DashboardWin.Bars.DashboardSkinsBarItem
    Friend WithEvents DashboardSkinDropDownButtonItem1 As DevExpress.DashboardWin.Bars.DashboardSkinDropDownButtonItem
    Friend WithEvents DashboardSkinsBarItem5 As DevExpress.DashboardWin.Bars.DashboardSkinsBarItem
    Friend WithEvents DashboardSkinDropDownButtonItem2 As DevExpress.DashboardWin.Bars.DashboardSkinDropDownButtonItem
    Friend WithEvents DashboardSkinPaletteRibbonGalleryBarItem1 As DevExpress.DashboardWin.Bars.DashboardSkinPaletteRibbonGalleryBarItem
    Friend WithEvents DashboardSkinPaletteRibbonGalleryBarItem2 As DevExpress.DashboardWin.Bars.DashboardSkinPaletteRibbonGalleryBarItem
    Friend WithEvents DashboardPopupMenu1 As DevExpress.DashboardWin.Bars.DashboardPopupMenu
    Friend WithEvents EditFilterBarItem1 As DevExpress.DashboardWin.Bars.EditFilterBarItem
    Friend WithEvents ClearFilterBarItem1 As DevExpress.DashboardWin.Bars.ClearFilterBarItem
    Friend WithEvents EditVisibleDataFilterBarItem1 As DevExpress.DashboardWin.Bars.EditVisibleDataFilterBarItem
    Friend WithEvents MapLoadBarItem1 As DevExpress.DashboardWin.Bars.MapLoadBarItem
    Friend WithEvents MapImportBarItem1 As DevExpress.DashboardWin.Bars.MapImportBarItem
    Friend WithEvents MapDefaultShapefileBarItem1 As DevExpress.DashboardWin.Bars.MapDefaultShapefileBarItem
    Friend WithEvents MapFullExtentBarItem1 As DevExpress.DashboardWin.Bars.MapFullExtentBarItem
    Friend WithEvents ImageLoadBarItem1 As DevExpress.DashboardWin.Bars.ImageLoadBarItem
    Friend WithEvents ImageImportBarItem1 As DevExpress.DashboardWin.Bars.ImageImportBarItem
    Friend WithEvents TextBoxEditTextBarItem1 As DevExpress.DashboardWin.Bars.TextBoxEditTextBarItem
    Friend WithEvents TextBoxInsertFieldBarItem1 As DevExpress.DashboardWin.Bars.TextBoxInsertFieldBarItem
    Friend WithEvents RangeFilterEditDateTimePeriodsBarItem1 As DevExpress.DashboardWin.Bars.RangeFilterEditDateTimePeriodsBarItem
    Friend WithEvents PivotResetLayoutOptionsBarItem1 As DevExpress.DashboardWin.Bars.PivotResetLayoutOptionsBarItem
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents DashboardBarController1 As DevExpress.DashboardWin.Bars.DashboardBarController
    Friend WithEvents InsertGeoPointMapBarItem1 As DevExpress.DashboardWin.Bars.InsertGeoPointMapBarItem
    Friend WithEvents InsertBubbleMapBarItem1 As DevExpress.DashboardWin.Bars.InsertBubbleMapBarItem
    Friend WithEvents InsertPieMapBarItem1 As DevExpress.DashboardWin.Bars.InsertPieMapBarItem
    Friend WithEvents InsertImageBarItem1 As DevExpress.DashboardWin.Bars.InsertImageBarItem
    Friend WithEvents InsertBoundImageBarItem1 As DevExpress.DashboardWin.Bars.InsertBoundImageBarItem
    Friend WithEvents PivotInitialStateBarItem1 As DevExpress.DashboardWin.Bars.PivotInitialStateBarItem
    Friend WithEvents PivotAutoExpandColumnBarItem1 As DevExpress.DashboardWin.Bars.PivotAutoExpandColumnBarItem
    Friend WithEvents PivotAutoExpandRowBarItem1 As DevExpress.DashboardWin.Bars.PivotAutoExpandRowBarItem
    Friend WithEvents MasterFilterBarItem1 As DevExpress.DashboardWin.Bars.MasterFilterBarItem
    Friend WithEvents MultipleValuesMasterFilterBarItem1 As DevExpress.DashboardWin.Bars.MultipleValuesMasterFilterBarItem
    Friend WithEvents DrillDownBarItem1 As DevExpress.DashboardWin.Bars.DrillDownBarItem
    Friend WithEvents GridHorizontalLinesBarItem1 As DevExpress.DashboardWin.Bars.GridHorizontalLinesBarItem
    Friend WithEvents GridVerticalLinesBarItem1 As DevExpress.DashboardWin.Bars.GridVerticalLinesBarItem
    Friend WithEvents GridBandedRowsBarItem1 As DevExpress.DashboardWin.Bars.GridBandedRowsBarItem
    Friend WithEvents GridMergeCellsBarItem1 As DevExpress.DashboardWin.Bars.GridMergeCellsBarItem
    Friend WithEvents GridColumnHeadersBarItem1 As DevExpress.DashboardWin.Bars.GridColumnHeadersBarItem
    Friend WithEvents GridWordWrapBarItem1 As DevExpress.DashboardWin.Bars.GridWordWrapBarItem
    Friend WithEvents GridAutoFitToContentsColumnWidthModeBarItem1 As DevExpress.DashboardWin.Bars.GridAutoFitToContentsColumnWidthModeBarItem
    Friend WithEvents GridAutoFitToGridColumnWidthModeBarItem1 As DevExpress.DashboardWin.Bars.GridAutoFitToGridColumnWidthModeBarItem
    Friend WithEvents ManualGridColumnWidthModeBarItem1 As DevExpress.DashboardWin.Bars.ManualGridColumnWidthModeBarItem
    Friend WithEvents ChartTargetDimensionsArgumentsBarItem1 As DevExpress.DashboardWin.Bars.ChartTargetDimensionsArgumentsBarItem
    Friend WithEvents ChartTargetDimensionsSeriesBarItem1 As DevExpress.DashboardWin.Bars.ChartTargetDimensionsSeriesBarItem
    Friend WithEvents ChartTargetDimensionsPointsBarItem1 As DevExpress.DashboardWin.Bars.ChartTargetDimensionsPointsBarItem
    Friend WithEvents ChartRotateBarItem1 As DevExpress.DashboardWin.Bars.ChartRotateBarItem
    Friend WithEvents ChartXAxisSettingsBarItem1 As DevExpress.DashboardWin.Bars.ChartXAxisSettingsBarItem
    Friend WithEvents ChartYAxisSettingsBarItem1 As DevExpress.DashboardWin.Bars.ChartYAxisSettingsBarItem
    Friend WithEvents ChartShowLegendBarItem1 As DevExpress.DashboardWin.Bars.ChartShowLegendBarItem
    Friend WithEvents UseGlobalColorsBarItem1 As DevExpress.DashboardWin.Bars.UseGlobalColorsBarItem
    Friend WithEvents UseLocalColorsBarItem1 As DevExpress.DashboardWin.Bars.UseLocalColorsBarItem
    Friend WithEvents EditActualColorsBarItem1 As DevExpress.DashboardWin.Bars.EditActualColorsBarItem
    Friend WithEvents ScatterChartRotateBarItem1 As DevExpress.DashboardWin.Bars.ScatterChartRotateBarItem
    Friend WithEvents ScatterChartXAxisSettingsBarItem1 As DevExpress.DashboardWin.Bars.ScatterChartXAxisSettingsBarItem
    Friend WithEvents ScatterChartYAxisSettingsBarItem1 As DevExpress.DashboardWin.Bars.ScatterChartYAxisSettingsBarItem
    Friend WithEvents ScatterChartPointLabelOptionsBarItem1 As DevExpress.DashboardWin.Bars.ScatterChartPointLabelOptionsBarItem
    Friend WithEvents ScatterChartShowLegendBarItem1 As DevExpress.DashboardWin.Bars.ScatterChartShowLegendBarItem
    Friend WithEvents PieTargetDimensionsArgumentsBarItem1 As DevExpress.DashboardWin.Bars.PieTargetDimensionsArgumentsBarItem
    Friend WithEvents PieTargetDimensionsSeriesBarItem1 As DevExpress.DashboardWin.Bars.PieTargetDimensionsSeriesBarItem
    Friend WithEvents PieTargetDimensionsPointsBarItem1 As DevExpress.DashboardWin.Bars.PieTargetDimensionsPointsBarItem
    Friend WithEvents ContentAutoArrangeBarItem1 As DevExpress.DashboardWin.Bars.ContentAutoArrangeBarItem
    Friend WithEvents ContentArrangeInColumnsBarItem1 As DevExpress.DashboardWin.Bars.ContentArrangeInColumnsBarItem
    Friend WithEvents ContentArrangeInRowsBarItem1 As DevExpress.DashboardWin.Bars.ContentArrangeInRowsBarItem
    Friend WithEvents ContentArrangementCountBarItem1 As DevExpress.DashboardWin.Bars.ContentArrangementCountBarItem
    Friend WithEvents PieLabelsDataLabelsBarItem1 As DevExpress.DashboardWin.Bars.PieLabelsDataLabelsBarItem
    Friend WithEvents PieLabelsDataLabelsNoneBarItem1 As DevExpress.DashboardWin.Bars.PieLabelsDataLabelsNoneBarItem
    Friend WithEvents PieLabelsDataLabelArgumentBarItem1 As DevExpress.DashboardWin.Bars.PieLabelsDataLabelArgumentBarItem
    Friend WithEvents PieLabelsDataLabelsValueBarItem1 As DevExpress.DashboardWin.Bars.PieLabelsDataLabelsValueBarItem
    Friend WithEvents PieLabelsDataLabelsArgumentAndValueBarItem1 As DevExpress.DashboardWin.Bars.PieLabelsDataLabelsArgumentAndValueBarItem
    Friend WithEvents PieLabelsDataLabelsPercentBarItem1 As DevExpress.DashboardWin.Bars.PieLabelsDataLabelsPercentBarItem
    Friend WithEvents PieLabelsDataLabelsValueAndPercentBarItem1 As DevExpress.DashboardWin.Bars.PieLabelsDataLabelsValueAndPercentBarItem
    Friend WithEvents PieLabelsDataLabelsArgumentAndPercentBarItem1 As DevExpress.DashboardWin.Bars.PieLabelsDataLabelsArgumentAndPercentBarItem
    Friend WithEvents PieLabelsDataLabelsArgumentValueAndPercentBarItem1 As DevExpress.DashboardWin.Bars.PieLabelsDataLabelsArgumentValueAndPercentBarItem
    Friend WithEvents PieLabelPositionBarItem1 As DevExpress.DashboardWin.Bars.PieLabelPositionBarItem
    Friend WithEvents PieLabelPositionOutsideBarItem1 As DevExpress.DashboardWin.Bars.PieLabelPositionOutsideBarItem
    Friend WithEvents PieLabelPositionInsideBarItem1 As DevExpress.DashboardWin.Bars.PieLabelPositionInsideBarItem
    Friend WithEvents PieTooltipsBarItem1 As DevExpress.DashboardWin.Bars.PieTooltipsBarItem
    Friend WithEvents PieLabelsTooltipsNoneBarItem1 As DevExpress.DashboardWin.Bars.PieLabelsTooltipsNoneBarItem
    Friend WithEvents PieLabelsTooltipsArgumentBarItem1 As DevExpress.DashboardWin.Bars.PieLabelsTooltipsArgumentBarItem
    Friend WithEvents PieLabelsTooltipsValueBarItem1 As DevExpress.DashboardWin.Bars.PieLabelsTooltipsValueBarItem
    Friend WithEvents PieLabelsTooltipsArgumentAndValueBarItem1 As DevExpress.DashboardWin.Bars.PieLabelsTooltipsArgumentAndValueBarItem
    Friend WithEvents PieLabelsTooltipsPercentBarItem1 As DevExpress.DashboardWin.Bars.PieLabelsTooltipsPercentBarItem
    Friend WithEvents PieLabelsTooltipsValueAndPercentBarItem1 As DevExpress.DashboardWin.Bars.PieLabelsTooltipsValueAndPercentBarItem
    Friend WithEvents PieLabelsTooltipsArgumentAndPercentBarItem1 As DevExpress.DashboardWin.Bars.PieLabelsTooltipsArgumentAndPercentBarItem
    Friend WithEvents PieLabelsTooltipsArgumentValueAndPercentBarItem1 As DevExpress.DashboardWin.Bars.PieLabelsTooltipsArgumentValueAndPercentBarItem
    Friend WithEvents PieStylePieBarItem1 As DevExpress.DashboardWin.Bars.PieStylePieBarItem
    Friend WithEvents PieStyleDonutBarItem1 As DevExpress.DashboardWin.Bars.PieStyleDonutBarItem
    Friend WithEvents PieShowCaptionsBarItem1 As DevExpress.DashboardWin.Bars.PieShowCaptionsBarItem
    Friend WithEvents GaugeStyleFullCircularBarItem1 As DevExpress.DashboardWin.Bars.GaugeStyleFullCircularBarItem
    Friend WithEvents GaugeStyleHalfCircularBarItem1 As DevExpress.DashboardWin.Bars.GaugeStyleHalfCircularBarItem
    Friend WithEvents GaugeStyleLeftQuarterCircularBarItem1 As DevExpress.DashboardWin.Bars.GaugeStyleLeftQuarterCircularBarItem
    Friend WithEvents GaugeStyleRightQuarterCircularBarItem1 As DevExpress.DashboardWin.Bars.GaugeStyleRightQuarterCircularBarItem
    Friend WithEvents GaugeStyleThreeForthCircularBarItem1 As DevExpress.DashboardWin.Bars.GaugeStyleThreeForthCircularBarItem
    Friend WithEvents GaugeStyleLinearHorizontalBarItem1 As DevExpress.DashboardWin.Bars.GaugeStyleLinearHorizontalBarItem
    Friend WithEvents GaugeStyleLinearVerticalBarItem1 As DevExpress.DashboardWin.Bars.GaugeStyleLinearVerticalBarItem
    Friend WithEvents GaugeShowCaptionsBarItem1 As DevExpress.DashboardWin.Bars.GaugeShowCaptionsBarItem
    Friend WithEvents MapWorldCountriesBarItem1 As DevExpress.DashboardWin.Bars.MapWorldCountriesBarItem
    Friend WithEvents MapEuropeBarItem1 As DevExpress.DashboardWin.Bars.MapEuropeBarItem
    Friend WithEvents MapAsiaBarItem1 As DevExpress.DashboardWin.Bars.MapAsiaBarItem
    Friend WithEvents MapNorthAmericaBarItem1 As DevExpress.DashboardWin.Bars.MapNorthAmericaBarItem
    Friend WithEvents MapSouthAmericaBarItem1 As DevExpress.DashboardWin.Bars.MapSouthAmericaBarItem
    Friend WithEvents MapAfricaBarItem1 As DevExpress.DashboardWin.Bars.MapAfricaBarItem
    Friend WithEvents MapUSABarItem1 As DevExpress.DashboardWin.Bars.MapUSABarItem
    Friend WithEvents MapCanadaBarItem1 As DevExpress.DashboardWin.Bars.MapCanadaBarItem
    Friend WithEvents MapLockNavigationBarItem1 As DevExpress.DashboardWin.Bars.MapLockNavigationBarItem
    Friend WithEvents ChoroplethMapShapeLabelsAttributeBarItem1 As DevExpress.DashboardWin.Bars.ChoroplethMapShapeLabelsAttributeBarItem
    Friend WithEvents MapShowLegendBarItem1 As DevExpress.DashboardWin.Bars.MapShowLegendBarItem
    Friend WithEvents GeoPointMapClusterizationBarItem1 As DevExpress.DashboardWin.Bars.GeoPointMapClusterizationBarItem
    Friend WithEvents MapShapeTitleAttributeBarItem1 As DevExpress.DashboardWin.Bars.MapShapeTitleAttributeBarItem
    Friend WithEvents ChangeWeightedLegendTypeBarItem1 As DevExpress.DashboardWin.Bars.ChangeWeightedLegendTypeBarItem
    Friend WithEvents WeightedLegendNoneBarItem1 As DevExpress.DashboardWin.Bars.WeightedLegendNoneBarItem
    Friend WithEvents WeightedLegendLinearBarItem1 As DevExpress.DashboardWin.Bars.WeightedLegendLinearBarItem
    Friend WithEvents WeightedLegendNestedBarItem1 As DevExpress.DashboardWin.Bars.WeightedLegendNestedBarItem
    Friend WithEvents PieMapIsWeightedBarItem1 As DevExpress.DashboardWin.Bars.PieMapIsWeightedBarItem
    Friend WithEvents ComboBoxStandardTypeBarItem1 As DevExpress.DashboardWin.Bars.ComboBoxStandardTypeBarItem
    Friend WithEvents ComboBoxCheckedTypeBarItem1 As DevExpress.DashboardWin.Bars.ComboBoxCheckedTypeBarItem
    Friend WithEvents ListBoxCheckedTypeBarItem1 As DevExpress.DashboardWin.Bars.ListBoxCheckedTypeBarItem
    Friend WithEvents ListBoxRadioTypeBarItem1 As DevExpress.DashboardWin.Bars.ListBoxRadioTypeBarItem
    Friend WithEvents FilterElementShowAllValueBarItem1 As DevExpress.DashboardWin.Bars.FilterElementShowAllValueBarItem
    Friend WithEvents FilterElementEnableSearchBarItem1 As DevExpress.DashboardWin.Bars.FilterElementEnableSearchBarItem
    Friend WithEvents TreeViewAutoExpandBarItem1 As DevExpress.DashboardWin.Bars.TreeViewAutoExpandBarItem
    Friend WithEvents ImageSizeModeClipBarItem1 As DevExpress.DashboardWin.Bars.ImageSizeModeClipBarItem
    Friend WithEvents ImageSizeModeStretchBarItem1 As DevExpress.DashboardWin.Bars.ImageSizeModeStretchBarItem
    Friend WithEvents ImageSizeModeSqueezeBarItem1 As DevExpress.DashboardWin.Bars.ImageSizeModeSqueezeBarItem
    Friend WithEvents ImageSizeModeZoomBarItem1 As DevExpress.DashboardWin.Bars.ImageSizeModeZoomBarItem
    Friend WithEvents ImageAlignmentTopLeftBarItem1 As DevExpress.DashboardWin.Bars.ImageAlignmentTopLeftBarItem
    Friend WithEvents ImageAlignmentCenterLeftBarItem1 As DevExpress.DashboardWin.Bars.ImageAlignmentCenterLeftBarItem
    Friend WithEvents ImageAlignmentBottomLeftBarItem1 As DevExpress.DashboardWin.Bars.ImageAlignmentBottomLeftBarItem
    Friend WithEvents ImageAlignmentTopCenterBarItem1 As DevExpress.DashboardWin.Bars.ImageAlignmentTopCenterBarItem
    Friend WithEvents ImageAlignmentCenterCenterBarItem1 As DevExpress.DashboardWin.Bars.ImageAlignmentCenterCenterBarItem
    Friend WithEvents ImageAlignmentBottomCenterBarItem1 As DevExpress.DashboardWin.Bars.ImageAlignmentBottomCenterBarItem
    Friend WithEvents ImageAlignmentTopRightBarItem1 As DevExpress.DashboardWin.Bars.ImageAlignmentTopRightBarItem
    Friend WithEvents ImageAlignmentCenterRightBarItem1 As DevExpress.DashboardWin.Bars.ImageAlignmentCenterRightBarItem
    Friend WithEvents ImageAlignmentBottomRightBarItem1 As DevExpress.DashboardWin.Bars.ImageAlignmentBottomRightBarItem
    Friend WithEvents TreemapSliceAndDiceLayoutAlgorithmBarItem1 As DevExpress.DashboardWin.Bars.TreemapSliceAndDiceLayoutAlgorithmBarItem
    Friend WithEvents TreemapSquarifiedLayoutAlgorithmBarItem1 As DevExpress.DashboardWin.Bars.TreemapSquarifiedLayoutAlgorithmBarItem
    Friend WithEvents TreemapStripedLayoutAlgorithmBarItem1 As DevExpress.DashboardWin.Bars.TreemapStripedLayoutAlgorithmBarItem
    Friend WithEvents TreemapLayoutDirectionBarItem1 As DevExpress.DashboardWin.Bars.TreemapLayoutDirectionBarItem
    Friend WithEvents TreemapBottomLeftToTopRightLayoutDirectionBarItem1 As DevExpress.DashboardWin.Bars.TreemapBottomLeftToTopRightLayoutDirectionBarItem
    Friend WithEvents TreemapBottomRightToTopLeftLayoutDirectionBarItem1 As DevExpress.DashboardWin.Bars.TreemapBottomRightToTopLeftLayoutDirectionBarItem
    Friend WithEvents TreemapTopLeftToBottomRightLayoutDirectionBarItem1 As DevExpress.DashboardWin.Bars.TreemapTopLeftToBottomRightLayoutDirectionBarItem
    Friend WithEvents TreemapTopRightToBottomLeftLayoutDirectionBarItem1 As DevExpress.DashboardWin.Bars.TreemapTopRightToBottomLeftLayoutDirectionBarItem
    Friend WithEvents TreemapTileLabelsBarItem1 As DevExpress.DashboardWin.Bars.TreemapTileLabelsBarItem
    Friend WithEvents TreemapTileLabelsNoneBarItem1 As DevExpress.DashboardWin.Bars.TreemapTileLabelsNoneBarItem
    Friend WithEvents TreemapTileLabelsArgumentBarItem1 As DevExpress.DashboardWin.Bars.TreemapTileLabelsArgumentBarItem
    Friend WithEvents TreemapTileLabelsValueBarItem1 As DevExpress.DashboardWin.Bars.TreemapTileLabelsValueBarItem
    Friend WithEvents TreemapTileLabelsArgumentAndValueBarItem1 As DevExpress.DashboardWin.Bars.TreemapTileLabelsArgumentAndValueBarItem
    Friend WithEvents TreemapTileTooltipsBarItem1 As DevExpress.DashboardWin.Bars.TreemapTileTooltipsBarItem
    Friend WithEvents TreemapTileTooltipsNoneBarItem1 As DevExpress.DashboardWin.Bars.TreemapTileTooltipsNoneBarItem
    Friend WithEvents TreemapTileTooltipsArgumentBarItem1 As DevExpress.DashboardWin.Bars.TreemapTileTooltipsArgumentBarItem
    Friend WithEvents TreemapTileTooltipsValueBarItem1 As DevExpress.DashboardWin.Bars.TreemapTileTooltipsValueBarItem
    Friend WithEvents TreemapTileTooltipsArgumentAndValueBarItem1 As DevExpress.DashboardWin.Bars.TreemapTileTooltipsArgumentAndValueBarItem
    Friend WithEvents TreemapGroupLabelsBarItem1 As DevExpress.DashboardWin.Bars.TreemapGroupLabelsBarItem
    Friend WithEvents TreemapGroupLabelsNoneBarItem1 As DevExpress.DashboardWin.Bars.TreemapGroupLabelsNoneBarItem
    Friend WithEvents TreemapGroupLabelsArgumentBarItem1 As DevExpress.DashboardWin.Bars.TreemapGroupLabelsArgumentBarItem
    Friend WithEvents TreemapGroupLabelsValueBarItem1 As DevExpress.DashboardWin.Bars.TreemapGroupLabelsValueBarItem
    Friend WithEvents TreemapGroupLabelsArgumentAndValueBarItem1 As DevExpress.DashboardWin.Bars.TreemapGroupLabelsArgumentAndValueBarItem
    Friend WithEvents TreemapGroupTooltipsBarItem1 As DevExpress.DashboardWin.Bars.TreemapGroupTooltipsBarItem
    Friend WithEvents TreemapGroupTooltipsNoneBarItem1 As DevExpress.DashboardWin.Bars.TreemapGroupTooltipsNoneBarItem
    Friend WithEvents TreemapGroupTooltipsArgumentBarItem1 As DevExpress.DashboardWin.Bars.TreemapGroupTooltipsArgumentBarItem
    Friend WithEvents TreemapGroupTooltipsValueBarItem1 As DevExpress.DashboardWin.Bars.TreemapGroupTooltipsValueBarItem
    Friend WithEvents TreemapGroupTooltipsArgumentAndValueBarItem1 As DevExpress.DashboardWin.Bars.TreemapGroupTooltipsArgumentAndValueBarItem
    Friend WithEvents GroupMasterFilterBarItem1 As DevExpress.DashboardWin.Bars.GroupMasterFilterBarItem
    Friend WithEvents GroupIgnoreMasterFilterBarItem1 As DevExpress.DashboardWin.Bars.GroupIgnoreMasterFilterBarItem
    Friend WithEvents ShowGroupCaptionBarItem1 As DevExpress.DashboardWin.Bars.ShowGroupCaptionBarItem
    Friend WithEvents EditGroupNamesBarItem1 As DevExpress.DashboardWin.Bars.EditGroupNamesBarItem
    Friend WithEvents TabPageMasterFilterBarItem1 As DevExpress.DashboardWin.Bars.TabPageMasterFilterBarItem
    Friend WithEvents TabPageIgnoreMasterFilterBarItem1 As DevExpress.DashboardWin.Bars.TabPageIgnoreMasterFilterBarItem
    Friend WithEvents ShowTabPageCaptionBarItem1 As DevExpress.DashboardWin.Bars.ShowTabPageCaptionBarItem
    Friend WithEvents EditTabPageNamesBarItem1 As DevExpress.DashboardWin.Bars.EditTabPageNamesBarItem
    Friend WithEvents DisplayItemAsTabPageBarItem1 As DevExpress.DashboardWin.Bars.DisplayItemAsTabPageBarItem
    Friend WithEvents ReorderTabsBarItem1 As DevExpress.DashboardWin.Bars.ReorderTabsBarItem
    Friend WithEvents DateFilterExactTypeBarItem1 As DevExpress.DashboardWin.Bars.DateFilterExactTypeBarItem
    Friend WithEvents DateFilterFromTypeBarItem1 As DevExpress.DashboardWin.Bars.DateFilterFromTypeBarItem
    Friend WithEvents DateFilterToTypeBarItem1 As DevExpress.DashboardWin.Bars.DateFilterToTypeBarItem
    Friend WithEvents DateFilterRangeTypeBarItem1 As DevExpress.DashboardWin.Bars.DateFilterRangeTypeBarItem
    Friend WithEvents DateFilterAutoHeightArrangementModeBarItem1 As DevExpress.DashboardWin.Bars.DateFilterAutoHeightArrangementModeBarItem
    Friend WithEvents DateFilterHorizontalArrangementModeBarItem1 As DevExpress.DashboardWin.Bars.DateFilterHorizontalArrangementModeBarItem
    Friend WithEvents DateFilterVerticalArrangementModeBarItem1 As DevExpress.DashboardWin.Bars.DateFilterVerticalArrangementModeBarItem
    Friend WithEvents DateFilterFarDatePickerLocationBarItem1 As DevExpress.DashboardWin.Bars.DateFilterFarDatePickerLocationBarItem
    Friend WithEvents DateFilterNearDatePickerLocationBarItem1 As DevExpress.DashboardWin.Bars.DateFilterNearDatePickerLocationBarItem
    Friend WithEvents DateFilterHiddenDatePickerLocationBarItem1 As DevExpress.DashboardWin.Bars.DateFilterHiddenDatePickerLocationBarItem
    Friend WithEvents GridFilterRowBarItem1 As DevExpress.DashboardWin.Bars.GridFilterRowBarItem
    Friend WithEvents GridUpdateTotalsBarItem1 As DevExpress.DashboardWin.Bars.GridUpdateTotalsBarItem
    Friend WithEvents InsertComboBoxBarItem1 As DevExpress.DashboardWin.Bars.InsertComboBoxBarItem
    Friend WithEvents InsertListBoxBarItem1 As DevExpress.DashboardWin.Bars.InsertListBoxBarItem
    Friend WithEvents InsertTreeViewBarItem1 As DevExpress.DashboardWin.Bars.InsertTreeViewBarItem
    Friend WithEvents InsertDateFilterBarItem1 As DevExpress.DashboardWin.Bars.InsertDateFilterBarItem
    Friend WithEvents ConvertToPivotBarItem1 As DevExpress.DashboardWin.Bars.ConvertToPivotBarItem
    Friend WithEvents ConvertToGridBarItem1 As DevExpress.DashboardWin.Bars.ConvertToGridBarItem
    Friend WithEvents ConvertToChartBarItem1 As DevExpress.DashboardWin.Bars.ConvertToChartBarItem
    Friend WithEvents ConvertToScatterChartBarItem1 As DevExpress.DashboardWin.Bars.ConvertToScatterChartBarItem
    Friend WithEvents ConvertToPieBarItem1 As DevExpress.DashboardWin.Bars.ConvertToPieBarItem
    Friend WithEvents ConvertToGaugeBarItem1 As DevExpress.DashboardWin.Bars.ConvertToGaugeBarItem
    Friend WithEvents ConvertToCardBarItem1 As DevExpress.DashboardWin.Bars.ConvertToCardBarItem
    Friend WithEvents ConvertToTreemapBarItem1 As DevExpress.DashboardWin.Bars.ConvertToTreemapBarItem
    Friend WithEvents ConvertToChoroplethMapBarItem1 As DevExpress.DashboardWin.Bars.ConvertToChoroplethMapBarItem
    Friend WithEvents ConvertToGeoPointMapBarItem1 As DevExpress.DashboardWin.Bars.ConvertToGeoPointMapBarItem
    Friend WithEvents ConvertToBubbleMapBarItem1 As DevExpress.DashboardWin.Bars.ConvertToBubbleMapBarItem
    Friend WithEvents ConvertToPieMapBarItem1 As DevExpress.DashboardWin.Bars.ConvertToPieMapBarItem
    Friend WithEvents ConvertGeoPointMapBaseBarItem1 As DevExpress.DashboardWin.Bars.ConvertGeoPointMapBaseBarItem
    Friend WithEvents ConvertToRangeFilterBarItem1 As DevExpress.DashboardWin.Bars.ConvertToRangeFilterBarItem
    Friend WithEvents ConvertToComboBoxBarItem1 As DevExpress.DashboardWin.Bars.ConvertToComboBoxBarItem
    Friend WithEvents ConvertToListBoxBarItem1 As DevExpress.DashboardWin.Bars.ConvertToListBoxBarItem
    Friend WithEvents ConvertToTreeViewBarItem1 As DevExpress.DashboardWin.Bars.ConvertToTreeViewBarItem
    Friend WithEvents ConvertToDateFilterBarItem1 As DevExpress.DashboardWin.Bars.ConvertToDateFilterBarItem
    Friend WithEvents ConvertToFilterElementsBaseBarItem1 As DevExpress.DashboardWin.Bars.ConvertToFilterElementsBaseBarItem
    Friend WithEvents ConvertToBoundImageBarItem1 As DevExpress.DashboardWin.Bars.ConvertToBoundImageBarItem
    Friend WithEvents ConvertToTextBoxBarItem1 As DevExpress.DashboardWin.Bars.ConvertToTextBoxBarItem
    Friend WithEvents PivotShowColumnTotalsBarItem1 As DevExpress.DashboardWin.Bars.PivotShowColumnTotalsBarItem
    Friend WithEvents PivotShowRowTotalsBarItem1 As DevExpress.DashboardWin.Bars.PivotShowRowTotalsBarItem
    Friend WithEvents PivotShowTotalsBarItem1 As DevExpress.DashboardWin.Bars.PivotShowTotalsBarItem
    Friend WithEvents PivotShowColumnGrandTotalsBarItem1 As DevExpress.DashboardWin.Bars.PivotShowColumnGrandTotalsBarItem
    Friend WithEvents PivotShowRowGrandTotalsBarItem1 As DevExpress.DashboardWin.Bars.PivotShowRowGrandTotalsBarItem
    Friend WithEvents PivotShowGrandTotalsBarItem1 As DevExpress.DashboardWin.Bars.PivotShowGrandTotalsBarItem
    Friend WithEvents PivotLayoutTypeCompactBarItem1 As DevExpress.DashboardWin.Bars.PivotLayoutTypeCompactBarItem
    Friend WithEvents PivotLayoutTypeTabularBarItem1 As DevExpress.DashboardWin.Bars.PivotLayoutTypeTabularBarItem
    Friend WithEvents PivotLayoutTypeBarItem1 As DevExpress.DashboardWin.Bars.PivotLayoutTypeBarItem
    Friend WithEvents PivotRowTotalsPositionTopBarItem1 As DevExpress.DashboardWin.Bars.PivotRowTotalsPositionTopBarItem
    Friend WithEvents PivotRowTotalsPositionBottomBarItem1 As DevExpress.DashboardWin.Bars.PivotRowTotalsPositionBottomBarItem
    Friend WithEvents PivotRowTotalsPositionBarItem1 As DevExpress.DashboardWin.Bars.PivotRowTotalsPositionBarItem
    Friend WithEvents PivotColumnTotalsPositionNearBarItem1 As DevExpress.DashboardWin.Bars.PivotColumnTotalsPositionNearBarItem
    Friend WithEvents PivotColumnTotalsPositionFarBarItem1 As DevExpress.DashboardWin.Bars.PivotColumnTotalsPositionFarBarItem
    Friend WithEvents PivotColumnTotalsPositionBarItem1 As DevExpress.DashboardWin.Bars.PivotColumnTotalsPositionBarItem
    Friend WithEvents PivotValuesPositionColumnsBarItem1 As DevExpress.DashboardWin.Bars.PivotValuesPositionColumnsBarItem
    Friend WithEvents PivotValuesPositionRowsBarItem1 As DevExpress.DashboardWin.Bars.PivotValuesPositionRowsBarItem
    Friend WithEvents PivotValuesPositionBarItem1 As DevExpress.DashboardWin.Bars.PivotValuesPositionBarItem
    Friend WithEvents GalleryChartLegendPositionItem1 As DevExpress.DashboardWin.Bars.GalleryChartLegendPositionItem
    Friend WithEvents GalleryChartSeriesTypeItem1 As DevExpress.DashboardWin.Bars.GalleryChartSeriesTypeItem
    Friend WithEvents GalleryScatterChartLegendPositionItem1 As DevExpress.DashboardWin.Bars.GalleryScatterChartLegendPositionItem
    Friend WithEvents GalleryRangeFilterSeriesTypeItem1 As DevExpress.DashboardWin.Bars.GalleryRangeFilterSeriesTypeItem
    Friend WithEvents GalleryMapLegendPositionItem1 As DevExpress.DashboardWin.Bars.GalleryMapLegendPositionItem
    Friend WithEvents GalleryWeightedLegendPositionItem1 As DevExpress.DashboardWin.Bars.GalleryWeightedLegendPositionItem
    Friend WithEvents DashboardDesigner1 As DevExpress.DashboardWin.DashboardDesigner
    Friend WithEvents TextBoxEditorBarController1 As DevExpress.DashboardWin.Bars.TextBoxEditorBarController
    Friend WithEvents UndoItem1 As DevExpress.XtraRichEdit.UI.UndoItem
    Friend WithEvents RedoItem1 As DevExpress.XtraRichEdit.UI.RedoItem
    Friend WithEvents FileOpenItem1 As DevExpress.XtraRichEdit.UI.FileOpenItem
    Friend WithEvents PasteItem1 As DevExpress.XtraRichEdit.UI.PasteItem
    Friend WithEvents CutItem1 As DevExpress.XtraRichEdit.UI.CutItem
    Friend WithEvents CopyItem1 As DevExpress.XtraRichEdit.UI.CopyItem
    Friend WithEvents PasteSpecialItem1 As DevExpress.XtraRichEdit.UI.PasteSpecialItem
    Friend WithEvents ChangeFontNameItem1 As DevExpress.XtraRichEdit.UI.ChangeFontNameItem
    Friend WithEvents ChangeFontSizeItem1 As DevExpress.XtraRichEdit.UI.ChangeFontSizeItem
    Friend WithEvents FontSizeIncreaseItem1 As DevExpress.XtraRichEdit.UI.FontSizeIncreaseItem
    Friend WithEvents FontSizeDecreaseItem1 As DevExpress.XtraRichEdit.UI.FontSizeDecreaseItem
    Friend WithEvents ToggleFontBoldItem1 As DevExpress.XtraRichEdit.UI.ToggleFontBoldItem
    Friend WithEvents ToggleFontItalicItem1 As DevExpress.XtraRichEdit.UI.ToggleFontItalicItem
    Friend WithEvents ToggleFontUnderlineItem1 As DevExpress.XtraRichEdit.UI.ToggleFontUnderlineItem
    Friend WithEvents ToggleFontDoubleUnderlineItem1 As DevExpress.XtraRichEdit.UI.ToggleFontDoubleUnderlineItem
    Friend WithEvents ToggleFontStrikeoutItem1 As DevExpress.XtraRichEdit.UI.ToggleFontStrikeoutItem
    Friend WithEvents ToggleFontDoubleStrikeoutItem1 As DevExpress.XtraRichEdit.UI.ToggleFontDoubleStrikeoutItem
    Friend WithEvents ToggleFontSuperscriptItem1 As DevExpress.XtraRichEdit.UI.ToggleFontSuperscriptItem
    Friend WithEvents ToggleFontSubscriptItem1 As DevExpress.XtraRichEdit.UI.ToggleFontSubscriptItem
    Friend WithEvents ChangeFontColorItem1 As DevExpress.XtraRichEdit.UI.ChangeFontColorItem
    Friend WithEvents ChangeFontHighlightColorItem1 As DevExpress.XtraRichEdit.UI.ChangeFontHighlightColorItem
    Friend WithEvents ChangeTextCaseItem1 As DevExpress.XtraRichEdit.UI.ChangeTextCaseItem
    Friend WithEvents MakeTextUpperCaseItem1 As DevExpress.XtraRichEdit.UI.MakeTextUpperCaseItem
    Friend WithEvents MakeTextLowerCaseItem1 As DevExpress.XtraRichEdit.UI.MakeTextLowerCaseItem
    Friend WithEvents CapitalizeEachWordCaseItem1 As DevExpress.XtraRichEdit.UI.CapitalizeEachWordCaseItem
    Friend WithEvents ToggleTextCaseItem1 As DevExpress.XtraRichEdit.UI.ToggleTextCaseItem
    Friend WithEvents ClearFormattingItem1 As DevExpress.XtraRichEdit.UI.ClearFormattingItem
    Friend WithEvents ToggleBulletedListItem1 As DevExpress.XtraRichEdit.UI.ToggleBulletedListItem
    Friend WithEvents ToggleNumberingListItem1 As DevExpress.XtraRichEdit.UI.ToggleNumberingListItem
    Friend WithEvents ToggleMultiLevelListItem1 As DevExpress.XtraRichEdit.UI.ToggleMultiLevelListItem
    Friend WithEvents DecreaseIndentItem1 As DevExpress.XtraRichEdit.UI.DecreaseIndentItem
    Friend WithEvents IncreaseIndentItem1 As DevExpress.XtraRichEdit.UI.IncreaseIndentItem
    Friend WithEvents ToggleParagraphLeftToRightItem1 As DevExpress.XtraRichEdit.UI.ToggleParagraphLeftToRightItem
    Friend WithEvents ToggleParagraphRightToLeftItem1 As DevExpress.XtraRichEdit.UI.ToggleParagraphRightToLeftItem
    Friend WithEvents ToggleParagraphAlignmentLeftItem1 As DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentLeftItem
    Friend WithEvents ToggleParagraphAlignmentCenterItem1 As DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentCenterItem
    Friend WithEvents ToggleParagraphAlignmentRightItem1 As DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentRightItem
    Friend WithEvents ToggleParagraphAlignmentJustifyItem1 As DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentJustifyItem
    Friend WithEvents ToggleShowWhitespaceItem1 As DevExpress.XtraRichEdit.UI.ToggleShowWhitespaceItem
    Friend WithEvents ChangeParagraphLineSpacingItem1 As DevExpress.XtraRichEdit.UI.ChangeParagraphLineSpacingItem
    Friend WithEvents SetSingleParagraphSpacingItem1 As DevExpress.XtraRichEdit.UI.SetSingleParagraphSpacingItem
    Friend WithEvents SetSesquialteralParagraphSpacingItem1 As DevExpress.XtraRichEdit.UI.SetSesquialteralParagraphSpacingItem
    Friend WithEvents SetDoubleParagraphSpacingItem1 As DevExpress.XtraRichEdit.UI.SetDoubleParagraphSpacingItem
    Friend WithEvents ShowLineSpacingFormItem1 As DevExpress.XtraRichEdit.UI.ShowLineSpacingFormItem
    Friend WithEvents AddSpacingBeforeParagraphItem1 As DevExpress.XtraRichEdit.UI.AddSpacingBeforeParagraphItem
    Friend WithEvents RemoveSpacingBeforeParagraphItem1 As DevExpress.XtraRichEdit.UI.RemoveSpacingBeforeParagraphItem
    Friend WithEvents AddSpacingAfterParagraphItem1 As DevExpress.XtraRichEdit.UI.AddSpacingAfterParagraphItem
    Friend WithEvents RemoveSpacingAfterParagraphItem1 As DevExpress.XtraRichEdit.UI.RemoveSpacingAfterParagraphItem
    Friend WithEvents ChangeParagraphBackColorItem1 As DevExpress.XtraRichEdit.UI.ChangeParagraphBackColorItem
    Friend WithEvents GalleryChangeStyleItem1 As DevExpress.XtraRichEdit.UI.GalleryChangeStyleItem
    Friend WithEvents FindItem1 As DevExpress.XtraRichEdit.UI.FindItem
    Friend WithEvents ReplaceItem1 As DevExpress.XtraRichEdit.UI.ReplaceItem
    Friend WithEvents InsertTableItem1 As DevExpress.XtraRichEdit.UI.InsertTableItem
    Friend WithEvents InsertFloatingPictureItem1 As DevExpress.XtraRichEdit.UI.InsertFloatingPictureItem
    Friend WithEvents InsertBookmarkItem1 As DevExpress.XtraRichEdit.UI.InsertBookmarkItem
    Friend WithEvents InsertHyperlinkItem1 As DevExpress.XtraRichEdit.UI.InsertHyperlinkItem
    Friend WithEvents InsertSymbolItem1 As DevExpress.XtraRichEdit.UI.InsertSymbolItem
    Friend WithEvents ChangePageColorItem1 As DevExpress.XtraRichEdit.UI.ChangePageColorItem
    Friend WithEvents ToggleFirstRowItem1 As DevExpress.XtraRichEdit.UI.ToggleFirstRowItem
    Friend WithEvents ToggleLastRowItem1 As DevExpress.XtraRichEdit.UI.ToggleLastRowItem
    Friend WithEvents ToggleBandedRowsItem1 As DevExpress.XtraRichEdit.UI.ToggleBandedRowsItem
    Friend WithEvents ToggleFirstColumnItem1 As DevExpress.XtraRichEdit.UI.ToggleFirstColumnItem
    Friend WithEvents ToggleLastColumnItem1 As DevExpress.XtraRichEdit.UI.ToggleLastColumnItem
    Friend WithEvents ToggleBandedColumnsItem1 As DevExpress.XtraRichEdit.UI.ToggleBandedColumnsItem
    Friend WithEvents GalleryChangeTableStyleItem1 As DevExpress.XtraRichEdit.UI.GalleryChangeTableStyleItem
    Friend WithEvents ChangeTableBorderLineStyleItem1 As DevExpress.XtraRichEdit.UI.ChangeTableBorderLineStyleItem
    Friend WithEvents ChangeTableBorderLineWeightItem1 As DevExpress.XtraRichEdit.UI.ChangeTableBorderLineWeightItem
    Friend WithEvents ChangeTableBorderColorItem1 As DevExpress.XtraRichEdit.UI.ChangeTableBorderColorItem
    Friend WithEvents ChangeTableBordersItem1 As DevExpress.XtraRichEdit.UI.ChangeTableBordersItem
    Friend WithEvents ToggleTableCellsBottomBorderItem1 As DevExpress.XtraRichEdit.UI.ToggleTableCellsBottomBorderItem
    Friend WithEvents ToggleTableCellsTopBorderItem1 As DevExpress.XtraRichEdit.UI.ToggleTableCellsTopBorderItem
    Friend WithEvents ToggleTableCellsLeftBorderItem1 As DevExpress.XtraRichEdit.UI.ToggleTableCellsLeftBorderItem
    Friend WithEvents ToggleTableCellsRightBorderItem1 As DevExpress.XtraRichEdit.UI.ToggleTableCellsRightBorderItem
    Friend WithEvents ResetTableCellsAllBordersItem1 As DevExpress.XtraRichEdit.UI.ResetTableCellsAllBordersItem
    Friend WithEvents ToggleTableCellsAllBordersItem1 As DevExpress.XtraRichEdit.UI.ToggleTableCellsAllBordersItem
    Friend WithEvents ToggleTableCellsOutsideBorderItem1 As DevExpress.XtraRichEdit.UI.ToggleTableCellsOutsideBorderItem
    Friend WithEvents ToggleTableCellsInsideBorderItem1 As DevExpress.XtraRichEdit.UI.ToggleTableCellsInsideBorderItem
    Friend WithEvents ToggleTableCellsInsideHorizontalBorderItem1 As DevExpress.XtraRichEdit.UI.ToggleTableCellsInsideHorizontalBorderItem
    Friend WithEvents ToggleTableCellsInsideVerticalBorderItem1 As DevExpress.XtraRichEdit.UI.ToggleTableCellsInsideVerticalBorderItem
    Friend WithEvents ToggleShowTableGridLinesItem1 As DevExpress.XtraRichEdit.UI.ToggleShowTableGridLinesItem
    Friend WithEvents ChangeTableCellsShadingItem1 As DevExpress.XtraRichEdit.UI.ChangeTableCellsShadingItem
    Friend WithEvents SelectTableElementsItem1 As DevExpress.XtraRichEdit.UI.SelectTableElementsItem
    Friend WithEvents SelectTableCellItem1 As DevExpress.XtraRichEdit.UI.SelectTableCellItem
    Friend WithEvents SelectTableColumnItem1 As DevExpress.XtraRichEdit.UI.SelectTableColumnItem
    Friend WithEvents SelectTableRowItem1 As DevExpress.XtraRichEdit.UI.SelectTableRowItem
    Friend WithEvents SelectTableItem1 As DevExpress.XtraRichEdit.UI.SelectTableItem
    Friend WithEvents ShowTablePropertiesFormItem1 As DevExpress.XtraRichEdit.UI.ShowTablePropertiesFormItem
    Friend WithEvents DeleteTableElementsItem1 As DevExpress.XtraRichEdit.UI.DeleteTableElementsItem
    Friend WithEvents ShowDeleteTableCellsFormItem1 As DevExpress.XtraRichEdit.UI.ShowDeleteTableCellsFormItem
    Friend WithEvents DeleteTableColumnsItem1 As DevExpress.XtraRichEdit.UI.DeleteTableColumnsItem
    Friend WithEvents DeleteTableRowsItem1 As DevExpress.XtraRichEdit.UI.DeleteTableRowsItem
    Friend WithEvents DeleteTableItem1 As DevExpress.XtraRichEdit.UI.DeleteTableItem
    Friend WithEvents InsertTableRowAboveItem1 As DevExpress.XtraRichEdit.UI.InsertTableRowAboveItem
    Friend WithEvents InsertTableRowBelowItem1 As DevExpress.XtraRichEdit.UI.InsertTableRowBelowItem
    Friend WithEvents InsertTableColumnToLeftItem1 As DevExpress.XtraRichEdit.UI.InsertTableColumnToLeftItem
    Friend WithEvents InsertTableColumnToRightItem1 As DevExpress.XtraRichEdit.UI.InsertTableColumnToRightItem
    Friend WithEvents MergeTableCellsItem1 As DevExpress.XtraRichEdit.UI.MergeTableCellsItem
    Friend WithEvents ShowSplitTableCellsForm1 As DevExpress.XtraRichEdit.UI.ShowSplitTableCellsForm
    Friend WithEvents SplitTableItem1 As DevExpress.XtraRichEdit.UI.SplitTableItem
    Friend WithEvents ToggleTableAutoFitItem1 As DevExpress.XtraRichEdit.UI.ToggleTableAutoFitItem
    Friend WithEvents ToggleTableAutoFitContentsItem1 As DevExpress.XtraRichEdit.UI.ToggleTableAutoFitContentsItem
    Friend WithEvents ToggleTableAutoFitWindowItem1 As DevExpress.XtraRichEdit.UI.ToggleTableAutoFitWindowItem
    Friend WithEvents ToggleTableFixedColumnWidthItem1 As DevExpress.XtraRichEdit.UI.ToggleTableFixedColumnWidthItem
    Friend WithEvents ToggleTableCellsTopLeftAlignmentItem1 As DevExpress.XtraRichEdit.UI.ToggleTableCellsTopLeftAlignmentItem
    Friend WithEvents ToggleTableCellsMiddleLeftAlignmentItem1 As DevExpress.XtraRichEdit.UI.ToggleTableCellsMiddleLeftAlignmentItem
    Friend WithEvents ToggleTableCellsBottomLeftAlignmentItem1 As DevExpress.XtraRichEdit.UI.ToggleTableCellsBottomLeftAlignmentItem
    Friend WithEvents ToggleTableCellsTopCenterAlignmentItem1 As DevExpress.XtraRichEdit.UI.ToggleTableCellsTopCenterAlignmentItem
    Friend WithEvents ToggleTableCellsMiddleCenterAlignmentItem1 As DevExpress.XtraRichEdit.UI.ToggleTableCellsMiddleCenterAlignmentItem
    Friend WithEvents ToggleTableCellsBottomCenterAlignmentItem1 As DevExpress.XtraRichEdit.UI.ToggleTableCellsBottomCenterAlignmentItem
    Friend WithEvents ToggleTableCellsTopRightAlignmentItem1 As DevExpress.XtraRichEdit.UI.ToggleTableCellsTopRightAlignmentItem
    Friend WithEvents ToggleTableCellsMiddleRightAlignmentItem1 As DevExpress.XtraRichEdit.UI.ToggleTableCellsMiddleRightAlignmentItem
    Friend WithEvents ToggleTableCellsBottomRightAlignmentItem1 As DevExpress.XtraRichEdit.UI.ToggleTableCellsBottomRightAlignmentItem
    Friend WithEvents ShowTableOptionsFormItem1 As DevExpress.XtraRichEdit.UI.ShowTableOptionsFormItem
    Friend WithEvents ChangeFloatingObjectFillColorItem1 As DevExpress.XtraRichEdit.UI.ChangeFloatingObjectFillColorItem
    Friend WithEvents ChangeFloatingObjectOutlineColorItem1 As DevExpress.XtraRichEdit.UI.ChangeFloatingObjectOutlineColorItem
    Friend WithEvents ChangeFloatingObjectOutlineWeightItem1 As DevExpress.XtraRichEdit.UI.ChangeFloatingObjectOutlineWeightItem
    Friend WithEvents ChangeFloatingObjectTextWrapTypeItem1 As DevExpress.XtraRichEdit.UI.ChangeFloatingObjectTextWrapTypeItem
    Friend WithEvents SetFloatingObjectInlineTextWrapTypeItem1 As DevExpress.XtraRichEdit.UI.SetFloatingObjectInlineTextWrapTypeItem
    Friend WithEvents SetFloatingObjectSquareTextWrapTypeItem1 As DevExpress.XtraRichEdit.UI.SetFloatingObjectSquareTextWrapTypeItem
    Friend WithEvents SetFloatingObjectTightTextWrapTypeItem1 As DevExpress.XtraRichEdit.UI.SetFloatingObjectTightTextWrapTypeItem
    Friend WithEvents SetFloatingObjectThroughTextWrapTypeItem1 As DevExpress.XtraRichEdit.UI.SetFloatingObjectThroughTextWrapTypeItem
    Friend WithEvents SetFloatingObjectTopAndBottomTextWrapTypeItem1 As DevExpress.XtraRichEdit.UI.SetFloatingObjectTopAndBottomTextWrapTypeItem
    Friend WithEvents SetFloatingObjectBehindTextWrapTypeItem1 As DevExpress.XtraRichEdit.UI.SetFloatingObjectBehindTextWrapTypeItem
    Friend WithEvents SetFloatingObjectInFrontOfTextWrapTypeItem1 As DevExpress.XtraRichEdit.UI.SetFloatingObjectInFrontOfTextWrapTypeItem
    Friend WithEvents ChangeFloatingObjectAlignmentItem1 As DevExpress.XtraRichEdit.UI.ChangeFloatingObjectAlignmentItem
    Friend WithEvents SetFloatingObjectTopLeftAlignmentItem1 As DevExpress.XtraRichEdit.UI.SetFloatingObjectTopLeftAlignmentItem
    Friend WithEvents SetFloatingObjectTopCenterAlignmentItem1 As DevExpress.XtraRichEdit.UI.SetFloatingObjectTopCenterAlignmentItem
    Friend WithEvents SetFloatingObjectTopRightAlignmentItem1 As DevExpress.XtraRichEdit.UI.SetFloatingObjectTopRightAlignmentItem
    Friend WithEvents SetFloatingObjectMiddleLeftAlignmentItem1 As DevExpress.XtraRichEdit.UI.SetFloatingObjectMiddleLeftAlignmentItem
    Friend WithEvents SetFloatingObjectMiddleCenterAlignmentItem1 As DevExpress.XtraRichEdit.UI.SetFloatingObjectMiddleCenterAlignmentItem
    Friend WithEvents SetFloatingObjectMiddleRightAlignmentItem1 As DevExpress.XtraRichEdit.UI.SetFloatingObjectMiddleRightAlignmentItem
    Friend WithEvents SetFloatingObjectBottomLeftAlignmentItem1 As DevExpress.XtraRichEdit.UI.SetFloatingObjectBottomLeftAlignmentItem
    Friend WithEvents SetFloatingObjectBottomCenterAlignmentItem1 As DevExpress.XtraRichEdit.UI.SetFloatingObjectBottomCenterAlignmentItem
    Friend WithEvents SetFloatingObjectBottomRightAlignmentItem1 As DevExpress.XtraRichEdit.UI.SetFloatingObjectBottomRightAlignmentItem
    Friend WithEvents FloatingObjectBringForwardSubItem1 As DevExpress.XtraRichEdit.UI.FloatingObjectBringForwardSubItem
    Friend WithEvents FloatingObjectBringForwardItem1 As DevExpress.XtraRichEdit.UI.FloatingObjectBringForwardItem
    Friend WithEvents FloatingObjectBringToFrontItem1 As DevExpress.XtraRichEdit.UI.FloatingObjectBringToFrontItem
    Friend WithEvents FloatingObjectBringInFrontOfTextItem1 As DevExpress.XtraRichEdit.UI.FloatingObjectBringInFrontOfTextItem
    Friend WithEvents FloatingObjectSendBackwardSubItem1 As DevExpress.XtraRichEdit.UI.FloatingObjectSendBackwardSubItem
    Friend WithEvents FloatingObjectSendBackwardItem1 As DevExpress.XtraRichEdit.UI.FloatingObjectSendBackwardItem
    Friend WithEvents FloatingObjectSendToBackItem1 As DevExpress.XtraRichEdit.UI.FloatingObjectSendToBackItem
    Friend WithEvents FloatingObjectSendBehindTextItem1 As DevExpress.XtraRichEdit.UI.FloatingObjectSendBehindTextItem
    Friend WithEvents RtlToggleBulletedListItem1 As DevExpress.XtraRichEdit.UI.RtlToggleBulletedListItem
    Friend WithEvents RtlToggleNumberingListItem1 As DevExpress.XtraRichEdit.UI.RtlToggleNumberingListItem
    Friend WithEvents RtlToggleMultiLevelListItem1 As DevExpress.XtraRichEdit.UI.RtlToggleMultiLevelListItem
    Friend WithEvents RtlDecreaseIndentItem1 As DevExpress.XtraRichEdit.UI.RtlDecreaseIndentItem
    Friend WithEvents RtlIncreaseIndentItem1 As DevExpress.XtraRichEdit.UI.RtlIncreaseIndentItem
    Friend WithEvents ToggleParagraphAlignmentArabicJustifyItem1 As DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentArabicJustifyItem
    Friend WithEvents ToggleParagraphAlignmentJustifyLowItem1 As DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentJustifyLowItem
    Friend WithEvents ToggleParagraphAlignmentJustifyMediumItem1 As DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentJustifyMediumItem
    Friend WithEvents ToggleParagraphAlignmentJustifyHighItem1 As DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentJustifyHighItem
    Friend WithEvents ToggleParagraphAlignmentArabicJustifyGroupItem1 As DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentArabicJustifyGroupItem
    Friend WithEvents ToggleParagraphAlignmentDistributeItem1 As DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentDistributeItem
    Friend WithEvents ToggleParagraphAlignmentThaiDistributeItem1 As DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentThaiDistributeItem
    Friend WithEvents WatermarkItem1 As DevExpress.XtraRichEdit.UI.WatermarkItem
    Friend WithEvents DeleteWatermarkItem1 As DevExpress.XtraRichEdit.UI.DeleteWatermarkItem
    Friend WithEvents DashboardBackstageViewControl1 As DevExpress.DashboardWin.Bars.DashboardBackstageViewControl
    Friend WithEvents DashboardBarAndDockingController1 As DevExpress.DashboardWin.Native.DashboardBarAndDockingController
    Friend WithEvents BackstageViewClientControl1 As DevExpress.XtraBars.Ribbon.BackstageViewClientControl
    Friend WithEvents RepositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents RepositoryItemFontEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemFontEdit
    Friend WithEvents RepositoryItemRichEditFontSizeEdit1 As DevExpress.XtraRichEdit.Design.RepositoryItemRichEditFontSizeEdit
    Friend WithEvents RepositoryItemBorderLineStyle1 As DevExpress.XtraRichEdit.Forms.Design.RepositoryItemBorderLineStyle
    Friend WithEvents RepositoryItemBorderLineWeight1 As DevExpress.XtraRichEdit.Forms.Design.RepositoryItemBorderLineWeight
    Friend WithEvents RepositoryItemFloatingObjectOutlineWeight1 As DevExpress.XtraRichEdit.Forms.Design.RepositoryItemFloatingObjectOutlineWeight
    Friend WithEvents DashboardBackstageNewButton1 As DevExpress.DashboardWin.Bars.DashboardBackstageNewButton
    Friend WithEvents DashboardBackstageOpenButton1 As DevExpress.DashboardWin.Bars.DashboardBackstageOpenButton
    Friend WithEvents DashboardBackstageSaveButton1 As DevExpress.DashboardWin.Bars.DashboardBackstageSaveButton
    Friend WithEvents DashboardBackstageSaveAsButton1 As DevExpress.DashboardWin.Bars.DashboardBackstageSaveAsButton
    Friend WithEvents BarButtonGroup1 As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents BarButtonGroup2 As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents BarButtonGroup3 As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents BarButtonGroup4 As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents BarButtonGroup5 As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents BarButtonGroup6 As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents BarButtonGroup7 As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents PivotToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.PivotToolsRibbonPageCategory
    Friend WithEvents DataRibbonPage1 As DevExpress.DashboardWin.Bars.DataRibbonPage
    Friend WithEvents DashboardItemDesignRibbonPage1 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents FilteringRibbonPageGroup1 As DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup
    Friend WithEvents InteractivitySettingsRibbonPageGroup1 As DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup
    Friend WithEvents CommonItemDesignRibbonPageGroup1 As DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup
    Friend WithEvents PivotInitialStateRibbonPageGroup1 As DevExpress.DashboardWin.Bars.PivotInitialStateRibbonPageGroup
    Friend WithEvents PivotLayoutRibbonPageGroup1 As DevExpress.DashboardWin.Bars.PivotLayoutRibbonPageGroup
    Friend WithEvents GridToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.GridToolsRibbonPageCategory
    Friend WithEvents DataRibbonPage2 As DevExpress.DashboardWin.Bars.DataRibbonPage
    Friend WithEvents DashboardItemDesignRibbonPage2 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents FilteringRibbonPageGroup2 As DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup
    Friend WithEvents MasterFilterRibbonPageGroup1 As DevExpress.DashboardWin.Bars.MasterFilterRibbonPageGroup
    Friend WithEvents InteractivitySettingsRibbonPageGroup2 As DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup
    Friend WithEvents CommonItemDesignRibbonPageGroup2 As DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup
    Friend WithEvents GridStyleRibbonPageGroup1 As DevExpress.DashboardWin.Bars.GridStyleRibbonPageGroup
    Friend WithEvents GridLayoutRibbonPageGroup1 As DevExpress.DashboardWin.Bars.GridLayoutRibbonPageGroup
    Friend WithEvents GridColumnWidthModeRibbonPageGroup1 As DevExpress.DashboardWin.Bars.GridColumnWidthModeRibbonPageGroup
    Friend WithEvents GridFilterRibbonPageGroup1 As DevExpress.DashboardWin.Bars.GridFilterRibbonPageGroup
    Friend WithEvents ChartToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.ChartToolsRibbonPageCategory
    Friend WithEvents DataRibbonPage3 As DevExpress.DashboardWin.Bars.DataRibbonPage
    Friend WithEvents DashboardItemDesignRibbonPage3 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents FilteringRibbonPageGroup3 As DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup
    Friend WithEvents MasterFilterRibbonPageGroup2 As DevExpress.DashboardWin.Bars.MasterFilterRibbonPageGroup
    Friend WithEvents InteractivitySettingsRibbonPageGroup3 As DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup
    Friend WithEvents TargetDimensionsRibbonPageGroup1 As DevExpress.DashboardWin.Bars.TargetDimensionsRibbonPageGroup
    Friend WithEvents CommonItemDesignRibbonPageGroup3 As DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup
    Friend WithEvents ChartLayoutPageGroup1 As DevExpress.DashboardWin.Bars.ChartLayoutPageGroup
    Friend WithEvents ChartLegendPositionPageGroup1 As DevExpress.DashboardWin.Bars.ChartLegendPositionPageGroup
    Friend WithEvents ChartStylePageGroup1 As DevExpress.DashboardWin.Bars.ChartStylePageGroup
    Friend WithEvents ColoringOptionsRibbonPageGroup1 As DevExpress.DashboardWin.Bars.ColoringOptionsRibbonPageGroup
    Friend WithEvents ScatterChartToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.ScatterChartToolsRibbonPageCategory
    Friend WithEvents DataRibbonPage4 As DevExpress.DashboardWin.Bars.DataRibbonPage
    Friend WithEvents DashboardItemDesignRibbonPage4 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents FilteringRibbonPageGroup4 As DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup
    Friend WithEvents MasterFilterRibbonPageGroup3 As DevExpress.DashboardWin.Bars.MasterFilterRibbonPageGroup
    Friend WithEvents InteractivitySettingsRibbonPageGroup4 As DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup
    Friend WithEvents CommonItemDesignRibbonPageGroup4 As DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup
    Friend WithEvents ScatterChartLayoutPageGroup1 As DevExpress.DashboardWin.Bars.ScatterChartLayoutPageGroup
    Friend WithEvents ScatterChartPointLabelPageGroup1 As DevExpress.DashboardWin.Bars.ScatterChartPointLabelPageGroup
    Friend WithEvents ScatterChartLegendPositionPageGroup1 As DevExpress.DashboardWin.Bars.ScatterChartLegendPositionPageGroup
    Friend WithEvents ColoringOptionsRibbonPageGroup2 As DevExpress.DashboardWin.Bars.ColoringOptionsRibbonPageGroup
    Friend WithEvents PiesToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.PiesToolsRibbonPageCategory
    Friend WithEvents DataRibbonPage5 As DevExpress.DashboardWin.Bars.DataRibbonPage
    Friend WithEvents DashboardItemDesignRibbonPage5 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents FilteringRibbonPageGroup5 As DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup
    Friend WithEvents MasterFilterRibbonPageGroup4 As DevExpress.DashboardWin.Bars.MasterFilterRibbonPageGroup
    Friend WithEvents InteractivitySettingsRibbonPageGroup5 As DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup
    Friend WithEvents TargetDimensionsRibbonPageGroup2 As DevExpress.DashboardWin.Bars.TargetDimensionsRibbonPageGroup
    Friend WithEvents CommonItemDesignRibbonPageGroup5 As DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup
    Friend WithEvents ContentArrangementRibbonPageGroup1 As DevExpress.DashboardWin.Bars.ContentArrangementRibbonPageGroup
    Friend WithEvents PieLabelsRibbonPageGroup1 As DevExpress.DashboardWin.Bars.PieLabelsRibbonPageGroup
    Friend WithEvents PieStyleRibbonPageGroup1 As DevExpress.DashboardWin.Bars.PieStyleRibbonPageGroup
    Friend WithEvents ColoringOptionsRibbonPageGroup3 As DevExpress.DashboardWin.Bars.ColoringOptionsRibbonPageGroup
    Friend WithEvents GaugesToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.GaugesToolsRibbonPageCategory
    Friend WithEvents DataRibbonPage6 As DevExpress.DashboardWin.Bars.DataRibbonPage
    Friend WithEvents DashboardItemDesignRibbonPage6 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents FilteringRibbonPageGroup6 As DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup
    Friend WithEvents MasterFilterRibbonPageGroup5 As DevExpress.DashboardWin.Bars.MasterFilterRibbonPageGroup
    Friend WithEvents InteractivitySettingsRibbonPageGroup6 As DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup
    Friend WithEvents CommonItemDesignRibbonPageGroup6 As DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup
    Friend WithEvents ContentArrangementRibbonPageGroup2 As DevExpress.DashboardWin.Bars.ContentArrangementRibbonPageGroup
    Friend WithEvents GaugeStyleRibbonPageGroup1 As DevExpress.DashboardWin.Bars.GaugeStyleRibbonPageGroup
    Friend WithEvents GaugesLabelsRibbonPageGroup1 As DevExpress.DashboardWin.Bars.GaugesLabelsRibbonPageGroup
    Friend WithEvents CardsToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.CardsToolsRibbonPageCategory
    Friend WithEvents DataRibbonPage7 As DevExpress.DashboardWin.Bars.DataRibbonPage
    Friend WithEvents DashboardItemDesignRibbonPage7 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents FilteringRibbonPageGroup7 As DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup
    Friend WithEvents MasterFilterRibbonPageGroup6 As DevExpress.DashboardWin.Bars.MasterFilterRibbonPageGroup
    Friend WithEvents InteractivitySettingsRibbonPageGroup7 As DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup
    Friend WithEvents CommonItemDesignRibbonPageGroup7 As DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup
    Friend WithEvents ContentArrangementRibbonPageGroup3 As DevExpress.DashboardWin.Bars.ContentArrangementRibbonPageGroup
    Friend WithEvents RangeFilterToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.RangeFilterToolsRibbonPageCategory
    Friend WithEvents DataRibbonPage8 As DevExpress.DashboardWin.Bars.DataRibbonPage
    Friend WithEvents DashboardItemDesignRibbonPage8 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents FilteringRibbonPageGroup8 As DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup
    Friend WithEvents InteractivitySettingsRibbonPageGroup8 As DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup
    Friend WithEvents CommonItemDesignRibbonPageGroup8 As DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup
    Friend WithEvents RangeFilterSeriesTypeRibbonPageGroup1 As DevExpress.DashboardWin.Bars.RangeFilterSeriesTypeRibbonPageGroup
    Friend WithEvents RangeFilterInteractivityRibbonPageGroup1 As DevExpress.DashboardWin.Bars.RangeFilterInteractivityRibbonPageGroup
    Friend WithEvents ColoringOptionsRibbonPageGroup4 As DevExpress.DashboardWin.Bars.ColoringOptionsRibbonPageGroup
    Friend WithEvents ChoroplethMapToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.ChoroplethMapToolsRibbonPageCategory
    Friend WithEvents DataRibbonPage9 As DevExpress.DashboardWin.Bars.DataRibbonPage
    Friend WithEvents DashboardItemDesignRibbonPage9 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents FilteringRibbonPageGroup9 As DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup
    Friend WithEvents MasterFilterRibbonPageGroup7 As DevExpress.DashboardWin.Bars.MasterFilterRibbonPageGroup
    Friend WithEvents InteractivitySettingsRibbonPageGroup9 As DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup
    Friend WithEvents CommonItemDesignRibbonPageGroup9 As DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup
    Friend WithEvents MapShapefileRibbonPageGroup1 As DevExpress.DashboardWin.Bars.MapShapefileRibbonPageGroup
    Friend WithEvents MapNavigationPageGroup1 As DevExpress.DashboardWin.Bars.MapNavigationPageGroup
    Friend WithEvents MapShapeLabelsAttributePageGroup1 As DevExpress.DashboardWin.Bars.MapShapeLabelsAttributePageGroup
    Friend WithEvents MapLegendPositionPageGroup1 As DevExpress.DashboardWin.Bars.MapLegendPositionPageGroup
    Friend WithEvents GeoPointMapToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.GeoPointMapToolsRibbonPageCategory
    Friend WithEvents DataRibbonPage10 As DevExpress.DashboardWin.Bars.DataRibbonPage
    Friend WithEvents DashboardItemDesignRibbonPage10 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents FilteringRibbonPageGroup10 As DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup
    Friend WithEvents MasterFilterRibbonPageGroup8 As DevExpress.DashboardWin.Bars.MasterFilterRibbonPageGroup
    Friend WithEvents InteractivitySettingsRibbonPageGroup10 As DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup
    Friend WithEvents GeoPointMapClusterizationRibbonPageGroup1 As DevExpress.DashboardWin.Bars.GeoPointMapClusterizationRibbonPageGroup
    Friend WithEvents CommonItemDesignRibbonPageGroup10 As DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup
    Friend WithEvents MapShapefileRibbonPageGroup2 As DevExpress.DashboardWin.Bars.MapShapefileRibbonPageGroup
    Friend WithEvents MapNavigationPageGroup2 As DevExpress.DashboardWin.Bars.MapNavigationPageGroup
    Friend WithEvents MapShapeLabelsAttributePageGroup2 As DevExpress.DashboardWin.Bars.MapShapeLabelsAttributePageGroup
    Friend WithEvents BubbleMapToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.BubbleMapToolsRibbonPageCategory
    Friend WithEvents DataRibbonPage11 As DevExpress.DashboardWin.Bars.DataRibbonPage
    Friend WithEvents DashboardItemDesignRibbonPage11 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents FilteringRibbonPageGroup11 As DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup
    Friend WithEvents MasterFilterRibbonPageGroup9 As DevExpress.DashboardWin.Bars.MasterFilterRibbonPageGroup
    Friend WithEvents InteractivitySettingsRibbonPageGroup11 As DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup
    Friend WithEvents GeoPointMapClusterizationRibbonPageGroup2 As DevExpress.DashboardWin.Bars.GeoPointMapClusterizationRibbonPageGroup
    Friend WithEvents CommonItemDesignRibbonPageGroup11 As DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup
    Friend WithEvents MapShapefileRibbonPageGroup3 As DevExpress.DashboardWin.Bars.MapShapefileRibbonPageGroup
    Friend WithEvents MapNavigationPageGroup3 As DevExpress.DashboardWin.Bars.MapNavigationPageGroup
    Friend WithEvents MapShapeLabelsAttributePageGroup3 As DevExpress.DashboardWin.Bars.MapShapeLabelsAttributePageGroup
    Friend WithEvents MapLegendPositionPageGroup2 As DevExpress.DashboardWin.Bars.MapLegendPositionPageGroup
    Friend WithEvents WeightedLegendPageGroup1 As DevExpress.DashboardWin.Bars.WeightedLegendPageGroup
    Friend WithEvents PieMapToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.PieMapToolsRibbonPageCategory
    Friend WithEvents DataRibbonPage12 As DevExpress.DashboardWin.Bars.DataRibbonPage
    Friend WithEvents DashboardItemDesignRibbonPage12 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents FilteringRibbonPageGroup12 As DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup
    Friend WithEvents MasterFilterRibbonPageGroup10 As DevExpress.DashboardWin.Bars.MasterFilterRibbonPageGroup
    Friend WithEvents InteractivitySettingsRibbonPageGroup12 As DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup
    Friend WithEvents GeoPointMapClusterizationRibbonPageGroup3 As DevExpress.DashboardWin.Bars.GeoPointMapClusterizationRibbonPageGroup
    Friend WithEvents CommonItemDesignRibbonPageGroup12 As DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup
    Friend WithEvents MapShapefileRibbonPageGroup4 As DevExpress.DashboardWin.Bars.MapShapefileRibbonPageGroup
    Friend WithEvents MapNavigationPageGroup4 As DevExpress.DashboardWin.Bars.MapNavigationPageGroup
    Friend WithEvents MapShapeLabelsAttributePageGroup4 As DevExpress.DashboardWin.Bars.MapShapeLabelsAttributePageGroup
    Friend WithEvents MapLegendPositionPageGroup3 As DevExpress.DashboardWin.Bars.MapLegendPositionPageGroup
    Friend WithEvents WeightedLegendPageGroup2 As DevExpress.DashboardWin.Bars.WeightedLegendPageGroup
    Friend WithEvents PieMapOptionsPageGroup1 As DevExpress.DashboardWin.Bars.PieMapOptionsPageGroup
    Friend WithEvents ColoringOptionsRibbonPageGroup5 As DevExpress.DashboardWin.Bars.ColoringOptionsRibbonPageGroup
    Friend WithEvents FilterElementToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.FilterElementToolsRibbonPageCategory
    Friend WithEvents DataRibbonPage13 As DevExpress.DashboardWin.Bars.DataRibbonPage
    Friend WithEvents DashboardItemDesignRibbonPage13 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents FilteringRibbonPageGroup13 As DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup
    Friend WithEvents InteractivitySettingsRibbonPageGroup13 As DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup
    Friend WithEvents CommonItemDesignRibbonPageGroup13 As DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup
    Friend WithEvents FilterElementTypeRibbonPageGroup1 As DevExpress.DashboardWin.Bars.FilterElementTypeRibbonPageGroup
    Friend WithEvents FilterElementItemOptionsRibbonPageGroup1 As DevExpress.DashboardWin.Bars.FilterElementItemOptionsRibbonPageGroup
    Friend WithEvents TreeViewOptionsRibbonPageGroup1 As DevExpress.DashboardWin.Bars.TreeViewOptionsRibbonPageGroup
    Friend WithEvents TreeViewLayoutRibbonPageGroup1 As DevExpress.DashboardWin.Bars.TreeViewLayoutRibbonPageGroup
    Friend WithEvents BoundImageToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.BoundImageToolsRibbonPageCategory
    Friend WithEvents DataRibbonPage14 As DevExpress.DashboardWin.Bars.DataRibbonPage
    Friend WithEvents DashboardItemDesignRibbonPage14 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents FilteringRibbonPageGroup14 As DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup
    Friend WithEvents InteractivitySettingsRibbonPageGroup14 As DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup
    Friend WithEvents CommonItemDesignRibbonPageGroup14 As DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup
    Friend WithEvents ImageSizeModeRibbonPageGroup1 As DevExpress.DashboardWin.Bars.ImageSizeModeRibbonPageGroup
    Friend WithEvents ImageAlignmentRibbonPageGroup1 As DevExpress.DashboardWin.Bars.ImageAlignmentRibbonPageGroup
    Friend WithEvents TextBoxToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.TextBoxToolsRibbonPageCategory
    Friend WithEvents DataRibbonPage15 As DevExpress.DashboardWin.Bars.DataRibbonPage
    Friend WithEvents DashboardItemDesignRibbonPage15 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents FilteringRibbonPageGroup15 As DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup
    Friend WithEvents InteractivitySettingsRibbonPageGroup15 As DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup
    Friend WithEvents CommonItemDesignRibbonPageGroup15 As DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup
    Friend WithEvents TextBoxEditingRibbonPageGroup1 As DevExpress.DashboardWin.Bars.TextBoxEditingRibbonPageGroup
    Friend WithEvents TreemapToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.TreemapToolsRibbonPageCategory
    Friend WithEvents DataRibbonPage16 As DevExpress.DashboardWin.Bars.DataRibbonPage
    Friend WithEvents DashboardItemDesignRibbonPage16 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents FilteringRibbonPageGroup16 As DevExpress.DashboardWin.Bars.FilteringRibbonPageGroup
    Friend WithEvents MasterFilterRibbonPageGroup11 As DevExpress.DashboardWin.Bars.MasterFilterRibbonPageGroup
    Friend WithEvents InteractivitySettingsRibbonPageGroup16 As DevExpress.DashboardWin.Bars.InteractivitySettingsRibbonPageGroup
    Friend WithEvents CommonItemDesignRibbonPageGroup16 As DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup
    Friend WithEvents TreemapLayoutRibbonPageGroup1 As DevExpress.DashboardWin.Bars.TreemapLayoutRibbonPageGroup
    Friend WithEvents TreemapTileLabelsRibbonPageGroup1 As DevExpress.DashboardWin.Bars.TreemapTileLabelsRibbonPageGroup
    Friend WithEvents TreemapGroupLabelsRibbonPageGroup1 As DevExpress.DashboardWin.Bars.TreemapGroupLabelsRibbonPageGroup
    Friend WithEvents ColoringOptionsRibbonPageGroup6 As DevExpress.DashboardWin.Bars.ColoringOptionsRibbonPageGroup
    Friend WithEvents ImageToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.ImageToolsRibbonPageCategory
    Friend WithEvents DashboardItemDesignRibbonPage17 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents CommonItemDesignRibbonPageGroup17 As DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup
    Friend WithEvents ImageOpenRibbonPageGroup1 As DevExpress.DashboardWin.Bars.ImageOpenRibbonPageGroup
    Friend WithEvents ImageSizeModeRibbonPageGroup2 As DevExpress.DashboardWin.Bars.ImageSizeModeRibbonPageGroup
    Friend WithEvents ImageAlignmentRibbonPageGroup2 As DevExpress.DashboardWin.Bars.ImageAlignmentRibbonPageGroup
    Friend WithEvents GroupToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.GroupToolsRibbonPageCategory
    Friend WithEvents DataRibbonPage17 As DevExpress.DashboardWin.Bars.DataRibbonPage
    Friend WithEvents DashboardItemDesignRibbonPage18 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents MasterFilterRibbonPageGroup12 As DevExpress.DashboardWin.Bars.MasterFilterRibbonPageGroup
    Friend WithEvents CommonItemDesignRibbonPageGroup18 As DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup
    Friend WithEvents TabPageToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.TabPageToolsRibbonPageCategory
    Friend WithEvents DataRibbonPage18 As DevExpress.DashboardWin.Bars.DataRibbonPage
    Friend WithEvents DashboardItemDesignRibbonPage19 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents MasterFilterRibbonPageGroup13 As DevExpress.DashboardWin.Bars.MasterFilterRibbonPageGroup
    Friend WithEvents CommonItemDesignRibbonPageGroup19 As DevExpress.DashboardWin.Bars.CommonItemDesignRibbonPageGroup
    Friend WithEvents TabPageLayoutRibbonPageGroup1 As DevExpress.DashboardWin.Bars.TabPageLayoutRibbonPageGroup
    Friend WithEvents TabContainerToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.TabContainerToolsRibbonPageCategory
    Friend WithEvents DashboardItemDesignRibbonPage20 As DevExpress.DashboardWin.Bars.DashboardItemDesignRibbonPage
    Friend WithEvents TabContainerReorderTabsRibbonPageGroup1 As DevExpress.DashboardWin.Bars.TabContainerReorderTabsRibbonPageGroup
    Friend WithEvents TextBoxEditorRibbonPageCategory1 As DevExpress.XtraRichEdit.UI.TextBoxEditorRibbonPageCategory
    Friend WithEvents FileRibbonPage1 As DevExpress.XtraRichEdit.UI.FileRibbonPage
    Friend WithEvents HomeRibbonPage2 As DevExpress.DashboardWin.Bars.HomeRibbonPage
    Friend WithEvents InsertRibbonPage1 As DevExpress.XtraRichEdit.UI.InsertRibbonPage
    Friend WithEvents PageLayoutRibbonPage1 As DevExpress.XtraRichEdit.UI.PageLayoutRibbonPage
    Friend WithEvents TableDesignRibbonPage1 As DevExpress.XtraRichEdit.UI.TableDesignRibbonPage
    Friend WithEvents TableLayoutRibbonPage1 As DevExpress.XtraRichEdit.UI.TableLayoutRibbonPage
    Friend WithEvents FloatingPictureToolsFormatPage1 As DevExpress.XtraRichEdit.UI.FloatingPictureToolsFormatPage
    Friend WithEvents CommonRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.CommonRibbonPageGroup
    Friend WithEvents ClipboardRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.ClipboardRibbonPageGroup
    Friend WithEvents FontRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.FontRibbonPageGroup
    Friend WithEvents ParagraphRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.ParagraphRibbonPageGroup
    Friend WithEvents StylesRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.StylesRibbonPageGroup
    Friend WithEvents EditingRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.EditingRibbonPageGroup
    Friend WithEvents TablesRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.TablesRibbonPageGroup
    Friend WithEvents IllustrationsRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.IllustrationsRibbonPageGroup
    Friend WithEvents LinksRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.LinksRibbonPageGroup
    Friend WithEvents SymbolsRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.SymbolsRibbonPageGroup
    Friend WithEvents PageBackgroundRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.PageBackgroundRibbonPageGroup
    Friend WithEvents TableStyleOptionsRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.TableStyleOptionsRibbonPageGroup
    Friend WithEvents TableStylesRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.TableStylesRibbonPageGroup
    Friend WithEvents TableDrawBordersRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.TableDrawBordersRibbonPageGroup
    Friend WithEvents TableTableRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.TableTableRibbonPageGroup
    Friend WithEvents TableRowsAndColumnsRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.TableRowsAndColumnsRibbonPageGroup
    Friend WithEvents TableMergeRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.TableMergeRibbonPageGroup
    Friend WithEvents TableCellSizeRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.TableCellSizeRibbonPageGroup
    Friend WithEvents TableAlignmentRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.TableAlignmentRibbonPageGroup
    Friend WithEvents FloatingPictureToolsShapeStylesPageGroup1 As DevExpress.XtraRichEdit.UI.FloatingPictureToolsShapeStylesPageGroup
    Friend WithEvents FloatingPictureToolsArrangePageGroup1 As DevExpress.XtraRichEdit.UI.FloatingPictureToolsArrangePageGroup
    Friend WithEvents DateFilterToolsRibbonPageCategory1 As DevExpress.DashboardWin.Bars.DateFilterToolsRibbonPageCategory
    Friend WithEvents RecentDashboardsControl1 As DevExpress.DashboardWin.Bars.RecentDashboardsControl
    Friend WithEvents DashboardBackstageRecentTab1 As DevExpress.DashboardWin.Bars.DashboardBackstageRecentTab
End Class
