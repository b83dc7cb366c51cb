Partial Class frmDashboardDesignerP360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDashboardDesignerP360))
        Dim ChartBarSeriesGalleryGroup1 As DevExpress.DashboardWin.Bars.ChartBarSeriesGalleryGroup = New DevExpress.DashboardWin.Bars.ChartBarSeriesGalleryGroup()
        Dim ChartBarSeriesGalleryItem1 As DevExpress.DashboardWin.Bars.ChartBarSeriesGalleryItem = New DevExpress.DashboardWin.Bars.ChartBarSeriesGalleryItem()
        Dim ChartStackedBarSeriesGalleryItem1 As DevExpress.DashboardWin.Bars.ChartStackedBarSeriesGalleryItem = New DevExpress.DashboardWin.Bars.ChartStackedBarSeriesGalleryItem()
        Dim ChartFullStackedBarSeriesGalleryItem1 As DevExpress.DashboardWin.Bars.ChartFullStackedBarSeriesGalleryItem = New DevExpress.DashboardWin.Bars.ChartFullStackedBarSeriesGalleryItem()
        Dim ChartPointLineSeriesGalleryGroup1 As DevExpress.DashboardWin.Bars.ChartPointLineSeriesGalleryGroup = New DevExpress.DashboardWin.Bars.ChartPointLineSeriesGalleryGroup()
        Dim ChartPointSeriesGalleryItem1 As DevExpress.DashboardWin.Bars.ChartPointSeriesGalleryItem = New DevExpress.DashboardWin.Bars.ChartPointSeriesGalleryItem()
        Dim ChartLineSeriesGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLineSeriesGalleryItem = New DevExpress.DashboardWin.Bars.ChartLineSeriesGalleryItem()
        Dim ChartStackedLineSeriesGalleryItem1 As DevExpress.DashboardWin.Bars.ChartStackedLineSeriesGalleryItem = New DevExpress.DashboardWin.Bars.ChartStackedLineSeriesGalleryItem()
        Dim ChartFullStackedLineSeriesGalleryItem1 As DevExpress.DashboardWin.Bars.ChartFullStackedLineSeriesGalleryItem = New DevExpress.DashboardWin.Bars.ChartFullStackedLineSeriesGalleryItem()
        Dim ChartStepLineSeriesGalleryItem1 As DevExpress.DashboardWin.Bars.ChartStepLineSeriesGalleryItem = New DevExpress.DashboardWin.Bars.ChartStepLineSeriesGalleryItem()
        Dim ChartSplineSeriesGalleryItem1 As DevExpress.DashboardWin.Bars.ChartSplineSeriesGalleryItem = New DevExpress.DashboardWin.Bars.ChartSplineSeriesGalleryItem()
        Dim ChartAreaSeriesGalleryGroup1 As DevExpress.DashboardWin.Bars.ChartAreaSeriesGalleryGroup = New DevExpress.DashboardWin.Bars.ChartAreaSeriesGalleryGroup()
        Dim ChartAreaSeriesGalleryItem1 As DevExpress.DashboardWin.Bars.ChartAreaSeriesGalleryItem = New DevExpress.DashboardWin.Bars.ChartAreaSeriesGalleryItem()
        Dim ChartStackedAreaSeriesGalleryItem1 As DevExpress.DashboardWin.Bars.ChartStackedAreaSeriesGalleryItem = New DevExpress.DashboardWin.Bars.ChartStackedAreaSeriesGalleryItem()
        Dim ChartFullStackedAreaSeriesGalleryItem1 As DevExpress.DashboardWin.Bars.ChartFullStackedAreaSeriesGalleryItem = New DevExpress.DashboardWin.Bars.ChartFullStackedAreaSeriesGalleryItem()
        Dim ChartStepAreaSeriesGalleryItem1 As DevExpress.DashboardWin.Bars.ChartStepAreaSeriesGalleryItem = New DevExpress.DashboardWin.Bars.ChartStepAreaSeriesGalleryItem()
        Dim ChartSplineAreaSeriesGalleryItem1 As DevExpress.DashboardWin.Bars.ChartSplineAreaSeriesGalleryItem = New DevExpress.DashboardWin.Bars.ChartSplineAreaSeriesGalleryItem()
        Dim ChartStackedSplineAreaSeriesGalleryItem1 As DevExpress.DashboardWin.Bars.ChartStackedSplineAreaSeriesGalleryItem = New DevExpress.DashboardWin.Bars.ChartStackedSplineAreaSeriesGalleryItem()
        Dim ChartFullStackedSplineAreaSeriesGalleryItem1 As DevExpress.DashboardWin.Bars.ChartFullStackedSplineAreaSeriesGalleryItem = New DevExpress.DashboardWin.Bars.ChartFullStackedSplineAreaSeriesGalleryItem()
        Dim ChartRangeSeriesGalleryGroup1 As DevExpress.DashboardWin.Bars.ChartRangeSeriesGalleryGroup = New DevExpress.DashboardWin.Bars.ChartRangeSeriesGalleryGroup()
        Dim ChartSideBySideRangeBarSeriesGalleryItem1 As DevExpress.DashboardWin.Bars.ChartSideBySideRangeBarSeriesGalleryItem = New DevExpress.DashboardWin.Bars.ChartSideBySideRangeBarSeriesGalleryItem()
        Dim ChartRangeAreaSeriesGalleryItem1 As DevExpress.DashboardWin.Bars.ChartRangeAreaSeriesGalleryItem = New DevExpress.DashboardWin.Bars.ChartRangeAreaSeriesGalleryItem()
        Dim ChartBubbleSeriesGalleryGroup1 As DevExpress.DashboardWin.Bars.ChartBubbleSeriesGalleryGroup = New DevExpress.DashboardWin.Bars.ChartBubbleSeriesGalleryGroup()
        Dim ChartWeightedSeriesGalleryItem1 As DevExpress.DashboardWin.Bars.ChartWeightedSeriesGalleryItem = New DevExpress.DashboardWin.Bars.ChartWeightedSeriesGalleryItem()
        Dim ChartFinancialSeriesGalleryGroup1 As DevExpress.DashboardWin.Bars.ChartFinancialSeriesGalleryGroup = New DevExpress.DashboardWin.Bars.ChartFinancialSeriesGalleryGroup()
        Dim ChartHighLowCloseSeriesGalleryItem1 As DevExpress.DashboardWin.Bars.ChartHighLowCloseSeriesGalleryItem = New DevExpress.DashboardWin.Bars.ChartHighLowCloseSeriesGalleryItem()
        Dim ChartCandleStickSeriesGalleryItem1 As DevExpress.DashboardWin.Bars.ChartCandleStickSeriesGalleryItem = New DevExpress.DashboardWin.Bars.ChartCandleStickSeriesGalleryItem()
        Dim ChartStockSeriesGalleryItem1 As DevExpress.DashboardWin.Bars.ChartStockSeriesGalleryItem = New DevExpress.DashboardWin.Bars.ChartStockSeriesGalleryItem()
        Dim ChartInsideHorizontalLegendGalleryGroup1 As DevExpress.DashboardWin.Bars.ChartInsideHorizontalLegendGalleryGroup = New DevExpress.DashboardWin.Bars.ChartInsideHorizontalLegendGalleryGroup()
        Dim ChartLegendInsideTopLeftHorizontalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendInsideTopLeftHorizontalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendInsideTopLeftHorizontalGalleryItem()
        Dim ChartLegendInsideTopCenterHorizontalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendInsideTopCenterHorizontalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendInsideTopCenterHorizontalGalleryItem()
        Dim ChartLegendInsideTopRightHorizontalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendInsideTopRightHorizontalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendInsideTopRightHorizontalGalleryItem()
        Dim ChartLegendInsideBottomLeftHorizontalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendInsideBottomLeftHorizontalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendInsideBottomLeftHorizontalGalleryItem()
        Dim ChartLegendInsideBottomCenterHorizontalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendInsideBottomCenterHorizontalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendInsideBottomCenterHorizontalGalleryItem()
        Dim ChartLegendInsideBottomRightHorizontalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendInsideBottomRightHorizontalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendInsideBottomRightHorizontalGalleryItem()
        Dim ChartInsideVerticalLegendGalleryGroup1 As DevExpress.DashboardWin.Bars.ChartInsideVerticalLegendGalleryGroup = New DevExpress.DashboardWin.Bars.ChartInsideVerticalLegendGalleryGroup()
        Dim ChartLegendInsideTopLeftVerticalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendInsideTopLeftVerticalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendInsideTopLeftVerticalGalleryItem()
        Dim ChartLegendInsideTopCenterVerticalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendInsideTopCenterVerticalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendInsideTopCenterVerticalGalleryItem()
        Dim ChartLegendInsideTopRightVerticalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendInsideTopRightVerticalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendInsideTopRightVerticalGalleryItem()
        Dim ChartLegendInsideBottomLeftVerticalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendInsideBottomLeftVerticalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendInsideBottomLeftVerticalGalleryItem()
        Dim ChartLegendInsideBottomCenterVerticalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendInsideBottomCenterVerticalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendInsideBottomCenterVerticalGalleryItem()
        Dim ChartLegendInsideBottomRightVerticalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendInsideBottomRightVerticalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendInsideBottomRightVerticalGalleryItem()
        Dim ChartOutsideHorizontalLegendGalleryGroup1 As DevExpress.DashboardWin.Bars.ChartOutsideHorizontalLegendGalleryGroup = New DevExpress.DashboardWin.Bars.ChartOutsideHorizontalLegendGalleryGroup()
        Dim ChartLegendOutsideTopLeftHorizontalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendOutsideTopLeftHorizontalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendOutsideTopLeftHorizontalGalleryItem()
        Dim ChartLegendOutsideTopCenterHorizontalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendOutsideTopCenterHorizontalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendOutsideTopCenterHorizontalGalleryItem()
        Dim ChartLegendOutsideTopRightHorizontalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendOutsideTopRightHorizontalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendOutsideTopRightHorizontalGalleryItem()
        Dim ChartLegendOutsideBottomLeftHorizontalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendOutsideBottomLeftHorizontalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendOutsideBottomLeftHorizontalGalleryItem()
        Dim ChartLegendOutsideBottomCenterHorizontalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendOutsideBottomCenterHorizontalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendOutsideBottomCenterHorizontalGalleryItem()
        Dim ChartLegendOutsideBottomRightHorizontalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendOutsideBottomRightHorizontalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendOutsideBottomRightHorizontalGalleryItem()
        Dim ChartOutsideVerticalLegendGalleryGroup1 As DevExpress.DashboardWin.Bars.ChartOutsideVerticalLegendGalleryGroup = New DevExpress.DashboardWin.Bars.ChartOutsideVerticalLegendGalleryGroup()
        Dim ChartLegendOutsideTopLeftVerticalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendOutsideTopLeftVerticalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendOutsideTopLeftVerticalGalleryItem()
        Dim ChartLegendOutsideTopRightVerticalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendOutsideTopRightVerticalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendOutsideTopRightVerticalGalleryItem()
        Dim ChartLegendOutsideBottomLeftVerticalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendOutsideBottomLeftVerticalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendOutsideBottomLeftVerticalGalleryItem()
        Dim ChartLegendOutsideBottomRightVerticalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendOutsideBottomRightVerticalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendOutsideBottomRightVerticalGalleryItem()
        Dim RangePointLineSeriesGalleryGroup1 As DevExpress.DashboardWin.Bars.RangePointLineSeriesGalleryGroup = New DevExpress.DashboardWin.Bars.RangePointLineSeriesGalleryGroup()
        Dim RangeLineSeriesGalleryItem1 As DevExpress.DashboardWin.Bars.RangeLineSeriesGalleryItem = New DevExpress.DashboardWin.Bars.RangeLineSeriesGalleryItem()
        Dim RangeStackedLineSeriesGalleryItem1 As DevExpress.DashboardWin.Bars.RangeStackedLineSeriesGalleryItem = New DevExpress.DashboardWin.Bars.RangeStackedLineSeriesGalleryItem()
        Dim RangeFullStackedLineSeriesGalleryItem1 As DevExpress.DashboardWin.Bars.RangeFullStackedLineSeriesGalleryItem = New DevExpress.DashboardWin.Bars.RangeFullStackedLineSeriesGalleryItem()
        Dim RangeAreaSeriesGalleryGroup1 As DevExpress.DashboardWin.Bars.RangeAreaSeriesGalleryGroup = New DevExpress.DashboardWin.Bars.RangeAreaSeriesGalleryGroup()
        Dim RangeAreaSeriesGalleryItem1 As DevExpress.DashboardWin.Bars.RangeAreaSeriesGalleryItem = New DevExpress.DashboardWin.Bars.RangeAreaSeriesGalleryItem()
        Dim RangeStackedAreaSeriesGalleryItem1 As DevExpress.DashboardWin.Bars.RangeStackedAreaSeriesGalleryItem = New DevExpress.DashboardWin.Bars.RangeStackedAreaSeriesGalleryItem()
        Dim RangeFullStackedAreaSeriesGalleryItem1 As DevExpress.DashboardWin.Bars.RangeFullStackedAreaSeriesGalleryItem = New DevExpress.DashboardWin.Bars.RangeFullStackedAreaSeriesGalleryItem()
        Dim RangeBarSeriesGalleryGroup1 As DevExpress.DashboardWin.Bars.RangeBarSeriesGalleryGroup = New DevExpress.DashboardWin.Bars.RangeBarSeriesGalleryGroup()
        Dim RangeBarSeriesGalleryItem1 As DevExpress.DashboardWin.Bars.RangeBarSeriesGalleryItem = New DevExpress.DashboardWin.Bars.RangeBarSeriesGalleryItem()
        Dim RangeStackedBarSeriesGalleryItem1 As DevExpress.DashboardWin.Bars.RangeStackedBarSeriesGalleryItem = New DevExpress.DashboardWin.Bars.RangeStackedBarSeriesGalleryItem()
        Dim RangeFullStackedBarSeriesGalleryItem1 As DevExpress.DashboardWin.Bars.RangeFullStackedBarSeriesGalleryItem = New DevExpress.DashboardWin.Bars.RangeFullStackedBarSeriesGalleryItem()
        Dim MapVerticalLegendGalleryGroup1 As DevExpress.DashboardWin.Bars.MapVerticalLegendGalleryGroup = New DevExpress.DashboardWin.Bars.MapVerticalLegendGalleryGroup()
        Dim MapLegendTopLeftVerticalGalleryItem1 As DevExpress.DashboardWin.Bars.MapLegendTopLeftVerticalGalleryItem = New DevExpress.DashboardWin.Bars.MapLegendTopLeftVerticalGalleryItem()
        Dim MapLegendTopCenterVerticalGalleryItem1 As DevExpress.DashboardWin.Bars.MapLegendTopCenterVerticalGalleryItem = New DevExpress.DashboardWin.Bars.MapLegendTopCenterVerticalGalleryItem()
        Dim MapLegendTopRightVerticalGalleryItem1 As DevExpress.DashboardWin.Bars.MapLegendTopRightVerticalGalleryItem = New DevExpress.DashboardWin.Bars.MapLegendTopRightVerticalGalleryItem()
        Dim MapLegendBottomLeftVerticalGalleryItem1 As DevExpress.DashboardWin.Bars.MapLegendBottomLeftVerticalGalleryItem = New DevExpress.DashboardWin.Bars.MapLegendBottomLeftVerticalGalleryItem()
        Dim MapLegendBottomCenterVerticalGalleryItem1 As DevExpress.DashboardWin.Bars.MapLegendBottomCenterVerticalGalleryItem = New DevExpress.DashboardWin.Bars.MapLegendBottomCenterVerticalGalleryItem()
        Dim MapLegendBottomRightVerticalGalleryItem1 As DevExpress.DashboardWin.Bars.MapLegendBottomRightVerticalGalleryItem = New DevExpress.DashboardWin.Bars.MapLegendBottomRightVerticalGalleryItem()
        Dim MapHorizontalLegendGalleryGroup1 As DevExpress.DashboardWin.Bars.MapHorizontalLegendGalleryGroup = New DevExpress.DashboardWin.Bars.MapHorizontalLegendGalleryGroup()
        Dim MapLegendTopLeftHorizontalGalleryItem1 As DevExpress.DashboardWin.Bars.MapLegendTopLeftHorizontalGalleryItem = New DevExpress.DashboardWin.Bars.MapLegendTopLeftHorizontalGalleryItem()
        Dim MapLegendTopCenterHorizontalGalleryItem1 As DevExpress.DashboardWin.Bars.MapLegendTopCenterHorizontalGalleryItem = New DevExpress.DashboardWin.Bars.MapLegendTopCenterHorizontalGalleryItem()
        Dim MapLegendTopRightHorizontalGalleryItem1 As DevExpress.DashboardWin.Bars.MapLegendTopRightHorizontalGalleryItem = New DevExpress.DashboardWin.Bars.MapLegendTopRightHorizontalGalleryItem()
        Dim MapLegendBottomLeftHorizontalGalleryItem1 As DevExpress.DashboardWin.Bars.MapLegendBottomLeftHorizontalGalleryItem = New DevExpress.DashboardWin.Bars.MapLegendBottomLeftHorizontalGalleryItem()
        Dim MapLegendBottomCenterHorizontalGalleryItem1 As DevExpress.DashboardWin.Bars.MapLegendBottomCenterHorizontalGalleryItem = New DevExpress.DashboardWin.Bars.MapLegendBottomCenterHorizontalGalleryItem()
        Dim MapLegendBottomRightHorizontalGalleryItem1 As DevExpress.DashboardWin.Bars.MapLegendBottomRightHorizontalGalleryItem = New DevExpress.DashboardWin.Bars.MapLegendBottomRightHorizontalGalleryItem()
        Dim MapWeightedLegendGalleryGroup1 As DevExpress.DashboardWin.Bars.MapWeightedLegendGalleryGroup = New DevExpress.DashboardWin.Bars.MapWeightedLegendGalleryGroup()
        Dim MapWeightedLegendTopLeftGalleryItem1 As DevExpress.DashboardWin.Bars.MapWeightedLegendTopLeftGalleryItem = New DevExpress.DashboardWin.Bars.MapWeightedLegendTopLeftGalleryItem()
        Dim MapWeightedLegendTopCenterGalleryItem1 As DevExpress.DashboardWin.Bars.MapWeightedLegendTopCenterGalleryItem = New DevExpress.DashboardWin.Bars.MapWeightedLegendTopCenterGalleryItem()
        Dim MapWeightedLegendTopRightGalleryItem1 As DevExpress.DashboardWin.Bars.MapWeightedLegendTopRightGalleryItem = New DevExpress.DashboardWin.Bars.MapWeightedLegendTopRightGalleryItem()
        Dim MapWeightedLegendBottomLeftGalleryItem1 As DevExpress.DashboardWin.Bars.MapWeightedLegendBottomLeftGalleryItem = New DevExpress.DashboardWin.Bars.MapWeightedLegendBottomLeftGalleryItem()
        Dim MapWeightedLegendBottomCenterGalleryItem1 As DevExpress.DashboardWin.Bars.MapWeightedLegendBottomCenterGalleryItem = New DevExpress.DashboardWin.Bars.MapWeightedLegendBottomCenterGalleryItem()
        Dim MapWeightedLegendBottomRightGalleryItem1 As DevExpress.DashboardWin.Bars.MapWeightedLegendBottomRightGalleryItem = New DevExpress.DashboardWin.Bars.MapWeightedLegendBottomRightGalleryItem()
        Dim GalleryItemGroup1 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup()
        Dim GalleryItem1 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem2 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem4 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem5 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem6 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem7 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem8 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem9 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem10 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem11 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem12 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem13 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem14 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem15 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem16 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem17 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem18 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem19 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem20 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem21 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem22 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem23 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem24 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem25 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItemGroup2 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup()
        Dim GalleryItemGroup3 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup()
        Dim GalleryItemGroup4 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup()
        Dim SkinPaddingEdges1 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        CType(ChartBarSeriesGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(ChartStackedBarSeriesGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(ChartFullStackedBarSeriesGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        ChartBarSeriesGalleryGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {ChartBarSeriesGalleryItem1, ChartStackedBarSeriesGalleryItem1, ChartFullStackedBarSeriesGalleryItem1})
        CType(ChartPointSeriesGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(ChartLineSeriesGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(ChartStackedLineSeriesGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(ChartFullStackedLineSeriesGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(ChartStepLineSeriesGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(ChartSplineSeriesGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        ChartPointLineSeriesGalleryGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {ChartPointSeriesGalleryItem1, ChartLineSeriesGalleryItem1, ChartStackedLineSeriesGalleryItem1, ChartFullStackedLineSeriesGalleryItem1, ChartStepLineSeriesGalleryItem1, ChartSplineSeriesGalleryItem1})
        CType(ChartAreaSeriesGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(ChartStackedAreaSeriesGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(ChartFullStackedAreaSeriesGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(ChartStepAreaSeriesGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(ChartSplineAreaSeriesGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(ChartStackedSplineAreaSeriesGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(ChartFullStackedSplineAreaSeriesGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        ChartAreaSeriesGalleryGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {ChartAreaSeriesGalleryItem1, ChartStackedAreaSeriesGalleryItem1, ChartFullStackedAreaSeriesGalleryItem1, ChartStepAreaSeriesGalleryItem1, ChartSplineAreaSeriesGalleryItem1, ChartStackedSplineAreaSeriesGalleryItem1, ChartFullStackedSplineAreaSeriesGalleryItem1})
        CType(ChartSideBySideRangeBarSeriesGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(ChartRangeAreaSeriesGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        ChartRangeSeriesGalleryGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {ChartSideBySideRangeBarSeriesGalleryItem1, ChartRangeAreaSeriesGalleryItem1})
        CType(ChartWeightedSeriesGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        ChartBubbleSeriesGalleryGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {ChartWeightedSeriesGalleryItem1})
        CType(ChartHighLowCloseSeriesGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(ChartCandleStickSeriesGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(ChartStockSeriesGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        ChartFinancialSeriesGalleryGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {ChartHighLowCloseSeriesGalleryItem1, ChartCandleStickSeriesGalleryItem1, ChartStockSeriesGalleryItem1})
        Me.GalleryChartSeriesTypeItem1.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartBarSeriesGalleryGroup1, ChartPointLineSeriesGalleryGroup1, ChartAreaSeriesGalleryGroup1, ChartRangeSeriesGalleryGroup1, ChartBubbleSeriesGalleryGroup1, ChartFinancialSeriesGalleryGroup1})
        Me.GalleryChartSeriesTypeItem1.Gallery.ImageSize = New System.Drawing.Size(37, 39)
        Me.GalleryChartSeriesTypeItem1.Gallery.RowCount = 8
        Me.GalleryChartSeriesTypeItem1.Id = 641
        Me.GalleryChartSeriesTypeItem1.Name = "GalleryChartSeriesTypeItem1"
        Me.GalleryScatterChartLegendPositionItem1.Gallery.ColumnCount = 3
        CType(ChartLegendInsideTopLeftHorizontalGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(ChartLegendInsideTopCenterHorizontalGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(ChartLegendInsideTopRightHorizontalGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(ChartLegendInsideBottomLeftHorizontalGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(ChartLegendInsideBottomCenterHorizontalGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(ChartLegendInsideBottomRightHorizontalGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        ChartInsideHorizontalLegendGalleryGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {ChartLegendInsideTopLeftHorizontalGalleryItem1, ChartLegendInsideTopCenterHorizontalGalleryItem1, ChartLegendInsideTopRightHorizontalGalleryItem1, ChartLegendInsideBottomLeftHorizontalGalleryItem1, ChartLegendInsideBottomCenterHorizontalGalleryItem1, ChartLegendInsideBottomRightHorizontalGalleryItem1})
        CType(ChartLegendInsideTopLeftVerticalGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(ChartLegendInsideTopCenterVerticalGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(ChartLegendInsideTopRightVerticalGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(ChartLegendInsideBottomLeftVerticalGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(ChartLegendInsideBottomCenterVerticalGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(ChartLegendInsideBottomRightVerticalGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        ChartInsideVerticalLegendGalleryGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {ChartLegendInsideTopLeftVerticalGalleryItem1, ChartLegendInsideTopCenterVerticalGalleryItem1, ChartLegendInsideTopRightVerticalGalleryItem1, ChartLegendInsideBottomLeftVerticalGalleryItem1, ChartLegendInsideBottomCenterVerticalGalleryItem1, ChartLegendInsideBottomRightVerticalGalleryItem1})
        CType(ChartLegendOutsideTopLeftHorizontalGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(ChartLegendOutsideTopCenterHorizontalGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(ChartLegendOutsideTopRightHorizontalGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(ChartLegendOutsideBottomLeftHorizontalGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(ChartLegendOutsideBottomCenterHorizontalGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(ChartLegendOutsideBottomRightHorizontalGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        ChartOutsideHorizontalLegendGalleryGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {ChartLegendOutsideTopLeftHorizontalGalleryItem1, ChartLegendOutsideTopCenterHorizontalGalleryItem1, ChartLegendOutsideTopRightHorizontalGalleryItem1, ChartLegendOutsideBottomLeftHorizontalGalleryItem1, ChartLegendOutsideBottomCenterHorizontalGalleryItem1, ChartLegendOutsideBottomRightHorizontalGalleryItem1})
        CType(ChartLegendOutsideTopLeftVerticalGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(ChartLegendOutsideTopRightVerticalGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(ChartLegendOutsideBottomLeftVerticalGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(ChartLegendOutsideBottomRightVerticalGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        ChartOutsideVerticalLegendGalleryGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {ChartLegendOutsideTopLeftVerticalGalleryItem1, ChartLegendOutsideTopRightVerticalGalleryItem1, ChartLegendOutsideBottomLeftVerticalGalleryItem1, ChartLegendOutsideBottomRightVerticalGalleryItem1})
        Me.GalleryScatterChartLegendPositionItem1.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartInsideHorizontalLegendGalleryGroup1, ChartInsideVerticalLegendGalleryGroup1, ChartOutsideHorizontalLegendGalleryGroup1, ChartOutsideVerticalLegendGalleryGroup1})
        Me.GalleryScatterChartLegendPositionItem1.Gallery.ImageSize = New System.Drawing.Size(37, 39)
        Me.GalleryScatterChartLegendPositionItem1.Gallery.RowCount = 8
        Me.GalleryScatterChartLegendPositionItem1.Id = 642
        Me.GalleryScatterChartLegendPositionItem1.Name = "GalleryScatterChartLegendPositionItem1"
        Me.GalleryRangeFilterSeriesTypeItem1.Gallery.ColumnCount = 3
        CType(RangeLineSeriesGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(RangeStackedLineSeriesGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(RangeFullStackedLineSeriesGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        RangePointLineSeriesGalleryGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {RangeLineSeriesGalleryItem1, RangeStackedLineSeriesGalleryItem1, RangeFullStackedLineSeriesGalleryItem1})
        CType(RangeAreaSeriesGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(RangeStackedAreaSeriesGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(RangeFullStackedAreaSeriesGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        RangeAreaSeriesGalleryGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {RangeAreaSeriesGalleryItem1, RangeStackedAreaSeriesGalleryItem1, RangeFullStackedAreaSeriesGalleryItem1})
        CType(RangeBarSeriesGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(RangeStackedBarSeriesGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(RangeFullStackedBarSeriesGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        RangeBarSeriesGalleryGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {RangeBarSeriesGalleryItem1, RangeStackedBarSeriesGalleryItem1, RangeFullStackedBarSeriesGalleryItem1})
        Me.GalleryRangeFilterSeriesTypeItem1.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {RangePointLineSeriesGalleryGroup1, RangeAreaSeriesGalleryGroup1, RangeBarSeriesGalleryGroup1})
        Me.GalleryRangeFilterSeriesTypeItem1.Gallery.ImageSize = New System.Drawing.Size(37, 39)
        Me.GalleryRangeFilterSeriesTypeItem1.Id = 643
        Me.GalleryRangeFilterSeriesTypeItem1.Name = "GalleryRangeFilterSeriesTypeItem1"
        Me.GalleryMapLegendPositionItem1.Gallery.ColumnCount = 3
        CType(MapLegendTopLeftVerticalGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(MapLegendTopCenterVerticalGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(MapLegendTopRightVerticalGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(MapLegendBottomLeftVerticalGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(MapLegendBottomCenterVerticalGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(MapLegendBottomRightVerticalGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        MapVerticalLegendGalleryGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {MapLegendTopLeftVerticalGalleryItem1, MapLegendTopCenterVerticalGalleryItem1, MapLegendTopRightVerticalGalleryItem1, MapLegendBottomLeftVerticalGalleryItem1, MapLegendBottomCenterVerticalGalleryItem1, MapLegendBottomRightVerticalGalleryItem1})
        CType(MapLegendTopLeftHorizontalGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(MapLegendTopCenterHorizontalGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(MapLegendTopRightHorizontalGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(MapLegendBottomLeftHorizontalGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(MapLegendBottomCenterHorizontalGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(MapLegendBottomRightHorizontalGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        MapHorizontalLegendGalleryGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {MapLegendTopLeftHorizontalGalleryItem1, MapLegendTopCenterHorizontalGalleryItem1, MapLegendTopRightHorizontalGalleryItem1, MapLegendBottomLeftHorizontalGalleryItem1, MapLegendBottomCenterHorizontalGalleryItem1, MapLegendBottomRightHorizontalGalleryItem1})
        Me.GalleryMapLegendPositionItem1.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {MapVerticalLegendGalleryGroup1, MapHorizontalLegendGalleryGroup1})
        Me.GalleryMapLegendPositionItem1.Gallery.ImageSize = New System.Drawing.Size(37, 39)
        Me.GalleryMapLegendPositionItem1.Gallery.RowCount = 4
        Me.GalleryMapLegendPositionItem1.Id = 644
        Me.GalleryMapLegendPositionItem1.Name = "GalleryMapLegendPositionItem1"
        Me.GalleryWeightedLegendPositionItem1.Gallery.ColumnCount = 3
        CType(MapWeightedLegendTopLeftGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(MapWeightedLegendTopCenterGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(MapWeightedLegendTopRightGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(MapWeightedLegendBottomLeftGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(MapWeightedLegendBottomCenterGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        CType(MapWeightedLegendBottomRightGalleryItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = ""
        MapWeightedLegendGalleryGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {MapWeightedLegendTopLeftGalleryItem1, MapWeightedLegendTopCenterGalleryItem1, MapWeightedLegendTopRightGalleryItem1, MapWeightedLegendBottomLeftGalleryItem1, MapWeightedLegendBottomCenterGalleryItem1, MapWeightedLegendBottomRightGalleryItem1})
        Me.GalleryWeightedLegendPositionItem1.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {MapWeightedLegendGalleryGroup1})
        Me.GalleryWeightedLegendPositionItem1.Gallery.ImageSize = New System.Drawing.Size(37, 39)
        Me.GalleryWeightedLegendPositionItem1.Gallery.RowCount = 2
        Me.GalleryWeightedLegendPositionItem1.Id = 645
        Me.GalleryWeightedLegendPositionItem1.Name = "GalleryWeightedLegendPositionItem1"
        Me.DashboardSkinsBarItem5.Gallery.AllowHoverImages = True
        Me.DashboardSkinsBarItem5.Gallery.ColumnCount = 4
        Me.DashboardSkinsBarItem5.Gallery.FixedHoverImageSize = False
        GalleryItemGroup1.Caption = "Temas Estándar"
        GalleryItem1.Caption = "Basic"
        GalleryItem1.Checked = True
        GalleryItem1.Hint = "Basic"
        GalleryItem1.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage100"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem1.Tag = "Basic"
        GalleryItem1.Value = "Basic"
        GalleryItem2.Caption = "The Bezier"
        GalleryItem2.Hint = "The Bezier"
        GalleryItem2.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage101"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem2.Tag = "The Bezier"
        GalleryItem2.Value = "The Bezier"
        GalleryItem3.Caption = "WXI"
        GalleryItem3.Hint = "WXI"
        GalleryItem3.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage102"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem3.Tag = "WXI"
        GalleryItem3.Value = "WXI"
        GalleryItem4.Caption = "WXI Compact"
        GalleryItem4.Hint = "WXI Compact"
        GalleryItem4.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage103"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem4.Tag = "WXI"
        GalleryItem4.Value = "WXI"
        GalleryItem5.Caption = "Office 2019 Colorful"
        GalleryItem5.Hint = "Office 2019 Colorful"
        GalleryItem5.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage104"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem5.Tag = "Office 2019 Colorful"
        GalleryItem5.Value = "Office 2019 Colorful"
        GalleryItem6.Caption = "Office 2019 Black"
        GalleryItem6.Hint = "Office 2019 Black"
        GalleryItem6.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage105"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem6.Tag = "Office 2019 Black"
        GalleryItem6.Value = "Office 2019 Black"
        GalleryItem7.Caption = "Office 2019 White"
        GalleryItem7.Hint = "Office 2019 White"
        GalleryItem7.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage106"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem7.Tag = "Office 2019 White"
        GalleryItem7.Value = "Office 2019 White"
        GalleryItem8.Caption = "Office 2019 Dark Gray"
        GalleryItem8.Hint = "Office 2019 Dark Gray"
        GalleryItem8.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage107"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem8.Tag = "Office 2019 Dark Gray"
        GalleryItem8.Value = "Office 2019 Dark Gray"
        GalleryItem9.Caption = "DevExpress Style"
        GalleryItem9.Hint = "DevExpress Style"
        GalleryItem9.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage108"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem9.Tag = "DevExpress Style"
        GalleryItem9.Value = "DevExpress Style"
        GalleryItem10.Caption = "High Contrast"
        GalleryItem10.Hint = "High Contrast"
        GalleryItem10.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage109"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem10.Tag = "High Contrast"
        GalleryItem10.Value = "High Contrast"
        GalleryItem11.Caption = "DevExpress Dark Style"
        GalleryItem11.Hint = "DevExpress Dark Style"
        GalleryItem11.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage110"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem11.Tag = "DevExpress Dark Style"
        GalleryItem11.Value = "DevExpress Dark Style"
        GalleryItem12.Caption = "Office 2016 Colorful"
        GalleryItem12.Hint = "Office 2016 Colorful"
        GalleryItem12.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage111"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem12.Tag = "Office 2016 Colorful"
        GalleryItem12.Value = "Office 2016 Colorful"
        GalleryItem13.Caption = "Office 2016 Dark"
        GalleryItem13.Hint = "Office 2016 Dark"
        GalleryItem13.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage112"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem13.Tag = "Office 2016 Dark"
        GalleryItem13.Value = "Office 2016 Dark"
        GalleryItem14.Caption = "Office 2016 Black"
        GalleryItem14.Hint = "Office 2016 Black"
        GalleryItem14.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage113"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem14.Tag = "Office 2016 Black"
        GalleryItem14.Value = "Office 2016 Black"
        GalleryItem15.Caption = "Office 2013"
        GalleryItem15.Hint = "Office 2013"
        GalleryItem15.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage114"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem15.Tag = "Office 2013"
        GalleryItem15.Value = "Office 2013"
        GalleryItem16.Caption = "Office 2013 Dark Gray"
        GalleryItem16.Hint = "Office 2013 Dark Gray"
        GalleryItem16.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage115"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem16.Tag = "Office 2013 Dark Gray"
        GalleryItem16.Value = "Office 2013 Dark Gray"
        GalleryItem17.Caption = "Office 2013 Light Gray"
        GalleryItem17.Hint = "Office 2013 Light Gray"
        GalleryItem17.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage116"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem17.Tag = "Office 2013 Light Gray"
        GalleryItem17.Value = "Office 2013 Light Gray"
        GalleryItem18.Caption = "Office 2010 Blue"
        GalleryItem18.Hint = "Office 2010 Blue"
        GalleryItem18.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage117"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem18.Tag = "Office 2010 Blue"
        GalleryItem18.Value = "Office 2010 Blue"
        GalleryItem19.Caption = "Office 2010 Black"
        GalleryItem19.Hint = "Office 2010 Black"
        GalleryItem19.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage118"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem19.Tag = "Office 2010 Black"
        GalleryItem19.Value = "Office 2010 Black"
        GalleryItem20.Caption = "Office 2010 Silver"
        GalleryItem20.Hint = "Office 2010 Silver"
        GalleryItem20.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage119"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem20.Tag = "Office 2010 Silver"
        GalleryItem20.Value = "Office 2010 Silver"
        GalleryItem21.Caption = "Visual Studio 2013 Blue"
        GalleryItem21.Hint = "Visual Studio 2013 Blue"
        GalleryItem21.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage120"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem21.Tag = "Visual Studio 2013 Blue"
        GalleryItem21.Value = "Visual Studio 2013 Blue"
        GalleryItem22.Caption = "Visual Studio 2013 Dark"
        GalleryItem22.Hint = "Visual Studio 2013 Dark"
        GalleryItem22.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage121"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem22.Tag = "Visual Studio 2013 Dark"
        GalleryItem22.Value = "Visual Studio 2013 Dark"
        GalleryItem23.Caption = "Visual Studio 2013 Light"
        GalleryItem23.Hint = "Visual Studio 2013 Light"
        GalleryItem23.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage122"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem23.Tag = "Visual Studio 2013 Light"
        GalleryItem23.Value = "Visual Studio 2013 Light"
        GalleryItem24.Caption = "Seven Classic"
        GalleryItem24.Hint = "Seven Classic"
        GalleryItem24.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage123"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem24.Tag = "Seven Classic"
        GalleryItem24.Value = "Seven Classic"
        GalleryItem25.Caption = "VS2010"
        GalleryItem25.Hint = "VS2010"
        GalleryItem25.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage124"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem25.Tag = "VS2010"
        GalleryItem25.Value = "VS2010"
        GalleryItemGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {GalleryItem1, GalleryItem2, GalleryItem3, GalleryItem4, GalleryItem5, GalleryItem6, GalleryItem7, GalleryItem8, GalleryItem9, GalleryItem10, GalleryItem11, GalleryItem12, GalleryItem13, GalleryItem14, GalleryItem15, GalleryItem16, GalleryItem17, GalleryItem18, GalleryItem19, GalleryItem20, GalleryItem21, GalleryItem22, GalleryItem23, GalleryItem24, GalleryItem25})
        GalleryItemGroup2.Caption = "Temas Adicionales"
        GalleryItemGroup2.Visible = False
        GalleryItemGroup3.Caption = "Temas Estándar"
        GalleryItemGroup3.Visible = False
        GalleryItemGroup4.Caption = "Temas Personalizados"
        GalleryItemGroup4.Visible = False
        Me.DashboardSkinsBarItem5.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup1, GalleryItemGroup2, GalleryItemGroup3, GalleryItemGroup4})
        Me.DashboardSkinsBarItem5.Gallery.ImageSize = New System.Drawing.Size(19, 20)
        Me.DashboardSkinsBarItem5.Gallery.ItemCheckMode = DevExpress.XtraBars.Ribbon.Gallery.ItemCheckMode.SingleCheck
        Me.DashboardSkinsBarItem5.Gallery.ItemImageLayout = DevExpress.Utils.Drawing.ImageLayoutMode.[Default]
        Me.DashboardSkinsBarItem5.Gallery.ItemImageLocation = DevExpress.Utils.Locations.Top
        SkinPaddingEdges1.Left = 9
        SkinPaddingEdges1.Right = 9
        Me.DashboardSkinsBarItem5.Gallery.ItemImagePadding = SkinPaddingEdges1
        Me.DashboardSkinsBarItem5.Id = 646
        Me.DashboardSkinsBarItem5.ImageOptions.SvgImage = CType(resources.GetObject("DashboardSkinsBarItem5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.DashboardSkinsBarItem5.Name = "DashboardSkinsBarItem5"
        Me.DashboardSkinsBarItem5.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.DashboardSkinDropDownButtonItem2.Id = 647
        Me.DashboardSkinDropDownButtonItem2.Name = "DashboardSkinDropDownButtonItem2"
        Me.DashboardSkinPaletteRibbonGalleryBarItem2.Id = 648
        Me.DashboardSkinPaletteRibbonGalleryBarItem2.Name = "DashboardSkinPaletteRibbonGalleryBarItem2"
        Me.PivotToolsRibbonPageCategory1.Control = Me.DashboardDesigner1
        Me.PivotToolsRibbonPageCategory1.Name = "PivotToolsRibbonPageCategory1"
        Me.PivotToolsRibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.DataRibbonPage1, Me.DashboardItemDesignRibbonPage1})
        Me.PivotToolsRibbonPageCategory1.Visible = False
        Me.DataRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.FilteringRibbonPageGroup1, Me.InteractivitySettingsRibbonPageGroup1})
        Me.DataRibbonPage1.Name = "DataRibbonPage1"
        Me.DataRibbonPage1.Visible = False
        Me.FilteringRibbonPageGroup1.AllowTextClipping = False
        Me.FilteringRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.FilteringRibbonPageGroup1.ItemLinks.Add(Me.EditFilterBarItem1)
        Me.FilteringRibbonPageGroup1.ItemLinks.Add(Me.ClearFilterBarItem1)
        Me.FilteringRibbonPageGroup1.ItemLinks.Add(Me.EditVisibleDataFilterBarItem1)
        Me.FilteringRibbonPageGroup1.Name = "FilteringRibbonPageGroup1"
        Me.InteractivitySettingsRibbonPageGroup1.AllowTextClipping = False
        Me.InteractivitySettingsRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.InteractivitySettingsRibbonPageGroup1.ItemLinks.Add(Me.IgnoreMasterFiltersBarItem1)
        Me.InteractivitySettingsRibbonPageGroup1.Name = "InteractivitySettingsRibbonPageGroup1"
        Me.DashboardItemDesignRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.CommonItemDesignRibbonPageGroup1, Me.PivotInitialStateRibbonPageGroup1, Me.PivotLayoutRibbonPageGroup1})
        Me.DashboardItemDesignRibbonPage1.Name = "DashboardItemDesignRibbonPage1"
        Me.DashboardItemDesignRibbonPage1.Visible = False
        Me.CommonItemDesignRibbonPageGroup1.AllowTextClipping = False
        Me.CommonItemDesignRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.CommonItemDesignRibbonPageGroup1.ItemLinks.Add(Me.ShowItemCaptionBarItem1)
        Me.CommonItemDesignRibbonPageGroup1.ItemLinks.Add(Me.EditItemNamesBarItem1)
        Me.CommonItemDesignRibbonPageGroup1.Name = "CommonItemDesignRibbonPageGroup1"
        Me.PivotInitialStateRibbonPageGroup1.AllowTextClipping = False
        Me.PivotInitialStateRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.PivotInitialStateRibbonPageGroup1.ItemLinks.Add(Me.PivotInitialStateBarItem1)
        Me.PivotInitialStateRibbonPageGroup1.Name = "PivotInitialStateRibbonPageGroup1"
        Me.PivotLayoutRibbonPageGroup1.AllowTextClipping = False
        Me.PivotLayoutRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.PivotLayoutRibbonPageGroup1.ItemLinks.Add(Me.PivotShowTotalsBarItem1)
        Me.PivotLayoutRibbonPageGroup1.ItemLinks.Add(Me.PivotShowGrandTotalsBarItem1)
        Me.PivotLayoutRibbonPageGroup1.ItemLinks.Add(Me.PivotLayoutTypeBarItem1)
        Me.PivotLayoutRibbonPageGroup1.ItemLinks.Add(Me.PivotRowTotalsPositionBarItem1)
        Me.PivotLayoutRibbonPageGroup1.ItemLinks.Add(Me.PivotColumnTotalsPositionBarItem1)
        Me.PivotLayoutRibbonPageGroup1.ItemLinks.Add(Me.PivotValuesPositionBarItem1)
        Me.PivotLayoutRibbonPageGroup1.ItemLinks.Add(Me.PivotResetLayoutOptionsBarItem1)
        Me.PivotLayoutRibbonPageGroup1.Name = "PivotLayoutRibbonPageGroup1"
        Me.GridToolsRibbonPageCategory1.Control = Me.DashboardDesigner1
        Me.GridToolsRibbonPageCategory1.Name = "GridToolsRibbonPageCategory1"
        Me.GridToolsRibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.DataRibbonPage2, Me.DashboardItemDesignRibbonPage2})
        Me.GridToolsRibbonPageCategory1.Visible = False
        Me.DataRibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.FilteringRibbonPageGroup2, Me.MasterFilterRibbonPageGroup1, Me.InteractivitySettingsRibbonPageGroup2})
        Me.DataRibbonPage2.Name = "DataRibbonPage2"
        Me.DataRibbonPage2.Visible = False
        Me.FilteringRibbonPageGroup2.AllowTextClipping = False
        Me.FilteringRibbonPageGroup2.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.FilteringRibbonPageGroup2.ItemLinks.Add(Me.EditFilterBarItem1)
        Me.FilteringRibbonPageGroup2.ItemLinks.Add(Me.ClearFilterBarItem1)
        Me.FilteringRibbonPageGroup2.ItemLinks.Add(Me.EditVisibleDataFilterBarItem1)
        Me.FilteringRibbonPageGroup2.Name = "FilteringRibbonPageGroup2"
        Me.MasterFilterRibbonPageGroup1.AllowTextClipping = False
        Me.MasterFilterRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.MasterFilterRibbonPageGroup1.ItemLinks.Add(Me.MasterFilterBarItem1)
        Me.MasterFilterRibbonPageGroup1.ItemLinks.Add(Me.MultipleValuesMasterFilterBarItem1)
        Me.MasterFilterRibbonPageGroup1.ItemLinks.Add(Me.DrillDownBarItem1)
        Me.MasterFilterRibbonPageGroup1.Name = "MasterFilterRibbonPageGroup1"
        Me.InteractivitySettingsRibbonPageGroup2.AllowTextClipping = False
        Me.InteractivitySettingsRibbonPageGroup2.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.InteractivitySettingsRibbonPageGroup2.ItemLinks.Add(Me.CrossDataSourceFilteringBarItem1)
        Me.InteractivitySettingsRibbonPageGroup2.ItemLinks.Add(Me.IgnoreMasterFiltersBarItem1)
        Me.InteractivitySettingsRibbonPageGroup2.Name = "InteractivitySettingsRibbonPageGroup2"
        Me.DashboardItemDesignRibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.CommonItemDesignRibbonPageGroup2, Me.GridStyleRibbonPageGroup1, Me.GridLayoutRibbonPageGroup1, Me.GridColumnWidthModeRibbonPageGroup1, Me.GridFilterRibbonPageGroup1})
        Me.DashboardItemDesignRibbonPage2.Name = "DashboardItemDesignRibbonPage2"
        Me.DashboardItemDesignRibbonPage2.Visible = False
        Me.CommonItemDesignRibbonPageGroup2.AllowTextClipping = False
        Me.CommonItemDesignRibbonPageGroup2.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.CommonItemDesignRibbonPageGroup2.ItemLinks.Add(Me.ShowItemCaptionBarItem1)
        Me.CommonItemDesignRibbonPageGroup2.ItemLinks.Add(Me.EditItemNamesBarItem1)
        Me.CommonItemDesignRibbonPageGroup2.Name = "CommonItemDesignRibbonPageGroup2"
        Me.GridStyleRibbonPageGroup1.AllowTextClipping = False
        Me.GridStyleRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridStyleRibbonPageGroup1.ItemLinks.Add(Me.GridHorizontalLinesBarItem1)
        Me.GridStyleRibbonPageGroup1.ItemLinks.Add(Me.GridVerticalLinesBarItem1)
        Me.GridStyleRibbonPageGroup1.ItemLinks.Add(Me.GridBandedRowsBarItem1)
        Me.GridStyleRibbonPageGroup1.Name = "GridStyleRibbonPageGroup1"
        Me.GridLayoutRibbonPageGroup1.AllowTextClipping = False
        Me.GridLayoutRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridLayoutRibbonPageGroup1.ItemLinks.Add(Me.GridMergeCellsBarItem1)
        Me.GridLayoutRibbonPageGroup1.ItemLinks.Add(Me.GridColumnHeadersBarItem1)
        Me.GridLayoutRibbonPageGroup1.ItemLinks.Add(Me.GridWordWrapBarItem1)
        Me.GridLayoutRibbonPageGroup1.Name = "GridLayoutRibbonPageGroup1"
        Me.GridColumnWidthModeRibbonPageGroup1.AllowTextClipping = False
        Me.GridColumnWidthModeRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumnWidthModeRibbonPageGroup1.ItemLinks.Add(Me.GridAutoFitToContentsColumnWidthModeBarItem1)
    End Sub
End Class
