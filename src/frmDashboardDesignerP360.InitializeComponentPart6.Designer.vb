Partial Class frmDashboardDesignerP360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDashboardDesignerP360))
        Dim GalleryItemGroup257 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup()
        Dim GalleryItem275 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem276 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem277 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem278 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem279 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem280 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem281 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem282 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem283 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem284 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem285 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem286 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem287 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem288 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem289 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem290 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem291 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem292 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem293 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem294 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem295 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem296 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem297 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem298 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem299 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItemGroup258 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup()
        Dim GalleryItemGroup259 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup()
        Dim GalleryItemGroup260 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup()
        Dim SkinPaddingEdges16 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim GalleryItemGroup261 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup()
        Dim GalleryItem300 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem301 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem302 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem303 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem304 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem305 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem306 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem307 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem308 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem309 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem310 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem311 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem312 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem313 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem314 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem315 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem316 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem317 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem318 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem319 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem320 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem321 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem322 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem323 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItem324 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraBars.Ribbon.GalleryItem()
        Dim GalleryItemGroup262 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup()
        Dim GalleryItemGroup263 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup()
        Dim GalleryItemGroup264 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup()
        Dim SkinPaddingEdges17 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim chartInsideHorizontalLegendGalleryGroup1 As DevExpress.DashboardWin.Bars.ChartInsideHorizontalLegendGalleryGroup = New DevExpress.DashboardWin.Bars.ChartInsideHorizontalLegendGalleryGroup()
        Dim chartLegendInsideTopLeftHorizontalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendInsideTopLeftHorizontalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendInsideTopLeftHorizontalGalleryItem()
        Dim chartLegendInsideTopCenterHorizontalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendInsideTopCenterHorizontalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendInsideTopCenterHorizontalGalleryItem()
        Dim chartLegendInsideTopRightHorizontalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendInsideTopRightHorizontalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendInsideTopRightHorizontalGalleryItem()
        Dim chartLegendInsideBottomLeftHorizontalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendInsideBottomLeftHorizontalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendInsideBottomLeftHorizontalGalleryItem()
        Dim chartLegendInsideBottomCenterHorizontalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendInsideBottomCenterHorizontalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendInsideBottomCenterHorizontalGalleryItem()
        Dim chartLegendInsideBottomRightHorizontalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendInsideBottomRightHorizontalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendInsideBottomRightHorizontalGalleryItem()
        Dim chartInsideVerticalLegendGalleryGroup1 As DevExpress.DashboardWin.Bars.ChartInsideVerticalLegendGalleryGroup = New DevExpress.DashboardWin.Bars.ChartInsideVerticalLegendGalleryGroup()
        Dim chartLegendInsideTopLeftVerticalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendInsideTopLeftVerticalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendInsideTopLeftVerticalGalleryItem()
        Dim chartLegendInsideTopCenterVerticalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendInsideTopCenterVerticalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendInsideTopCenterVerticalGalleryItem()
        Dim chartLegendInsideTopRightVerticalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendInsideTopRightVerticalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendInsideTopRightVerticalGalleryItem()
        Dim chartLegendInsideBottomLeftVerticalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendInsideBottomLeftVerticalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendInsideBottomLeftVerticalGalleryItem()
        Dim chartLegendInsideBottomCenterVerticalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendInsideBottomCenterVerticalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendInsideBottomCenterVerticalGalleryItem()
        Dim chartLegendInsideBottomRightVerticalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendInsideBottomRightVerticalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendInsideBottomRightVerticalGalleryItem()
        Dim chartOutsideHorizontalLegendGalleryGroup1 As DevExpress.DashboardWin.Bars.ChartOutsideHorizontalLegendGalleryGroup = New DevExpress.DashboardWin.Bars.ChartOutsideHorizontalLegendGalleryGroup()
        Dim chartLegendOutsideTopLeftHorizontalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendOutsideTopLeftHorizontalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendOutsideTopLeftHorizontalGalleryItem()
        Dim chartLegendOutsideTopCenterHorizontalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendOutsideTopCenterHorizontalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendOutsideTopCenterHorizontalGalleryItem()
        Dim chartLegendOutsideTopRightHorizontalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendOutsideTopRightHorizontalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendOutsideTopRightHorizontalGalleryItem()
        Dim chartLegendOutsideBottomLeftHorizontalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendOutsideBottomLeftHorizontalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendOutsideBottomLeftHorizontalGalleryItem()
        Dim chartLegendOutsideBottomCenterHorizontalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendOutsideBottomCenterHorizontalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendOutsideBottomCenterHorizontalGalleryItem()
        Dim chartLegendOutsideBottomRightHorizontalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendOutsideBottomRightHorizontalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendOutsideBottomRightHorizontalGalleryItem()
        Dim chartOutsideVerticalLegendGalleryGroup1 As DevExpress.DashboardWin.Bars.ChartOutsideVerticalLegendGalleryGroup = New DevExpress.DashboardWin.Bars.ChartOutsideVerticalLegendGalleryGroup()
        Dim chartLegendOutsideTopLeftVerticalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendOutsideTopLeftVerticalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendOutsideTopLeftVerticalGalleryItem()
        Dim chartLegendOutsideTopRightVerticalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendOutsideTopRightVerticalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendOutsideTopRightVerticalGalleryItem()
        Dim chartLegendOutsideBottomLeftVerticalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendOutsideBottomLeftVerticalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendOutsideBottomLeftVerticalGalleryItem()
        Dim chartLegendOutsideBottomRightVerticalGalleryItem1 As DevExpress.DashboardWin.Bars.ChartLegendOutsideBottomRightVerticalGalleryItem = New DevExpress.DashboardWin.Bars.ChartLegendOutsideBottomRightVerticalGalleryItem()
        '
        'DashboardSkinsBarItem3
        '
        GalleryItemGroup257.Caption = "Temas Estándar"
        GalleryItem275.Caption = "Basic"
        GalleryItem275.Checked = True
        GalleryItem275.Hint = "Basic"
        GalleryItem275.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage50"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem275.Tag = "Basic"
        GalleryItem275.Value = "Basic"
        GalleryItem276.Caption = "The Bezier"
        GalleryItem276.Hint = "The Bezier"
        GalleryItem276.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage51"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem276.Tag = "The Bezier"
        GalleryItem276.Value = "The Bezier"
        GalleryItem277.Caption = "WXI"
        GalleryItem277.Hint = "WXI"
        GalleryItem277.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage52"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem277.Tag = "WXI"
        GalleryItem277.Value = "WXI"
        GalleryItem278.Caption = "WXI Compact"
        GalleryItem278.Hint = "WXI Compact"
        GalleryItem278.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage53"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem278.Tag = "WXI"
        GalleryItem278.Value = "WXI"
        GalleryItem279.Caption = "Office 2019 Colorful"
        GalleryItem279.Hint = "Office 2019 Colorful"
        GalleryItem279.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage54"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem279.Tag = "Office 2019 Colorful"
        GalleryItem279.Value = "Office 2019 Colorful"
        GalleryItem280.Caption = "Office 2019 Black"
        GalleryItem280.Hint = "Office 2019 Black"
        GalleryItem280.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage55"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem280.Tag = "Office 2019 Black"
        GalleryItem280.Value = "Office 2019 Black"
        GalleryItem281.Caption = "Office 2019 White"
        GalleryItem281.Hint = "Office 2019 White"
        GalleryItem281.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage56"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem281.Tag = "Office 2019 White"
        GalleryItem281.Value = "Office 2019 White"
        GalleryItem282.Caption = "Office 2019 Dark Gray"
        GalleryItem282.Hint = "Office 2019 Dark Gray"
        GalleryItem282.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage57"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem282.Tag = "Office 2019 Dark Gray"
        GalleryItem282.Value = "Office 2019 Dark Gray"
        GalleryItem283.Caption = "DevExpress Style"
        GalleryItem283.Hint = "DevExpress Style"
        GalleryItem283.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage58"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem283.Tag = "DevExpress Style"
        GalleryItem283.Value = "DevExpress Style"
        GalleryItem284.Caption = "High Contrast"
        GalleryItem284.Hint = "High Contrast"
        GalleryItem284.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage59"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem284.Tag = "High Contrast"
        GalleryItem284.Value = "High Contrast"
        GalleryItem285.Caption = "DevExpress Dark Style"
        GalleryItem285.Hint = "DevExpress Dark Style"
        GalleryItem285.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage60"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem285.Tag = "DevExpress Dark Style"
        GalleryItem285.Value = "DevExpress Dark Style"
        GalleryItem286.Caption = "Office 2016 Colorful"
        GalleryItem286.Hint = "Office 2016 Colorful"
        GalleryItem286.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage61"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem286.Tag = "Office 2016 Colorful"
        GalleryItem286.Value = "Office 2016 Colorful"
        GalleryItem287.Caption = "Office 2016 Dark"
        GalleryItem287.Hint = "Office 2016 Dark"
        GalleryItem287.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage62"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem287.Tag = "Office 2016 Dark"
        GalleryItem287.Value = "Office 2016 Dark"
        GalleryItem288.Caption = "Office 2016 Black"
        GalleryItem288.Hint = "Office 2016 Black"
        GalleryItem288.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage63"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem288.Tag = "Office 2016 Black"
        GalleryItem288.Value = "Office 2016 Black"
        GalleryItem289.Caption = "Office 2013"
        GalleryItem289.Hint = "Office 2013"
        GalleryItem289.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage64"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem289.Tag = "Office 2013"
        GalleryItem289.Value = "Office 2013"
        GalleryItem290.Caption = "Office 2013 Dark Gray"
        GalleryItem290.Hint = "Office 2013 Dark Gray"
        GalleryItem290.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage65"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem290.Tag = "Office 2013 Dark Gray"
        GalleryItem290.Value = "Office 2013 Dark Gray"
        GalleryItem291.Caption = "Office 2013 Light Gray"
        GalleryItem291.Hint = "Office 2013 Light Gray"
        GalleryItem291.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage66"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem291.Tag = "Office 2013 Light Gray"
        GalleryItem291.Value = "Office 2013 Light Gray"
        GalleryItem292.Caption = "Office 2010 Blue"
        GalleryItem292.Hint = "Office 2010 Blue"
        GalleryItem292.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage67"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem292.Tag = "Office 2010 Blue"
        GalleryItem292.Value = "Office 2010 Blue"
        GalleryItem293.Caption = "Office 2010 Black"
        GalleryItem293.Hint = "Office 2010 Black"
        GalleryItem293.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage68"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem293.Tag = "Office 2010 Black"
        GalleryItem293.Value = "Office 2010 Black"
        GalleryItem294.Caption = "Office 2010 Silver"
        GalleryItem294.Hint = "Office 2010 Silver"
        GalleryItem294.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage69"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem294.Tag = "Office 2010 Silver"
        GalleryItem294.Value = "Office 2010 Silver"
        GalleryItem295.Caption = "Visual Studio 2013 Blue"
        GalleryItem295.Hint = "Visual Studio 2013 Blue"
        GalleryItem295.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage70"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem295.Tag = "Visual Studio 2013 Blue"
        GalleryItem295.Value = "Visual Studio 2013 Blue"
        GalleryItem296.Caption = "Visual Studio 2013 Dark"
        GalleryItem296.Hint = "Visual Studio 2013 Dark"
        GalleryItem296.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage71"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem296.Tag = "Visual Studio 2013 Dark"
        GalleryItem296.Value = "Visual Studio 2013 Dark"
        GalleryItem297.Caption = "Visual Studio 2013 Light"
        GalleryItem297.Hint = "Visual Studio 2013 Light"
        GalleryItem297.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage72"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem297.Tag = "Visual Studio 2013 Light"
        GalleryItem297.Value = "Visual Studio 2013 Light"
        GalleryItem298.Caption = "Seven Classic"
        GalleryItem298.Hint = "Seven Classic"
        GalleryItem298.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage73"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem298.Tag = "Seven Classic"
        GalleryItem298.Value = "Seven Classic"
        GalleryItem299.Caption = "VS2010"
        GalleryItem299.Hint = "VS2010"
        GalleryItem299.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage74"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem299.Tag = "VS2010"
        GalleryItem299.Value = "VS2010"
        GalleryItemGroup257.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {GalleryItem275, GalleryItem276, GalleryItem277, GalleryItem278, GalleryItem279, GalleryItem280, GalleryItem281, GalleryItem282, GalleryItem283, GalleryItem284, GalleryItem285, GalleryItem286, GalleryItem287, GalleryItem288, GalleryItem289, GalleryItem290, GalleryItem291, GalleryItem292, GalleryItem293, GalleryItem294, GalleryItem295, GalleryItem296, GalleryItem297, GalleryItem298, GalleryItem299})
        GalleryItemGroup258.Caption = "Temas Adicionales"
        GalleryItemGroup258.Visible = False
        GalleryItemGroup259.Caption = "Temas Estándar"
        GalleryItemGroup259.Visible = False
        GalleryItemGroup260.Caption = "Temas Personalizados"
        GalleryItemGroup260.Visible = False
        Me.DashboardSkinsBarItem3.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup257, GalleryItemGroup258, GalleryItemGroup259, GalleryItemGroup260})
        Me.DashboardSkinsBarItem3.Gallery.ImageSize = New System.Drawing.Size(19, 20)
        Me.DashboardSkinsBarItem3.Gallery.ItemCheckMode = DevExpress.XtraBars.Ribbon.Gallery.ItemCheckMode.SingleCheck
        Me.DashboardSkinsBarItem3.Gallery.ItemImageLayout = DevExpress.Utils.Drawing.ImageLayoutMode.Squeeze
        Me.DashboardSkinsBarItem3.Gallery.ItemImageLocation = DevExpress.Utils.Locations.Top
        SkinPaddingEdges16.Left = 9
        SkinPaddingEdges16.Right = 9
        Me.DashboardSkinsBarItem3.Gallery.ItemImagePadding = SkinPaddingEdges16
        Me.DashboardSkinsBarItem3.Id = 552
        Me.DashboardSkinsBarItem3.ImageOptions.SvgImage = CType(resources.GetObject("DashboardSkinsBarItem3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.DashboardSkinsBarItem3.Name = "DashboardSkinsBarItem3"
        Me.DashboardSkinsBarItem3.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'EditVisibleDataFilterBarItem1
        '
        Me.EditVisibleDataFilterBarItem1.Id = 555
        Me.EditVisibleDataFilterBarItem1.Name = "EditVisibleDataFilterBarItem1"
        '
        'GridFilterRowBarItem1
        '
        Me.GridFilterRowBarItem1.Id = 577
        Me.GridFilterRowBarItem1.Name = "GridFilterRowBarItem1"
        '
        'GridUpdateTotalsBarItem1
        '
        Me.GridUpdateTotalsBarItem1.Id = 578
        Me.GridUpdateTotalsBarItem1.Name = "GridUpdateTotalsBarItem1"
        '
        'WatermarkItem1
        '
        Me.WatermarkItem1.Enabled = False
        Me.WatermarkItem1.Id = 585
        Me.WatermarkItem1.Name = "WatermarkItem1"
        '
        'DeleteWatermarkItem1
        '
        Me.DeleteWatermarkItem1.Enabled = False
        Me.DeleteWatermarkItem1.Id = 586
        Me.DeleteWatermarkItem1.Name = "DeleteWatermarkItem1"
        '
        'InsertFilterElementSubItem1
        '
        Me.InsertFilterElementSubItem1.Id = 587
        Me.InsertFilterElementSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.InsertComboBoxBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.InsertListBoxBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.InsertTreeViewBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.InsertDateFilterBarItem1)})
        Me.InsertFilterElementSubItem1.Name = "InsertFilterElementSubItem1"
        Me.InsertFilterElementSubItem1.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'InsertComboBoxBarItem1
        '
        Me.InsertComboBoxBarItem1.Id = 588
        Me.InsertComboBoxBarItem1.Name = "InsertComboBoxBarItem1"
        '
        'InsertListBoxBarItem1
        '
        Me.InsertListBoxBarItem1.Id = 589
        Me.InsertListBoxBarItem1.Name = "InsertListBoxBarItem1"
        '
        'InsertTreeViewBarItem1
        '
        Me.InsertTreeViewBarItem1.Id = 590
        Me.InsertTreeViewBarItem1.Name = "InsertTreeViewBarItem1"
        '
        'InsertDateFilterBarItem1
        '
        Me.InsertDateFilterBarItem1.Id = 591
        Me.InsertDateFilterBarItem1.Name = "InsertDateFilterBarItem1"
        '
        'ConvertDashboardItemTypeBarItem1
        '
        Me.ConvertDashboardItemTypeBarItem1.Id = 592
        Me.ConvertDashboardItemTypeBarItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ConvertToPivotBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ConvertToGridBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ConvertToChartBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ConvertToScatterChartBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ConvertToPieBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ConvertToGaugeBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ConvertToCardBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ConvertToTreemapBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ConvertToChoroplethMapBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ConvertGeoPointMapBaseBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ConvertToRangeFilterBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ConvertToFilterElementsBaseBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ConvertToBoundImageBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ConvertToTextBoxBarItem1)})
        Me.ConvertDashboardItemTypeBarItem1.Name = "ConvertDashboardItemTypeBarItem1"
        '
        'ConvertToPivotBarItem1
        '
        Me.ConvertToPivotBarItem1.Id = 593
        Me.ConvertToPivotBarItem1.Name = "ConvertToPivotBarItem1"
        '
        'ConvertToGridBarItem1
        '
        Me.ConvertToGridBarItem1.Id = 594
        Me.ConvertToGridBarItem1.Name = "ConvertToGridBarItem1"
        '
        'ConvertToChartBarItem1
        '
        Me.ConvertToChartBarItem1.Id = 595
        Me.ConvertToChartBarItem1.Name = "ConvertToChartBarItem1"
        '
        'ConvertToScatterChartBarItem1
        '
        Me.ConvertToScatterChartBarItem1.Id = 596
        Me.ConvertToScatterChartBarItem1.Name = "ConvertToScatterChartBarItem1"
        '
        'ConvertToPieBarItem1
        '
        Me.ConvertToPieBarItem1.Id = 597
        Me.ConvertToPieBarItem1.Name = "ConvertToPieBarItem1"
        '
        'ConvertToGaugeBarItem1
        '
        Me.ConvertToGaugeBarItem1.Id = 598
        Me.ConvertToGaugeBarItem1.Name = "ConvertToGaugeBarItem1"
        '
        'ConvertToCardBarItem1
        '
        Me.ConvertToCardBarItem1.Id = 599
        Me.ConvertToCardBarItem1.Name = "ConvertToCardBarItem1"
        '
        'ConvertToTreemapBarItem1
        '
        Me.ConvertToTreemapBarItem1.Id = 600
        Me.ConvertToTreemapBarItem1.Name = "ConvertToTreemapBarItem1"
        '
        'ConvertToChoroplethMapBarItem1
        '
        Me.ConvertToChoroplethMapBarItem1.Id = 601
        Me.ConvertToChoroplethMapBarItem1.Name = "ConvertToChoroplethMapBarItem1"
        '
        'ConvertGeoPointMapBaseBarItem1
        '
        Me.ConvertGeoPointMapBaseBarItem1.Id = 605
        Me.ConvertGeoPointMapBaseBarItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ConvertToGeoPointMapBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ConvertToBubbleMapBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ConvertToPieMapBarItem1)})
        Me.ConvertGeoPointMapBaseBarItem1.Name = "ConvertGeoPointMapBaseBarItem1"
        '
        'ConvertToGeoPointMapBarItem1
        '
        Me.ConvertToGeoPointMapBarItem1.Id = 602
        Me.ConvertToGeoPointMapBarItem1.Name = "ConvertToGeoPointMapBarItem1"
        '
        'ConvertToBubbleMapBarItem1
        '
        Me.ConvertToBubbleMapBarItem1.Id = 603
        Me.ConvertToBubbleMapBarItem1.Name = "ConvertToBubbleMapBarItem1"
        '
        'ConvertToPieMapBarItem1
        '
        Me.ConvertToPieMapBarItem1.Id = 604
        Me.ConvertToPieMapBarItem1.Name = "ConvertToPieMapBarItem1"
        '
        'ConvertToRangeFilterBarItem1
        '
        Me.ConvertToRangeFilterBarItem1.Id = 606
        Me.ConvertToRangeFilterBarItem1.Name = "ConvertToRangeFilterBarItem1"
        '
        'ConvertToFilterElementsBaseBarItem1
        '
        Me.ConvertToFilterElementsBaseBarItem1.Id = 611
        Me.ConvertToFilterElementsBaseBarItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ConvertToComboBoxBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ConvertToListBoxBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ConvertToTreeViewBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ConvertToDateFilterBarItem1)})
        Me.ConvertToFilterElementsBaseBarItem1.Name = "ConvertToFilterElementsBaseBarItem1"
        '
        'ConvertToComboBoxBarItem1
        '
        Me.ConvertToComboBoxBarItem1.Id = 607
        Me.ConvertToComboBoxBarItem1.Name = "ConvertToComboBoxBarItem1"
        '
        'ConvertToListBoxBarItem1
        '
        Me.ConvertToListBoxBarItem1.Id = 608
        Me.ConvertToListBoxBarItem1.Name = "ConvertToListBoxBarItem1"
        '
        'ConvertToTreeViewBarItem1
        '
        Me.ConvertToTreeViewBarItem1.Id = 609
        Me.ConvertToTreeViewBarItem1.Name = "ConvertToTreeViewBarItem1"
        '
        'ConvertToDateFilterBarItem1
        '
        Me.ConvertToDateFilterBarItem1.Id = 610
        Me.ConvertToDateFilterBarItem1.Name = "ConvertToDateFilterBarItem1"
        '
        'ConvertToBoundImageBarItem1
        '
        Me.ConvertToBoundImageBarItem1.Id = 612
        Me.ConvertToBoundImageBarItem1.Name = "ConvertToBoundImageBarItem1"
        '
        'ConvertToTextBoxBarItem1
        '
        Me.ConvertToTextBoxBarItem1.Id = 613
        Me.ConvertToTextBoxBarItem1.Name = "ConvertToTextBoxBarItem1"
        '
        'DashboardParametersBarItem1
        '
        Me.DashboardParametersBarItem1.Id = 614
        Me.DashboardParametersBarItem1.Name = "DashboardParametersBarItem1"
        '
        'AddCalculatedFieldBarItem1
        '
        Me.AddCalculatedFieldBarItem1.Id = 615
        Me.AddCalculatedFieldBarItem1.Name = "AddCalculatedFieldBarItem1"
        '
        'DashboardSkinsBarItem4
        '
        Me.DashboardSkinsBarItem4.Gallery.AllowHoverImages = True
        Me.DashboardSkinsBarItem4.Gallery.ColumnCount = 4
        Me.DashboardSkinsBarItem4.Gallery.FixedHoverImageSize = False
        GalleryItemGroup261.Caption = "Temas Estándar"
        GalleryItem300.Caption = "Basic"
        GalleryItem300.Checked = True
        GalleryItem300.Hint = "Basic"
        GalleryItem300.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage75"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem300.Tag = "Basic"
        GalleryItem300.Value = "Basic"
        GalleryItem301.Caption = "The Bezier"
        GalleryItem301.Hint = "The Bezier"
        GalleryItem301.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage76"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem301.Tag = "The Bezier"
        GalleryItem301.Value = "The Bezier"
        GalleryItem302.Caption = "WXI"
        GalleryItem302.Hint = "WXI"
        GalleryItem302.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage77"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem302.Tag = "WXI"
        GalleryItem302.Value = "WXI"
        GalleryItem303.Caption = "WXI Compact"
        GalleryItem303.Hint = "WXI Compact"
        GalleryItem303.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage78"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem303.Tag = "WXI"
        GalleryItem303.Value = "WXI"
        GalleryItem304.Caption = "Office 2019 Colorful"
        GalleryItem304.Hint = "Office 2019 Colorful"
        GalleryItem304.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage79"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem304.Tag = "Office 2019 Colorful"
        GalleryItem304.Value = "Office 2019 Colorful"
        GalleryItem305.Caption = "Office 2019 Black"
        GalleryItem305.Hint = "Office 2019 Black"
        GalleryItem305.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage80"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem305.Tag = "Office 2019 Black"
        GalleryItem305.Value = "Office 2019 Black"
        GalleryItem306.Caption = "Office 2019 White"
        GalleryItem306.Hint = "Office 2019 White"
        GalleryItem306.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage81"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem306.Tag = "Office 2019 White"
        GalleryItem306.Value = "Office 2019 White"
        GalleryItem307.Caption = "Office 2019 Dark Gray"
        GalleryItem307.Hint = "Office 2019 Dark Gray"
        GalleryItem307.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage82"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem307.Tag = "Office 2019 Dark Gray"
        GalleryItem307.Value = "Office 2019 Dark Gray"
        GalleryItem308.Caption = "DevExpress Style"
        GalleryItem308.Hint = "DevExpress Style"
        GalleryItem308.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage83"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem308.Tag = "DevExpress Style"
        GalleryItem308.Value = "DevExpress Style"
        GalleryItem309.Caption = "High Contrast"
        GalleryItem309.Hint = "High Contrast"
        GalleryItem309.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage84"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem309.Tag = "High Contrast"
        GalleryItem309.Value = "High Contrast"
        GalleryItem310.Caption = "DevExpress Dark Style"
        GalleryItem310.Hint = "DevExpress Dark Style"
        GalleryItem310.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage85"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem310.Tag = "DevExpress Dark Style"
        GalleryItem310.Value = "DevExpress Dark Style"
        GalleryItem311.Caption = "Office 2016 Colorful"
        GalleryItem311.Hint = "Office 2016 Colorful"
        GalleryItem311.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage86"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem311.Tag = "Office 2016 Colorful"
        GalleryItem311.Value = "Office 2016 Colorful"
        GalleryItem312.Caption = "Office 2016 Dark"
        GalleryItem312.Hint = "Office 2016 Dark"
        GalleryItem312.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage87"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem312.Tag = "Office 2016 Dark"
        GalleryItem312.Value = "Office 2016 Dark"
        GalleryItem313.Caption = "Office 2016 Black"
        GalleryItem313.Hint = "Office 2016 Black"
        GalleryItem313.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage88"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem313.Tag = "Office 2016 Black"
        GalleryItem313.Value = "Office 2016 Black"
        GalleryItem314.Caption = "Office 2013"
        GalleryItem314.Hint = "Office 2013"
        GalleryItem314.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage89"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem314.Tag = "Office 2013"
        GalleryItem314.Value = "Office 2013"
        GalleryItem315.Caption = "Office 2013 Dark Gray"
        GalleryItem315.Hint = "Office 2013 Dark Gray"
        GalleryItem315.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage90"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem315.Tag = "Office 2013 Dark Gray"
        GalleryItem315.Value = "Office 2013 Dark Gray"
        GalleryItem316.Caption = "Office 2013 Light Gray"
        GalleryItem316.Hint = "Office 2013 Light Gray"
        GalleryItem316.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage91"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem316.Tag = "Office 2013 Light Gray"
        GalleryItem316.Value = "Office 2013 Light Gray"
        GalleryItem317.Caption = "Office 2010 Blue"
        GalleryItem317.Hint = "Office 2010 Blue"
        GalleryItem317.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage92"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem317.Tag = "Office 2010 Blue"
        GalleryItem317.Value = "Office 2010 Blue"
        GalleryItem318.Caption = "Office 2010 Black"
        GalleryItem318.Hint = "Office 2010 Black"
        GalleryItem318.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage93"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem318.Tag = "Office 2010 Black"
        GalleryItem318.Value = "Office 2010 Black"
        GalleryItem319.Caption = "Office 2010 Silver"
        GalleryItem319.Hint = "Office 2010 Silver"
        GalleryItem319.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage94"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem319.Tag = "Office 2010 Silver"
        GalleryItem319.Value = "Office 2010 Silver"
        GalleryItem320.Caption = "Visual Studio 2013 Blue"
        GalleryItem320.Hint = "Visual Studio 2013 Blue"
        GalleryItem320.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage95"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem320.Tag = "Visual Studio 2013 Blue"
        GalleryItem320.Value = "Visual Studio 2013 Blue"
        GalleryItem321.Caption = "Visual Studio 2013 Dark"
        GalleryItem321.Hint = "Visual Studio 2013 Dark"
        GalleryItem321.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage96"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem321.Tag = "Visual Studio 2013 Dark"
        GalleryItem321.Value = "Visual Studio 2013 Dark"
        GalleryItem322.Caption = "Visual Studio 2013 Light"
        GalleryItem322.Hint = "Visual Studio 2013 Light"
        GalleryItem322.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage97"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem322.Tag = "Visual Studio 2013 Light"
        GalleryItem322.Value = "Visual Studio 2013 Light"
        GalleryItem323.Caption = "Seven Classic"
        GalleryItem323.Hint = "Seven Classic"
        GalleryItem323.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage98"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem323.Tag = "Seven Classic"
        GalleryItem323.Value = "Seven Classic"
        GalleryItem324.Caption = "VS2010"
        GalleryItem324.Hint = "VS2010"
        GalleryItem324.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage99"), DevExpress.Utils.Svg.SvgImage)
        GalleryItem324.Tag = "VS2010"
        GalleryItem324.Value = "VS2010"
        GalleryItemGroup261.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {GalleryItem300, GalleryItem301, GalleryItem302, GalleryItem303, GalleryItem304, GalleryItem305, GalleryItem306, GalleryItem307, GalleryItem308, GalleryItem309, GalleryItem310, GalleryItem311, GalleryItem312, GalleryItem313, GalleryItem314, GalleryItem315, GalleryItem316, GalleryItem317, GalleryItem318, GalleryItem319, GalleryItem320, GalleryItem321, GalleryItem322, GalleryItem323, GalleryItem324})
        GalleryItemGroup262.Caption = "Temas Adicionales"
        GalleryItemGroup262.Visible = False
        GalleryItemGroup263.Caption = "Temas Estándar"
        GalleryItemGroup263.Visible = False
        GalleryItemGroup264.Caption = "Temas Personalizados"
        GalleryItemGroup264.Visible = False
        Me.DashboardSkinsBarItem4.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup261, GalleryItemGroup262, GalleryItemGroup263, GalleryItemGroup264})
        Me.DashboardSkinsBarItem4.Gallery.ImageSize = New System.Drawing.Size(19, 20)
        Me.DashboardSkinsBarItem4.Gallery.ItemCheckMode = DevExpress.XtraBars.Ribbon.Gallery.ItemCheckMode.SingleCheck
        Me.DashboardSkinsBarItem4.Gallery.ItemImageLayout = DevExpress.Utils.Drawing.ImageLayoutMode.Squeeze
        Me.DashboardSkinsBarItem4.Gallery.ItemImageLocation = DevExpress.Utils.Locations.Top
        SkinPaddingEdges17.Left = 9
        SkinPaddingEdges17.Right = 9
        Me.DashboardSkinsBarItem4.Gallery.ItemImagePadding = SkinPaddingEdges17
        Me.DashboardSkinsBarItem4.Id = 616
        Me.DashboardSkinsBarItem4.ImageOptions.SvgImage = CType(resources.GetObject("DashboardSkinsBarItem4.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.DashboardSkinsBarItem4.Name = "DashboardSkinsBarItem4"
        Me.DashboardSkinsBarItem4.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'DashboardSkinDropDownButtonItem1
        '
        Me.DashboardSkinDropDownButtonItem1.Id = 617
        Me.DashboardSkinDropDownButtonItem1.Name = "DashboardSkinDropDownButtonItem1"
        '
        'DashboardSkinPaletteRibbonGalleryBarItem1
        '
        Me.DashboardSkinPaletteRibbonGalleryBarItem1.Id = 618
        Me.DashboardSkinPaletteRibbonGalleryBarItem1.Name = "DashboardSkinPaletteRibbonGalleryBarItem1"
        '
        'ShowItemCaptionBarItem1
        '
        Me.ShowItemCaptionBarItem1.Id = 619
        Me.ShowItemCaptionBarItem1.Name = "ShowItemCaptionBarItem1"
        '
        'EditItemNamesBarItem1
        '
        Me.EditItemNamesBarItem1.Id = 620
        Me.EditItemNamesBarItem1.Name = "EditItemNamesBarItem1"
        '
        'PivotShowTotalsBarItem1
        '
        Me.PivotShowTotalsBarItem1.Id = 621
        Me.PivotShowTotalsBarItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.PivotShowColumnTotalsBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.PivotShowRowTotalsBarItem1)})
        Me.PivotShowTotalsBarItem1.Name = "PivotShowTotalsBarItem1"
        Me.PivotShowTotalsBarItem1.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'PivotShowColumnTotalsBarItem1
        '
        Me.PivotShowColumnTotalsBarItem1.Id = 622
        Me.PivotShowColumnTotalsBarItem1.Name = "PivotShowColumnTotalsBarItem1"
        '
        'PivotShowRowTotalsBarItem1
        '
        Me.PivotShowRowTotalsBarItem1.Id = 623
        Me.PivotShowRowTotalsBarItem1.Name = "PivotShowRowTotalsBarItem1"
        '
        'PivotShowGrandTotalsBarItem1
        '
        Me.PivotShowGrandTotalsBarItem1.Id = 624
        Me.PivotShowGrandTotalsBarItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.PivotShowColumnGrandTotalsBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.PivotShowRowGrandTotalsBarItem1)})
        Me.PivotShowGrandTotalsBarItem1.Name = "PivotShowGrandTotalsBarItem1"
        Me.PivotShowGrandTotalsBarItem1.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'PivotShowColumnGrandTotalsBarItem1
        '
        Me.PivotShowColumnGrandTotalsBarItem1.Id = 625
        Me.PivotShowColumnGrandTotalsBarItem1.Name = "PivotShowColumnGrandTotalsBarItem1"
        '
        'PivotShowRowGrandTotalsBarItem1
        '
        Me.PivotShowRowGrandTotalsBarItem1.Id = 626
        Me.PivotShowRowGrandTotalsBarItem1.Name = "PivotShowRowGrandTotalsBarItem1"
        '
        'PivotLayoutTypeBarItem1
        '
        Me.PivotLayoutTypeBarItem1.Id = 627
        Me.PivotLayoutTypeBarItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.PivotLayoutTypeCompactBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.PivotLayoutTypeTabularBarItem1)})
        Me.PivotLayoutTypeBarItem1.Name = "PivotLayoutTypeBarItem1"
        Me.PivotLayoutTypeBarItem1.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'PivotLayoutTypeCompactBarItem1
        '
        Me.PivotLayoutTypeCompactBarItem1.Id = 628
        Me.PivotLayoutTypeCompactBarItem1.Name = "PivotLayoutTypeCompactBarItem1"
        '
        'PivotLayoutTypeTabularBarItem1
        '
        Me.PivotLayoutTypeTabularBarItem1.Id = 629
        Me.PivotLayoutTypeTabularBarItem1.Name = "PivotLayoutTypeTabularBarItem1"
        '
        'PivotRowTotalsPositionBarItem1
        '
        Me.PivotRowTotalsPositionBarItem1.Id = 630
        Me.PivotRowTotalsPositionBarItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.PivotRowTotalsPositionTopBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.PivotRowTotalsPositionBottomBarItem1)})
        Me.PivotRowTotalsPositionBarItem1.Name = "PivotRowTotalsPositionBarItem1"
        Me.PivotRowTotalsPositionBarItem1.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'PivotRowTotalsPositionTopBarItem1
        '
        Me.PivotRowTotalsPositionTopBarItem1.Id = 631
        Me.PivotRowTotalsPositionTopBarItem1.Name = "PivotRowTotalsPositionTopBarItem1"
        '
        'PivotRowTotalsPositionBottomBarItem1
        '
        Me.PivotRowTotalsPositionBottomBarItem1.Id = 632
        Me.PivotRowTotalsPositionBottomBarItem1.Name = "PivotRowTotalsPositionBottomBarItem1"
        '
        'PivotColumnTotalsPositionBarItem1
        '
        Me.PivotColumnTotalsPositionBarItem1.Id = 633
        Me.PivotColumnTotalsPositionBarItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.PivotColumnTotalsPositionNearBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.PivotColumnTotalsPositionFarBarItem1)})
        Me.PivotColumnTotalsPositionBarItem1.Name = "PivotColumnTotalsPositionBarItem1"
        Me.PivotColumnTotalsPositionBarItem1.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'PivotColumnTotalsPositionNearBarItem1
        '
        Me.PivotColumnTotalsPositionNearBarItem1.Id = 634
        Me.PivotColumnTotalsPositionNearBarItem1.Name = "PivotColumnTotalsPositionNearBarItem1"
        '
        'PivotColumnTotalsPositionFarBarItem1
        '
        Me.PivotColumnTotalsPositionFarBarItem1.Id = 635
        Me.PivotColumnTotalsPositionFarBarItem1.Name = "PivotColumnTotalsPositionFarBarItem1"
        '
        'PivotValuesPositionBarItem1
        '
        Me.PivotValuesPositionBarItem1.Id = 636
        Me.PivotValuesPositionBarItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.PivotValuesPositionColumnsBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.PivotValuesPositionRowsBarItem1)})
        Me.PivotValuesPositionBarItem1.Name = "PivotValuesPositionBarItem1"
        Me.PivotValuesPositionBarItem1.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'PivotValuesPositionColumnsBarItem1
        '
        Me.PivotValuesPositionColumnsBarItem1.Id = 637
        Me.PivotValuesPositionColumnsBarItem1.Name = "PivotValuesPositionColumnsBarItem1"
        '
        'PivotValuesPositionRowsBarItem1
        '
        Me.PivotValuesPositionRowsBarItem1.Id = 638
        Me.PivotValuesPositionRowsBarItem1.Name = "PivotValuesPositionRowsBarItem1"
        '
        'PivotResetLayoutOptionsBarItem1
        '
        Me.PivotResetLayoutOptionsBarItem1.Id = 639
        Me.PivotResetLayoutOptionsBarItem1.Name = "PivotResetLayoutOptionsBarItem1"
        '
        'GalleryChartLegendPositionItem1
        '
        Me.GalleryChartLegendPositionItem1.Gallery.ColumnCount = 3
        chartLegendInsideTopLeftHorizontalGalleryItem1.Caption = ""
        chartLegendInsideTopCenterHorizontalGalleryItem1.Caption = ""
        chartLegendInsideTopRightHorizontalGalleryItem1.Caption = ""
        chartLegendInsideBottomLeftHorizontalGalleryItem1.Caption = ""
        chartLegendInsideBottomCenterHorizontalGalleryItem1.Caption = ""
        chartLegendInsideBottomRightHorizontalGalleryItem1.Caption = ""
        chartInsideHorizontalLegendGalleryGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {chartLegendInsideTopLeftHorizontalGalleryItem1, chartLegendInsideTopCenterHorizontalGalleryItem1, chartLegendInsideTopRightHorizontalGalleryItem1, chartLegendInsideBottomLeftHorizontalGalleryItem1, chartLegendInsideBottomCenterHorizontalGalleryItem1, chartLegendInsideBottomRightHorizontalGalleryItem1})
        chartLegendInsideTopLeftVerticalGalleryItem1.Caption = ""
        chartLegendInsideTopCenterVerticalGalleryItem1.Caption = ""
        chartLegendInsideTopRightVerticalGalleryItem1.Caption = ""
        chartLegendInsideBottomLeftVerticalGalleryItem1.Caption = ""
        chartLegendInsideBottomCenterVerticalGalleryItem1.Caption = ""
        chartLegendInsideBottomRightVerticalGalleryItem1.Caption = ""
        chartInsideVerticalLegendGalleryGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {chartLegendInsideTopLeftVerticalGalleryItem1, chartLegendInsideTopCenterVerticalGalleryItem1, chartLegendInsideTopRightVerticalGalleryItem1, chartLegendInsideBottomLeftVerticalGalleryItem1, chartLegendInsideBottomCenterVerticalGalleryItem1, chartLegendInsideBottomRightVerticalGalleryItem1})
        chartLegendOutsideTopLeftHorizontalGalleryItem1.Caption = ""
        chartLegendOutsideTopCenterHorizontalGalleryItem1.Caption = ""
        chartLegendOutsideTopRightHorizontalGalleryItem1.Caption = ""
        chartLegendOutsideBottomLeftHorizontalGalleryItem1.Caption = ""
        chartLegendOutsideBottomCenterHorizontalGalleryItem1.Caption = ""
        chartLegendOutsideBottomRightHorizontalGalleryItem1.Caption = ""
        chartOutsideHorizontalLegendGalleryGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {chartLegendOutsideTopLeftHorizontalGalleryItem1, chartLegendOutsideTopCenterHorizontalGalleryItem1, chartLegendOutsideTopRightHorizontalGalleryItem1, chartLegendOutsideBottomLeftHorizontalGalleryItem1, chartLegendOutsideBottomCenterHorizontalGalleryItem1, chartLegendOutsideBottomRightHorizontalGalleryItem1})
        chartLegendOutsideTopLeftVerticalGalleryItem1.Caption = ""
        chartLegendOutsideTopRightVerticalGalleryItem1.Caption = ""
        chartLegendOutsideBottomLeftVerticalGalleryItem1.Caption = ""
        chartLegendOutsideBottomRightVerticalGalleryItem1.Caption = ""
        chartOutsideVerticalLegendGalleryGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {chartLegendOutsideTopLeftVerticalGalleryItem1, chartLegendOutsideTopRightVerticalGalleryItem1, chartLegendOutsideBottomLeftVerticalGalleryItem1, chartLegendOutsideBottomRightVerticalGalleryItem1})
        Me.GalleryChartLegendPositionItem1.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {chartInsideHorizontalLegendGalleryGroup1, chartInsideVerticalLegendGalleryGroup1, chartOutsideHorizontalLegendGalleryGroup1, chartOutsideVerticalLegendGalleryGroup1})
        Me.GalleryChartLegendPositionItem1.Gallery.ImageSize = New System.Drawing.Size(37, 39)
        Me.GalleryChartLegendPositionItem1.Gallery.RowCount = 8
        Me.GalleryChartLegendPositionItem1.Id = 640
        Me.GalleryChartLegendPositionItem1.Name = "GalleryChartLegendPositionItem1"

    End Sub

End Class
