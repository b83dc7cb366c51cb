Imports DevExpress.DashboardCommon
Imports DevExpress.DashboardWin.Commands

Partial Class frmDashboardDesignerP360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        CType(Me.DataRibbonPage9, DevExpress.XtraBars.Ribbon.RibbonPage).Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.FilteringRibbonPageGroup9, Me.MasterFilterRibbonPageGroup7, Me.InteractivitySettingsRibbonPageGroup9})
        Me.DataRibbonPage9.Name = "DataRibbonPage9"
        Me.DataRibbonPage9.Visible = False
        Me.FilteringRibbonPageGroup9.AllowTextClipping = False
        Me.FilteringRibbonPageGroup9.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.FilteringRibbonPageGroup9, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.EditFilterBarItem1)
        CType(Me.FilteringRibbonPageGroup9, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ClearFilterBarItem1)
        CType(Me.FilteringRibbonPageGroup9, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.EditVisibleDataFilterBarItem1)
        Me.FilteringRibbonPageGroup9.Name = "FilteringRibbonPageGroup9"
        Me.MasterFilterRibbonPageGroup7.AllowTextClipping = False
        Me.MasterFilterRibbonPageGroup7.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.MasterFilterRibbonPageGroup7, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MasterFilterBarItem1)
        CType(Me.MasterFilterRibbonPageGroup7, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MultipleValuesMasterFilterBarItem1)
        Me.MasterFilterRibbonPageGroup7.Name = "MasterFilterRibbonPageGroup7"
        Me.InteractivitySettingsRibbonPageGroup9.AllowTextClipping = False
        Me.InteractivitySettingsRibbonPageGroup9.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.InteractivitySettingsRibbonPageGroup9, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.CrossDataSourceFilteringBarItem1)
        CType(Me.InteractivitySettingsRibbonPageGroup9, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.IgnoreMasterFiltersBarItem1)
        Me.InteractivitySettingsRibbonPageGroup9.Name = "InteractivitySettingsRibbonPageGroup9"
        CType(Me.DashboardItemDesignRibbonPage9, DevExpress.XtraBars.Ribbon.RibbonPage).Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.CommonItemDesignRibbonPageGroup9, Me.MapShapefileRibbonPageGroup1, Me.MapNavigationPageGroup1, Me.MapShapeLabelsAttributePageGroup1, Me.MapLegendPositionPageGroup1})
        Me.DashboardItemDesignRibbonPage9.Name = "DashboardItemDesignRibbonPage9"
        Me.DashboardItemDesignRibbonPage9.Visible = False
        Me.CommonItemDesignRibbonPageGroup9.AllowTextClipping = False
        Me.CommonItemDesignRibbonPageGroup9.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.CommonItemDesignRibbonPageGroup9, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ShowItemCaptionBarItem1)
        CType(Me.CommonItemDesignRibbonPageGroup9, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.EditItemNamesBarItem1)
        Me.CommonItemDesignRibbonPageGroup9.Name = "CommonItemDesignRibbonPageGroup9"
        Me.MapShapefileRibbonPageGroup1.AllowTextClipping = False
        Me.MapShapefileRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.MapShapefileRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MapLoadBarItem1)
        CType(Me.MapShapefileRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MapImportBarItem1)
        CType(Me.MapShapefileRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MapDefaultShapefileBarItem1)
        Me.MapShapefileRibbonPageGroup1.Name = "MapShapefileRibbonPageGroup1"
        Me.MapNavigationPageGroup1.AllowTextClipping = False
        Me.MapNavigationPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.MapNavigationPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MapLockNavigationBarItem1)
        CType(Me.MapNavigationPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MapFullExtentBarItem1)
        Me.MapNavigationPageGroup1.Name = "MapNavigationPageGroup1"
        Me.MapShapeLabelsAttributePageGroup1.AllowTextClipping = False
        Me.MapShapeLabelsAttributePageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.MapShapeLabelsAttributePageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ChoroplethMapShapeLabelsAttributeBarItem1)
        Me.MapShapeLabelsAttributePageGroup1.Name = "MapShapeLabelsAttributePageGroup1"
        Me.MapLegendPositionPageGroup1.AllowTextClipping = False
        Me.MapLegendPositionPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.MapLegendPositionPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MapShowLegendBarItem1)
        CType(Me.MapLegendPositionPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.GalleryMapLegendPositionItem1)
        Me.MapLegendPositionPageGroup1.Name = "MapLegendPositionPageGroup1"
        CType(Me.GeoPointMapToolsRibbonPageCategory1, DevExpress.XtraBars.Commands.Ribbon.ControlCommandBasedRibbonPageCategory(Of DevExpress.DashboardWin.DashboardDesigner, DashboardCommandId)).Control = Me.DashboardDesigner1
        Me.GeoPointMapToolsRibbonPageCategory1.Name = "GeoPointMapToolsRibbonPageCategory1"
        Me.GeoPointMapToolsRibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.DataRibbonPage10, Me.DashboardItemDesignRibbonPage10})
        Me.GeoPointMapToolsRibbonPageCategory1.Visible = False
        Me.DataRibbonPage10.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.FilteringRibbonPageGroup10, Me.MasterFilterRibbonPageGroup8, Me.InteractivitySettingsRibbonPageGroup10, Me.GeoPointMapClusterizationRibbonPageGroup1})
        Me.DataRibbonPage10.Name = "DataRibbonPage10"
        Me.DataRibbonPage10.Visible = False
        Me.FilteringRibbonPageGroup10.AllowTextClipping = False
        Me.FilteringRibbonPageGroup10.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.FilteringRibbonPageGroup10, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.EditFilterBarItem1)
        CType(Me.FilteringRibbonPageGroup10, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ClearFilterBarItem1)
        CType(Me.FilteringRibbonPageGroup10, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.EditVisibleDataFilterBarItem1)
        Me.FilteringRibbonPageGroup10.Name = "FilteringRibbonPageGroup10"
        Me.MasterFilterRibbonPageGroup8.AllowTextClipping = False
        Me.MasterFilterRibbonPageGroup8.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.MasterFilterRibbonPageGroup8, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MasterFilterBarItem1)
        CType(Me.MasterFilterRibbonPageGroup8, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MultipleValuesMasterFilterBarItem1)
        Me.MasterFilterRibbonPageGroup8.Name = "MasterFilterRibbonPageGroup8"
        Me.InteractivitySettingsRibbonPageGroup10.AllowTextClipping = False
        Me.InteractivitySettingsRibbonPageGroup10.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.InteractivitySettingsRibbonPageGroup10, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.CrossDataSourceFilteringBarItem1)
        CType(Me.InteractivitySettingsRibbonPageGroup10, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.IgnoreMasterFiltersBarItem1)
        Me.InteractivitySettingsRibbonPageGroup10.Name = "InteractivitySettingsRibbonPageGroup10"
        Me.GeoPointMapClusterizationRibbonPageGroup1.AllowTextClipping = False
        Me.GeoPointMapClusterizationRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.GeoPointMapClusterizationRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.GeoPointMapClusterizationBarItem1)
        Me.GeoPointMapClusterizationRibbonPageGroup1.Name = "GeoPointMapClusterizationRibbonPageGroup1"
        CType(Me.DashboardItemDesignRibbonPage10, DevExpress.XtraBars.Ribbon.RibbonPage).Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.CommonItemDesignRibbonPageGroup10, Me.MapShapefileRibbonPageGroup2, Me.MapNavigationPageGroup2, Me.MapShapeLabelsAttributePageGroup2})
        Me.DashboardItemDesignRibbonPage10.Name = "DashboardItemDesignRibbonPage10"
        Me.DashboardItemDesignRibbonPage10.Visible = False
        Me.CommonItemDesignRibbonPageGroup10.AllowTextClipping = False
        Me.CommonItemDesignRibbonPageGroup10.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.CommonItemDesignRibbonPageGroup10, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ShowItemCaptionBarItem1)
        CType(Me.CommonItemDesignRibbonPageGroup10, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.EditItemNamesBarItem1)
        Me.CommonItemDesignRibbonPageGroup10.Name = "CommonItemDesignRibbonPageGroup10"
        Me.MapShapefileRibbonPageGroup2.AllowTextClipping = False
        Me.MapShapefileRibbonPageGroup2.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.MapShapefileRibbonPageGroup2, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MapLoadBarItem1)
        CType(Me.MapShapefileRibbonPageGroup2, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MapImportBarItem1)
        CType(Me.MapShapefileRibbonPageGroup2, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MapDefaultShapefileBarItem1)
        Me.MapShapefileRibbonPageGroup2.Name = "MapShapefileRibbonPageGroup2"
        Me.MapNavigationPageGroup2.AllowTextClipping = False
        Me.MapNavigationPageGroup2.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.MapNavigationPageGroup2, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MapLockNavigationBarItem1)
        CType(Me.MapNavigationPageGroup2, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MapFullExtentBarItem1)
        Me.MapNavigationPageGroup2.Name = "MapNavigationPageGroup2"
        Me.MapShapeLabelsAttributePageGroup2.AllowTextClipping = False
        Me.MapShapeLabelsAttributePageGroup2.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.MapShapeLabelsAttributePageGroup2, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MapShapeTitleAttributeBarItem1)
        Me.MapShapeLabelsAttributePageGroup2.Name = "MapShapeLabelsAttributePageGroup2"
        CType(Me.BubbleMapToolsRibbonPageCategory1, DevExpress.XtraBars.Commands.Ribbon.ControlCommandBasedRibbonPageCategory(Of DevExpress.DashboardWin.DashboardDesigner, DashboardCommandId)).Control = Me.DashboardDesigner1
        Me.BubbleMapToolsRibbonPageCategory1.Name = "BubbleMapToolsRibbonPageCategory1"
        Me.BubbleMapToolsRibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.DataRibbonPage11, Me.DashboardItemDesignRibbonPage11})
        Me.BubbleMapToolsRibbonPageCategory1.Visible = False
        Me.DataRibbonPage11.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.FilteringRibbonPageGroup11, Me.MasterFilterRibbonPageGroup9, Me.InteractivitySettingsRibbonPageGroup11, Me.GeoPointMapClusterizationRibbonPageGroup2})
        Me.DataRibbonPage11.Name = "DataRibbonPage11"
        Me.DataRibbonPage11.Visible = False
        Me.FilteringRibbonPageGroup11.AllowTextClipping = False
        Me.FilteringRibbonPageGroup11.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.FilteringRibbonPageGroup11, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.EditFilterBarItem1)
        CType(Me.FilteringRibbonPageGroup11, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ClearFilterBarItem1)
        CType(Me.FilteringRibbonPageGroup11, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.EditVisibleDataFilterBarItem1)
        Me.FilteringRibbonPageGroup11.Name = "FilteringRibbonPageGroup11"
        Me.MasterFilterRibbonPageGroup9.AllowTextClipping = False
        Me.MasterFilterRibbonPageGroup9.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.MasterFilterRibbonPageGroup9, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MasterFilterBarItem1)
        CType(Me.MasterFilterRibbonPageGroup9, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MultipleValuesMasterFilterBarItem1)
        Me.MasterFilterRibbonPageGroup9.Name = "MasterFilterRibbonPageGroup9"
        Me.InteractivitySettingsRibbonPageGroup11.AllowTextClipping = False
        Me.InteractivitySettingsRibbonPageGroup11.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.InteractivitySettingsRibbonPageGroup11, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.CrossDataSourceFilteringBarItem1)
        CType(Me.InteractivitySettingsRibbonPageGroup11, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.IgnoreMasterFiltersBarItem1)
        Me.InteractivitySettingsRibbonPageGroup11.Name = "InteractivitySettingsRibbonPageGroup11"
        Me.GeoPointMapClusterizationRibbonPageGroup2.AllowTextClipping = False
        Me.GeoPointMapClusterizationRibbonPageGroup2.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.GeoPointMapClusterizationRibbonPageGroup2, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.GeoPointMapClusterizationBarItem1)
        Me.GeoPointMapClusterizationRibbonPageGroup2.Name = "GeoPointMapClusterizationRibbonPageGroup2"
        CType(Me.DashboardItemDesignRibbonPage11, DevExpress.XtraBars.Ribbon.RibbonPage).Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.CommonItemDesignRibbonPageGroup11, Me.MapShapefileRibbonPageGroup3, Me.MapNavigationPageGroup3, Me.MapShapeLabelsAttributePageGroup3, Me.MapLegendPositionPageGroup2, Me.WeightedLegendPageGroup1})
        Me.DashboardItemDesignRibbonPage11.Name = "DashboardItemDesignRibbonPage11"
        Me.DashboardItemDesignRibbonPage11.Visible = False
        Me.CommonItemDesignRibbonPageGroup11.AllowTextClipping = False
        Me.CommonItemDesignRibbonPageGroup11.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.CommonItemDesignRibbonPageGroup11, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ShowItemCaptionBarItem1)
        CType(Me.CommonItemDesignRibbonPageGroup11, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.EditItemNamesBarItem1)
        Me.CommonItemDesignRibbonPageGroup11.Name = "CommonItemDesignRibbonPageGroup11"
        Me.MapShapefileRibbonPageGroup3.AllowTextClipping = False
        Me.MapShapefileRibbonPageGroup3.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.MapShapefileRibbonPageGroup3, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MapLoadBarItem1)
        CType(Me.MapShapefileRibbonPageGroup3, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MapImportBarItem1)
        CType(Me.MapShapefileRibbonPageGroup3, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MapDefaultShapefileBarItem1)
        Me.MapShapefileRibbonPageGroup3.Name = "MapShapefileRibbonPageGroup3"
        Me.MapNavigationPageGroup3.AllowTextClipping = False
        Me.MapNavigationPageGroup3.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.MapNavigationPageGroup3, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MapLockNavigationBarItem1)
        CType(Me.MapNavigationPageGroup3, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MapFullExtentBarItem1)
        Me.MapNavigationPageGroup3.Name = "MapNavigationPageGroup3"
        Me.MapShapeLabelsAttributePageGroup3.AllowTextClipping = False
        Me.MapShapeLabelsAttributePageGroup3.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.MapShapeLabelsAttributePageGroup3, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MapShapeTitleAttributeBarItem1)
        Me.MapShapeLabelsAttributePageGroup3.Name = "MapShapeLabelsAttributePageGroup3"
        Me.MapLegendPositionPageGroup2.AllowTextClipping = False
        Me.MapLegendPositionPageGroup2.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.MapLegendPositionPageGroup2, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MapShowLegendBarItem1)
        CType(Me.MapLegendPositionPageGroup2, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.GalleryMapLegendPositionItem1)
        Me.MapLegendPositionPageGroup2.Name = "MapLegendPositionPageGroup2"
        Me.WeightedLegendPageGroup1.AllowTextClipping = False
        Me.WeightedLegendPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.WeightedLegendPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ChangeWeightedLegendTypeBarItem1)
        CType(Me.WeightedLegendPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.GalleryWeightedLegendPositionItem1)
        Me.WeightedLegendPageGroup1.Name = "WeightedLegendPageGroup1"
        CType(Me.PieMapToolsRibbonPageCategory1, DevExpress.XtraBars.Commands.Ribbon.ControlCommandBasedRibbonPageCategory(Of DevExpress.DashboardWin.DashboardDesigner, DashboardCommandId)).Control = Me.DashboardDesigner1
        Me.PieMapToolsRibbonPageCategory1.Name = "PieMapToolsRibbonPageCategory1"
        Me.PieMapToolsRibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.DataRibbonPage12, Me.DashboardItemDesignRibbonPage12})
        Me.PieMapToolsRibbonPageCategory1.Visible = False
        Me.DataRibbonPage12.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.FilteringRibbonPageGroup12, Me.MasterFilterRibbonPageGroup10, Me.InteractivitySettingsRibbonPageGroup12, Me.GeoPointMapClusterizationRibbonPageGroup3})
        Me.DataRibbonPage12.Name = "DataRibbonPage12"
        Me.DataRibbonPage12.Visible = False
        Me.FilteringRibbonPageGroup12.AllowTextClipping = False
        Me.FilteringRibbonPageGroup12.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.FilteringRibbonPageGroup12, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.EditFilterBarItem1)
        CType(Me.FilteringRibbonPageGroup12, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ClearFilterBarItem1)
        CType(Me.FilteringRibbonPageGroup12, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.EditVisibleDataFilterBarItem1)
        Me.FilteringRibbonPageGroup12.Name = "FilteringRibbonPageGroup12"
        Me.MasterFilterRibbonPageGroup10.AllowTextClipping = False
        Me.MasterFilterRibbonPageGroup10.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.MasterFilterRibbonPageGroup10, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MasterFilterBarItem1)
        CType(Me.MasterFilterRibbonPageGroup10, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MultipleValuesMasterFilterBarItem1)
        Me.MasterFilterRibbonPageGroup10.Name = "MasterFilterRibbonPageGroup10"
        Me.InteractivitySettingsRibbonPageGroup12.AllowTextClipping = False
        Me.InteractivitySettingsRibbonPageGroup12.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.InteractivitySettingsRibbonPageGroup12, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.CrossDataSourceFilteringBarItem1)
        CType(Me.InteractivitySettingsRibbonPageGroup12, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.IgnoreMasterFiltersBarItem1)
        Me.InteractivitySettingsRibbonPageGroup12.Name = "InteractivitySettingsRibbonPageGroup12"
        Me.GeoPointMapClusterizationRibbonPageGroup3.AllowTextClipping = False
        Me.GeoPointMapClusterizationRibbonPageGroup3.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.GeoPointMapClusterizationRibbonPageGroup3, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.GeoPointMapClusterizationBarItem1)
        Me.GeoPointMapClusterizationRibbonPageGroup3.Name = "GeoPointMapClusterizationRibbonPageGroup3"
        CType(Me.DashboardItemDesignRibbonPage12, DevExpress.XtraBars.Ribbon.RibbonPage).Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.CommonItemDesignRibbonPageGroup12, Me.MapShapefileRibbonPageGroup4, Me.MapNavigationPageGroup4, Me.MapShapeLabelsAttributePageGroup4, Me.MapLegendPositionPageGroup3, Me.WeightedLegendPageGroup2, Me.PieMapOptionsPageGroup1, Me.ColoringOptionsRibbonPageGroup5})
        Me.DashboardItemDesignRibbonPage12.Name = "DashboardItemDesignRibbonPage12"
        Me.DashboardItemDesignRibbonPage12.Visible = False
        Me.CommonItemDesignRibbonPageGroup12.AllowTextClipping = False
        Me.CommonItemDesignRibbonPageGroup12.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.CommonItemDesignRibbonPageGroup12, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ShowItemCaptionBarItem1)
        CType(Me.CommonItemDesignRibbonPageGroup12, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.EditItemNamesBarItem1)
        Me.CommonItemDesignRibbonPageGroup12.Name = "CommonItemDesignRibbonPageGroup12"
        Me.MapShapefileRibbonPageGroup4.AllowTextClipping = False
        Me.MapShapefileRibbonPageGroup4.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.MapShapefileRibbonPageGroup4, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MapLoadBarItem1)
        CType(Me.MapShapefileRibbonPageGroup4, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MapImportBarItem1)
        CType(Me.MapShapefileRibbonPageGroup4, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MapDefaultShapefileBarItem1)
        Me.MapShapefileRibbonPageGroup4.Name = "MapShapefileRibbonPageGroup4"
        Me.MapNavigationPageGroup4.AllowTextClipping = False
        Me.MapNavigationPageGroup4.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.MapNavigationPageGroup4, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MapLockNavigationBarItem1)
        CType(Me.MapNavigationPageGroup4, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MapFullExtentBarItem1)
        Me.MapNavigationPageGroup4.Name = "MapNavigationPageGroup4"
        Me.MapShapeLabelsAttributePageGroup4.AllowTextClipping = False
        Me.MapShapeLabelsAttributePageGroup4.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.MapShapeLabelsAttributePageGroup4, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MapShapeTitleAttributeBarItem1)
        Me.MapShapeLabelsAttributePageGroup4.Name = "MapShapeLabelsAttributePageGroup4"
        Me.MapLegendPositionPageGroup3.AllowTextClipping = False
        Me.MapLegendPositionPageGroup3.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.MapLegendPositionPageGroup3, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.MapShowLegendBarItem1)
        CType(Me.MapLegendPositionPageGroup3, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.GalleryMapLegendPositionItem1)
        Me.MapLegendPositionPageGroup3.Name = "MapLegendPositionPageGroup3"
        Me.WeightedLegendPageGroup2.AllowTextClipping = False
        Me.WeightedLegendPageGroup2.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.WeightedLegendPageGroup2, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ChangeWeightedLegendTypeBarItem1)
        CType(Me.WeightedLegendPageGroup2, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.GalleryWeightedLegendPositionItem1)
        Me.WeightedLegendPageGroup2.Name = "WeightedLegendPageGroup2"
        Me.PieMapOptionsPageGroup1.AllowTextClipping = False
        Me.PieMapOptionsPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.PieMapOptionsPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.PieMapIsWeightedBarItem1)
        Me.PieMapOptionsPageGroup1.Name = "PieMapOptionsPageGroup1"
        Me.ColoringOptionsRibbonPageGroup5.AllowTextClipping = False
        Me.ColoringOptionsRibbonPageGroup5.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.ColoringOptionsRibbonPageGroup5, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.UseGlobalColorsBarItem1)
        CType(Me.ColoringOptionsRibbonPageGroup5, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.UseLocalColorsBarItem1)
        CType(Me.ColoringOptionsRibbonPageGroup5, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.EditActualColorsBarItem1)
        Me.ColoringOptionsRibbonPageGroup5.Name = "ColoringOptionsRibbonPageGroup5"
        CType(Me.FilterElementToolsRibbonPageCategory1, DevExpress.XtraBars.Commands.Ribbon.ControlCommandBasedRibbonPageCategory(Of DevExpress.DashboardWin.DashboardDesigner, DashboardCommandId)).Control = Me.DashboardDesigner1
        Me.FilterElementToolsRibbonPageCategory1.Name = "FilterElementToolsRibbonPageCategory1"
        Me.FilterElementToolsRibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.DataRibbonPage13, Me.DashboardItemDesignRibbonPage13})
        Me.FilterElementToolsRibbonPageCategory1.Visible = False
        Me.DataRibbonPage13.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.FilteringRibbonPageGroup13, Me.InteractivitySettingsRibbonPageGroup13})
        Me.DataRibbonPage13.Name = "DataRibbonPage13"
        Me.DataRibbonPage13.Visible = False
        Me.FilteringRibbonPageGroup13.AllowTextClipping = False
        Me.FilteringRibbonPageGroup13.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.FilteringRibbonPageGroup13, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.EditFilterBarItem1)
        CType(Me.FilteringRibbonPageGroup13, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ClearFilterBarItem1)
        CType(Me.FilteringRibbonPageGroup13, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.EditVisibleDataFilterBarItem1)
        Me.FilteringRibbonPageGroup13.Name = "FilteringRibbonPageGroup13"
        Me.InteractivitySettingsRibbonPageGroup13.AllowTextClipping = False
        Me.InteractivitySettingsRibbonPageGroup13.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.InteractivitySettingsRibbonPageGroup13, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.CrossDataSourceFilteringBarItem1)
        CType(Me.InteractivitySettingsRibbonPageGroup13, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.IgnoreMasterFiltersBarItem1)
        Me.InteractivitySettingsRibbonPageGroup13.Name = "InteractivitySettingsRibbonPageGroup13"
        CType(Me.DashboardItemDesignRibbonPage13, DevExpress.XtraBars.Ribbon.RibbonPage).Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.CommonItemDesignRibbonPageGroup13, Me.FilterElementTypeRibbonPageGroup1, Me.FilterElementItemOptionsRibbonPageGroup1, Me.TreeViewOptionsRibbonPageGroup1, Me.TreeViewLayoutRibbonPageGroup1})
        Me.DashboardItemDesignRibbonPage13.Name = "DashboardItemDesignRibbonPage13"
        Me.DashboardItemDesignRibbonPage13.Visible = False
        Me.CommonItemDesignRibbonPageGroup13.AllowTextClipping = False
        Me.CommonItemDesignRibbonPageGroup13.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.CommonItemDesignRibbonPageGroup13, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ShowItemCaptionBarItem1)
        CType(Me.CommonItemDesignRibbonPageGroup13, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.EditItemNamesBarItem1)
        Me.CommonItemDesignRibbonPageGroup13.Name = "CommonItemDesignRibbonPageGroup13"
        Me.FilterElementTypeRibbonPageGroup1.AllowTextClipping = False
        Me.FilterElementTypeRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.FilterElementTypeRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ComboBoxStandardTypeBarItem1)
        CType(Me.FilterElementTypeRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ComboBoxCheckedTypeBarItem1)
        CType(Me.FilterElementTypeRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ListBoxCheckedTypeBarItem1)
        CType(Me.FilterElementTypeRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ListBoxRadioTypeBarItem1)
        Me.FilterElementTypeRibbonPageGroup1.Name = "FilterElementTypeRibbonPageGroup1"
        Me.FilterElementTypeRibbonPageGroup1.Visible = False
        Me.FilterElementItemOptionsRibbonPageGroup1.AllowTextClipping = False
        Me.FilterElementItemOptionsRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.FilterElementItemOptionsRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.FilterElementShowAllValueBarItem1)
        CType(Me.FilterElementItemOptionsRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.FilterElementEnableSearchBarItem1)
        Me.FilterElementItemOptionsRibbonPageGroup1.Name = "FilterElementItemOptionsRibbonPageGroup1"
        Me.FilterElementItemOptionsRibbonPageGroup1.Visible = False
        Me.TreeViewOptionsRibbonPageGroup1.AllowTextClipping = False
        Me.TreeViewOptionsRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.TreeViewOptionsRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.FilterElementEnableSearchBarItem1)
        Me.TreeViewOptionsRibbonPageGroup1.Name = "TreeViewOptionsRibbonPageGroup1"
        Me.TreeViewOptionsRibbonPageGroup1.Visible = False
        Me.TreeViewLayoutRibbonPageGroup1.AllowTextClipping = False
        Me.TreeViewLayoutRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.TreeViewLayoutRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.TreeViewAutoExpandBarItem1)
        Me.TreeViewLayoutRibbonPageGroup1.Name = "TreeViewLayoutRibbonPageGroup1"
        Me.TreeViewLayoutRibbonPageGroup1.Visible = False
        CType(Me.BoundImageToolsRibbonPageCategory1, DevExpress.XtraBars.Commands.Ribbon.ControlCommandBasedRibbonPageCategory(Of DevExpress.DashboardWin.DashboardDesigner, DashboardCommandId)).Control = Me.DashboardDesigner1
        Me.BoundImageToolsRibbonPageCategory1.Name = "BoundImageToolsRibbonPageCategory1"
        Me.BoundImageToolsRibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.DataRibbonPage14, Me.DashboardItemDesignRibbonPage14})
        Me.BoundImageToolsRibbonPageCategory1.Visible = False
        Me.DataRibbonPage14.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.FilteringRibbonPageGroup14, Me.InteractivitySettingsRibbonPageGroup14})
        Me.DataRibbonPage14.Name = "DataRibbonPage14"
        Me.DataRibbonPage14.Visible = False
        Me.FilteringRibbonPageGroup14.AllowTextClipping = False
        Me.FilteringRibbonPageGroup14.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.FilteringRibbonPageGroup14, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.EditFilterBarItem1)
        CType(Me.FilteringRibbonPageGroup14, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ClearFilterBarItem1)
        CType(Me.FilteringRibbonPageGroup14, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.EditVisibleDataFilterBarItem1)
        Me.FilteringRibbonPageGroup14.Name = "FilteringRibbonPageGroup14"
        Me.InteractivitySettingsRibbonPageGroup14.AllowTextClipping = False
        Me.InteractivitySettingsRibbonPageGroup14.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.InteractivitySettingsRibbonPageGroup14, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.IgnoreMasterFiltersBarItem1)
        Me.InteractivitySettingsRibbonPageGroup14.Name = "InteractivitySettingsRibbonPageGroup14"
        CType(Me.DashboardItemDesignRibbonPage14, DevExpress.XtraBars.Ribbon.RibbonPage).Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.CommonItemDesignRibbonPageGroup14, Me.ImageSizeModeRibbonPageGroup1, Me.ImageAlignmentRibbonPageGroup1})
        Me.DashboardItemDesignRibbonPage14.Name = "DashboardItemDesignRibbonPage14"
        Me.DashboardItemDesignRibbonPage14.Visible = False
        Me.CommonItemDesignRibbonPageGroup14.AllowTextClipping = False
        Me.CommonItemDesignRibbonPageGroup14.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.CommonItemDesignRibbonPageGroup14, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ShowItemCaptionBarItem1)
        CType(Me.CommonItemDesignRibbonPageGroup14, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.EditItemNamesBarItem1)
        Me.CommonItemDesignRibbonPageGroup14.Name = "CommonItemDesignRibbonPageGroup14"
        Me.ImageSizeModeRibbonPageGroup1.AllowTextClipping = False
        Me.ImageSizeModeRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.ImageSizeModeRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ImageSizeModeClipBarItem1)
        CType(Me.ImageSizeModeRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ImageSizeModeStretchBarItem1)
        CType(Me.ImageSizeModeRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ImageSizeModeSqueezeBarItem1)
        CType(Me.ImageSizeModeRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ImageSizeModeZoomBarItem1)
        Me.ImageSizeModeRibbonPageGroup1.Name = "ImageSizeModeRibbonPageGroup1"
        Me.ImageAlignmentRibbonPageGroup1.AllowTextClipping = False
        Me.ImageAlignmentRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.ImageAlignmentRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ImageAlignmentTopLeftBarItem1)
        CType(Me.ImageAlignmentRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ImageAlignmentCenterLeftBarItem1)
        CType(Me.ImageAlignmentRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ImageAlignmentBottomLeftBarItem1)
        CType(Me.ImageAlignmentRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ImageAlignmentTopCenterBarItem1)
        CType(Me.ImageAlignmentRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ImageAlignmentCenterCenterBarItem1)
        CType(Me.ImageAlignmentRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ImageAlignmentBottomCenterBarItem1)
        CType(Me.ImageAlignmentRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ImageAlignmentTopRightBarItem1)
        CType(Me.ImageAlignmentRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ImageAlignmentCenterRightBarItem1)
        CType(Me.ImageAlignmentRibbonPageGroup1, DevExpress.XtraBars.Ribbon.RibbonPageGroup).ItemLinks.Add(Me.ImageAlignmentBottomRightBarItem1)
        Me.ImageAlignmentRibbonPageGroup1.Name = "ImageAlignmentRibbonPageGroup1"
        CType(Me.TextBoxToolsRibbonPageCategory1, DevExpress.XtraBars.Commands.Ribbon.ControlCommandBasedRibbonPageCategory(Of DevExpress.DashboardWin.DashboardDesigner, DashboardCommandId)).Control = Me.DashboardDesigner1
        Me.TextBoxToolsRibbonPageCategory1.Name = "TextBoxToolsRibbonPageCategory1"
        Me.TextBoxToolsRibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.DataRibbonPage15, Me.DashboardItemDesignRibbonPage15})

    End Sub

End Class
