Partial Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart30()
        Dim DataSourceColumnBinding25 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding26 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding27 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding28 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding29 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding30 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding31 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding32 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding33 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding34 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding35 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding36 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding37 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Me.auditVtas_Presentacion.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.List
        Me.auditVtas_Presentacion.SortBySummaryInfo.CustomTotalSummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Sum
        Me.auditVtas_Presentacion.SortBySummaryInfo.Field = Me.auditVtas_Valores_mdo_act
        Me.auditVtas_Presentacion.SortBySummaryInfo.FieldName = "ventas_mdo_act"
        Me.auditVtas_Presentacion.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.auditVtas_Presentacion.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.auditVtas_Presentacion.ToolTips.HeaderText = "Presentación ítem o SKU."
        Me.auditVtas_Presentacion.ToolTips.ValueText = "Presentación ítem o SKU."
        Me.auditVtas_Presentacion.Width = 240
        '
        'auditVtas_segmento
        '
        Me.auditVtas_segmento.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
                    Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.auditVtas_segmento.Appearance.Cell.ForeColor = System.Drawing.Color.Indigo
        Me.auditVtas_segmento.Appearance.Cell.Options.UseForeColor = True
        Me.auditVtas_segmento.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.auditVtas_segmento.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.auditVtas_segmento.Appearance.CellTotal.ForeColor = System.Drawing.Color.Indigo
        Me.auditVtas_segmento.Appearance.CellTotal.Options.UseForeColor = True
        Me.auditVtas_segmento.Appearance.Header.ForeColor = System.Drawing.Color.Indigo
        Me.auditVtas_segmento.Appearance.Header.Options.UseForeColor = True
        Me.auditVtas_segmento.Appearance.Value.ForeColor = System.Drawing.Color.Indigo
        Me.auditVtas_segmento.Appearance.Value.Options.UseForeColor = True
        Me.auditVtas_segmento.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.auditVtas_segmento.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.auditVtas_segmento.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Indigo
        Me.auditVtas_segmento.Appearance.ValueTotal.Options.UseForeColor = True
        Me.auditVtas_segmento.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.auditVtas_segmento.AreaIndex = 1
        Me.auditVtas_segmento.Caption = "Segmento"
        DataSourceColumnBinding25.ColumnName = "segmento"
        Me.auditVtas_segmento.DataBinding = DataSourceColumnBinding25
        Me.auditVtas_segmento.DisplayFolder = "Línea - Segmento competitivo"
        Me.auditVtas_segmento.Name = "auditVtas_segmento"
        Me.auditVtas_segmento.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_segmento.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_segmento.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_segmento.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.List
        Me.auditVtas_segmento.SortBySummaryInfo.CustomTotalSummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Sum
        Me.auditVtas_segmento.SortBySummaryInfo.Field = Me.auditVtas_Valores_mdo_act
        Me.auditVtas_segmento.SortBySummaryInfo.FieldName = "ventas_mdo_act"
        Me.auditVtas_segmento.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.auditVtas_segmento.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.auditVtas_segmento.ToolTips.HeaderText = "Segmento competitivo."
        Me.auditVtas_segmento.ToolTips.ValueText = "Segmento competitivo."
        Me.auditVtas_segmento.Width = 120
        '
        'auditVtas_Core
        '
        Me.auditVtas_Core.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
                    Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.auditVtas_Core.Appearance.Cell.ForeColor = System.Drawing.Color.Indigo
        Me.auditVtas_Core.Appearance.Cell.Options.UseForeColor = True
        Me.auditVtas_Core.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.auditVtas_Core.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.auditVtas_Core.Appearance.CellTotal.ForeColor = System.Drawing.Color.Indigo
        Me.auditVtas_Core.Appearance.CellTotal.Options.UseForeColor = True
        Me.auditVtas_Core.Appearance.Header.ForeColor = System.Drawing.Color.Indigo
        Me.auditVtas_Core.Appearance.Header.Options.UseForeColor = True
        Me.auditVtas_Core.Appearance.Value.ForeColor = System.Drawing.Color.Indigo
        Me.auditVtas_Core.Appearance.Value.Options.UseForeColor = True
        Me.auditVtas_Core.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.auditVtas_Core.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.auditVtas_Core.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Indigo
        Me.auditVtas_Core.Appearance.ValueTotal.Options.UseForeColor = True
        Me.auditVtas_Core.AreaIndex = 6
        Me.auditVtas_Core.Caption = "Segmento core?"
        DataSourceColumnBinding26.ColumnName = "core"
        Me.auditVtas_Core.DataBinding = DataSourceColumnBinding26
        Me.auditVtas_Core.DisplayFolder = "Línea - Segmento competitivo"
        Me.auditVtas_Core.Name = "auditVtas_Core"
        Me.auditVtas_Core.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_Core.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_Core.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_Core.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.List
        Me.auditVtas_Core.SortBySummaryInfo.CustomTotalSummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Sum
        Me.auditVtas_Core.SortBySummaryInfo.Field = Me.auditVtas_Valores_mdo_act
        Me.auditVtas_Core.SortBySummaryInfo.FieldName = "ventas_mdo_act"
        Me.auditVtas_Core.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.auditVtas_Core.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.auditVtas_Core.ToolTips.HeaderText = "Indica si el producto es o no es un producto Core."
        Me.auditVtas_Core.ToolTips.ValueText = "Indica si el producto es o no es un producto Core."
        '
        'auditVtas_Tipovisita
        '
        Me.auditVtas_Tipovisita.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
                    Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.auditVtas_Tipovisita.Appearance.Cell.ForeColor = System.Drawing.Color.DarkRed
        Me.auditVtas_Tipovisita.Appearance.Cell.Options.UseForeColor = True
        Me.auditVtas_Tipovisita.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.DarkRed
        Me.auditVtas_Tipovisita.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.auditVtas_Tipovisita.Appearance.CellTotal.ForeColor = System.Drawing.Color.DarkRed
        Me.auditVtas_Tipovisita.Appearance.CellTotal.Options.UseForeColor = True
        Me.auditVtas_Tipovisita.Appearance.Header.ForeColor = System.Drawing.Color.DarkRed
        Me.auditVtas_Tipovisita.Appearance.Header.Options.UseForeColor = True
        Me.auditVtas_Tipovisita.Appearance.Value.ForeColor = System.Drawing.Color.DarkRed
        Me.auditVtas_Tipovisita.Appearance.Value.Options.UseForeColor = True
        Me.auditVtas_Tipovisita.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.DarkRed
        Me.auditVtas_Tipovisita.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.auditVtas_Tipovisita.Appearance.ValueTotal.ForeColor = System.Drawing.Color.DarkRed
        Me.auditVtas_Tipovisita.Appearance.ValueTotal.Options.UseForeColor = True
        Me.auditVtas_Tipovisita.AreaIndex = 8
        Me.auditVtas_Tipovisita.Caption = "Tipo Visita"
        DataSourceColumnBinding27.ColumnName = "tipovisita"
        Me.auditVtas_Tipovisita.DataBinding = DataSourceColumnBinding27
        Me.auditVtas_Tipovisita.DisplayFolder = "Fuerza de ventas"
        Me.auditVtas_Tipovisita.Name = "auditVtas_Tipovisita"
        Me.auditVtas_Tipovisita.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_Tipovisita.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_Tipovisita.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_Tipovisita.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.List
        Me.auditVtas_Tipovisita.SortBySummaryInfo.CustomTotalSummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Sum
        Me.auditVtas_Tipovisita.SortBySummaryInfo.Field = Me.auditVtas_Valores_mdo_act
        Me.auditVtas_Tipovisita.SortBySummaryInfo.FieldName = "ventas_mdo_act"
        Me.auditVtas_Tipovisita.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.auditVtas_Tipovisita.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.auditVtas_Tipovisita.ToolTips.HeaderText = "Tipo de visita del representante de ventas, SEDE: ciudad Base o GIRA: zonas de gira" &
    ""
        Me.auditVtas_Tipovisita.ToolTips.ValueText = "Tipo de visita del representante de ventas, SEDE: ciudad Base o GIRA: zonas de gira" &
    ""
        '
        'auditVtas_Distrito
        '
        Me.auditVtas_Distrito.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
                    Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.auditVtas_Distrito.Appearance.Cell.ForeColor = System.Drawing.Color.DarkGreen
        Me.auditVtas_Distrito.Appearance.Cell.Options.UseForeColor = True
        Me.auditVtas_Distrito.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.auditVtas_Distrito.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.auditVtas_Distrito.Appearance.CellTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.auditVtas_Distrito.Appearance.CellTotal.Options.UseForeColor = True
        Me.auditVtas_Distrito.Appearance.Header.ForeColor = System.Drawing.Color.DarkGreen
        Me.auditVtas_Distrito.Appearance.Header.Options.UseForeColor = True
        Me.auditVtas_Distrito.Appearance.Value.ForeColor = System.Drawing.Color.DarkGreen
        Me.auditVtas_Distrito.Appearance.Value.Options.UseForeColor = True
        Me.auditVtas_Distrito.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.auditVtas_Distrito.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.auditVtas_Distrito.Appearance.ValueTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.auditVtas_Distrito.Appearance.ValueTotal.Options.UseForeColor = True
        Me.auditVtas_Distrito.AreaIndex = 9
        Me.auditVtas_Distrito.Caption = "Distrito"
        DataSourceColumnBinding28.ColumnName = "distrito"
        Me.auditVtas_Distrito.DataBinding = DataSourceColumnBinding28
        Me.auditVtas_Distrito.DisplayFolder = "Regional"
        Me.auditVtas_Distrito.Name = "auditVtas_Distrito"
        Me.auditVtas_Distrito.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_Distrito.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_Distrito.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_Distrito.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.List
        Me.auditVtas_Distrito.SortBySummaryInfo.CustomTotalSummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Sum
        Me.auditVtas_Distrito.SortBySummaryInfo.Field = Me.auditVtas_Valores_mdo_act
        Me.auditVtas_Distrito.SortBySummaryInfo.FieldName = "ventas_mdo_act"
        Me.auditVtas_Distrito.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.auditVtas_Distrito.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.auditVtas_Distrito.ToolTips.HeaderText = "Distrito geográfico o zona general de visita."
        Me.auditVtas_Distrito.ToolTips.ValueText = "Distrito geográfico o zona general de visita."
        '
        'auditVtas_region
        '
        Me.auditVtas_region.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
                    Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.auditVtas_region.Appearance.Cell.ForeColor = System.Drawing.Color.DarkGreen
        Me.auditVtas_region.Appearance.Cell.Options.UseForeColor = True
        Me.auditVtas_region.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.auditVtas_region.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.auditVtas_region.Appearance.CellTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.auditVtas_region.Appearance.CellTotal.Options.UseForeColor = True
        Me.auditVtas_region.Appearance.Header.ForeColor = System.Drawing.Color.DarkGreen
        Me.auditVtas_region.Appearance.Header.Options.UseForeColor = True
        Me.auditVtas_region.Appearance.Value.ForeColor = System.Drawing.Color.DarkGreen
        Me.auditVtas_region.Appearance.Value.Options.UseForeColor = True
        Me.auditVtas_region.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.auditVtas_region.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.auditVtas_region.Appearance.ValueTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.auditVtas_region.Appearance.ValueTotal.Options.UseForeColor = True
        Me.auditVtas_region.AreaIndex = 10
        Me.auditVtas_region.Caption = "Región"
        DataSourceColumnBinding29.ColumnName = "region"
        Me.auditVtas_region.DataBinding = DataSourceColumnBinding29
        Me.auditVtas_region.DisplayFolder = "Regional"
        Me.auditVtas_region.Name = "auditVtas_region"
        Me.auditVtas_region.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_region.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_region.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_region.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.List
        Me.auditVtas_region.SortBySummaryInfo.CustomTotalSummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Sum
        Me.auditVtas_region.SortBySummaryInfo.Field = Me.auditVtas_Valores_mdo_act
        Me.auditVtas_region.SortBySummaryInfo.FieldName = "ventas_mdo_act"
        Me.auditVtas_region.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.auditVtas_region.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.auditVtas_region.ToolTips.HeaderText = "Región geográfica."
        Me.auditVtas_region.ToolTips.ValueText = "Región geográfica."
        Me.auditVtas_region.Width = 75
        '
        'auditVtas_provincia
        '
        Me.auditVtas_provincia.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
                    Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.auditVtas_provincia.Appearance.Cell.ForeColor = System.Drawing.Color.DarkGreen
        Me.auditVtas_provincia.Appearance.Cell.Options.UseForeColor = True
        Me.auditVtas_provincia.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.auditVtas_provincia.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.auditVtas_provincia.Appearance.CellTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.auditVtas_provincia.Appearance.CellTotal.Options.UseForeColor = True
        Me.auditVtas_provincia.Appearance.Header.ForeColor = System.Drawing.Color.DarkGreen
        Me.auditVtas_provincia.Appearance.Header.Options.UseForeColor = True
        Me.auditVtas_provincia.Appearance.Value.ForeColor = System.Drawing.Color.DarkGreen
        Me.auditVtas_provincia.Appearance.Value.Options.UseForeColor = True
        Me.auditVtas_provincia.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.auditVtas_provincia.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.auditVtas_provincia.Appearance.ValueTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.auditVtas_provincia.Appearance.ValueTotal.Options.UseForeColor = True
        Me.auditVtas_provincia.AreaIndex = 11
        Me.auditVtas_provincia.Caption = "Provincia"
        DataSourceColumnBinding30.ColumnName = "provincia"
        Me.auditVtas_provincia.DataBinding = DataSourceColumnBinding30
        Me.auditVtas_provincia.DisplayFolder = "Regional"
        Me.auditVtas_provincia.Name = "auditVtas_provincia"
        Me.auditVtas_provincia.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_provincia.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_provincia.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_provincia.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.List
        Me.auditVtas_provincia.SortBySummaryInfo.CustomTotalSummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Sum
        Me.auditVtas_provincia.SortBySummaryInfo.Field = Me.auditVtas_Valores_mdo_act
        Me.auditVtas_provincia.SortBySummaryInfo.FieldName = "ventas_mdo_act"
        Me.auditVtas_provincia.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.auditVtas_provincia.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.auditVtas_provincia.ToolTips.HeaderText = "Provincia."
        Me.auditVtas_provincia.ToolTips.ValueText = "Provincia."
        '
        'auditVtas_ciudad
        '
        Me.auditVtas_ciudad.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
                    Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.auditVtas_ciudad.Appearance.Cell.ForeColor = System.Drawing.Color.DarkGreen
        Me.auditVtas_ciudad.Appearance.Cell.Options.UseForeColor = True
        Me.auditVtas_ciudad.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.auditVtas_ciudad.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.auditVtas_ciudad.Appearance.CellTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.auditVtas_ciudad.Appearance.CellTotal.Options.UseForeColor = True
        Me.auditVtas_ciudad.Appearance.Header.ForeColor = System.Drawing.Color.DarkGreen
        Me.auditVtas_ciudad.Appearance.Header.Options.UseForeColor = True
        Me.auditVtas_ciudad.Appearance.Value.ForeColor = System.Drawing.Color.DarkGreen
        Me.auditVtas_ciudad.Appearance.Value.Options.UseForeColor = True
        Me.auditVtas_ciudad.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.auditVtas_ciudad.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.auditVtas_ciudad.Appearance.ValueTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.auditVtas_ciudad.Appearance.ValueTotal.Options.UseForeColor = True
        Me.auditVtas_ciudad.AreaIndex = 12
        Me.auditVtas_ciudad.Caption = "Ciudad"
        DataSourceColumnBinding31.ColumnName = "ciudad"
        Me.auditVtas_ciudad.DataBinding = DataSourceColumnBinding31
        Me.auditVtas_ciudad.DisplayFolder = "Regional"
        Me.auditVtas_ciudad.Name = "auditVtas_ciudad"
        Me.auditVtas_ciudad.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_ciudad.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_ciudad.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_ciudad.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.List
        Me.auditVtas_ciudad.SortBySummaryInfo.CustomTotalSummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Sum
        Me.auditVtas_ciudad.SortBySummaryInfo.Field = Me.auditVtas_Valores_mdo_act
        Me.auditVtas_ciudad.SortBySummaryInfo.FieldName = "ventas_mdo_act"
        Me.auditVtas_ciudad.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.auditVtas_ciudad.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.auditVtas_ciudad.ToolTips.HeaderText = "Ciudad de gira o ciudad principal donde se genera la ventas."
        Me.auditVtas_ciudad.ToolTips.ValueText = "Ciudad de gira o ciudad principal donde se genera la ventas."
        '
        'auditVtas_Poblacion
        '
        Me.auditVtas_Poblacion.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
                    Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.auditVtas_Poblacion.Appearance.Cell.ForeColor = System.Drawing.Color.DarkGreen
        Me.auditVtas_Poblacion.Appearance.Cell.Options.UseForeColor = True
        Me.auditVtas_Poblacion.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.auditVtas_Poblacion.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.auditVtas_Poblacion.Appearance.CellTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.auditVtas_Poblacion.Appearance.CellTotal.Options.UseForeColor = True
        Me.auditVtas_Poblacion.Appearance.Header.ForeColor = System.Drawing.Color.DarkGreen
        Me.auditVtas_Poblacion.Appearance.Header.Options.UseForeColor = True
        Me.auditVtas_Poblacion.Appearance.Value.ForeColor = System.Drawing.Color.DarkGreen
        Me.auditVtas_Poblacion.Appearance.Value.Options.UseForeColor = True
        Me.auditVtas_Poblacion.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.auditVtas_Poblacion.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.auditVtas_Poblacion.Appearance.ValueTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.auditVtas_Poblacion.Appearance.ValueTotal.Options.UseForeColor = True
        Me.auditVtas_Poblacion.AreaIndex = 13
        Me.auditVtas_Poblacion.Caption = "Población"
        DataSourceColumnBinding32.ColumnName = "poblacion"
        Me.auditVtas_Poblacion.DataBinding = DataSourceColumnBinding32
        Me.auditVtas_Poblacion.DisplayFolder = "Regional"
        Me.auditVtas_Poblacion.Name = "auditVtas_Poblacion"
        Me.auditVtas_Poblacion.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_Poblacion.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_Poblacion.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_Poblacion.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.List
        Me.auditVtas_Poblacion.SortBySummaryInfo.CustomTotalSummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Sum
        Me.auditVtas_Poblacion.SortBySummaryInfo.Field = Me.auditVtas_Valores_mdo_act
        Me.auditVtas_Poblacion.SortBySummaryInfo.FieldName = "ventas_mdo_act"
        Me.auditVtas_Poblacion.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.auditVtas_Poblacion.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.auditVtas_Poblacion.ToolTips.HeaderText = "Poblado, cantón o parroquia en la que se recopila la información de ventas."
        Me.auditVtas_Poblacion.ToolTips.ValueText = "Poblado, cantón o parroquia en la que se recopila la información de ventas."
        '
        'auditVtas_brick
        '
        Me.auditVtas_brick.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
                    Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.auditVtas_brick.Appearance.Cell.ForeColor = System.Drawing.Color.DarkGreen
        Me.auditVtas_brick.Appearance.Cell.Options.UseForeColor = True
        Me.auditVtas_brick.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.auditVtas_brick.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.auditVtas_brick.Appearance.CellTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.auditVtas_brick.Appearance.CellTotal.Options.UseForeColor = True
        Me.auditVtas_brick.Appearance.Header.ForeColor = System.Drawing.Color.DarkGreen
        Me.auditVtas_brick.Appearance.Header.Options.UseForeColor = True
        Me.auditVtas_brick.Appearance.Value.ForeColor = System.Drawing.Color.DarkGreen
        Me.auditVtas_brick.Appearance.Value.Options.UseForeColor = True
        Me.auditVtas_brick.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.auditVtas_brick.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.auditVtas_brick.Appearance.ValueTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.auditVtas_brick.Appearance.ValueTotal.Options.UseForeColor = True
        Me.auditVtas_brick.AreaIndex = 14
        Me.auditVtas_brick.Caption = "Bloque territorial"
        DataSourceColumnBinding33.ColumnName = "brick"
        Me.auditVtas_brick.DataBinding = DataSourceColumnBinding33
        Me.auditVtas_brick.DisplayFolder = "Regional"
        Me.auditVtas_brick.Name = "auditVtas_brick"
        Me.auditVtas_brick.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_brick.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_brick.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_brick.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.List
        Me.auditVtas_brick.SortBySummaryInfo.CustomTotalSummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Sum
        Me.auditVtas_brick.SortBySummaryInfo.Field = Me.auditVtas_Valores_mdo_act
        Me.auditVtas_brick.SortBySummaryInfo.FieldName = "ventas_mdo_act"
        Me.auditVtas_brick.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.auditVtas_brick.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.auditVtas_brick.ToolTips.HeaderText = "Brick en la que se recopila la información de las ventas."
        Me.auditVtas_brick.ToolTips.ValueText = "Brick en la que se recopila la información de las ventas."
        '
        'auditVtas_laboratorio
        '
        Me.auditVtas_laboratorio.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea) _
                    Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.auditVtas_laboratorio.Appearance.Cell.ForeColor = System.Drawing.Color.DarkRed
        Me.auditVtas_laboratorio.Appearance.Cell.Options.UseForeColor = True
        Me.auditVtas_laboratorio.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.DarkRed
        Me.auditVtas_laboratorio.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.auditVtas_laboratorio.Appearance.CellTotal.ForeColor = System.Drawing.Color.DarkRed
        Me.auditVtas_laboratorio.Appearance.CellTotal.Options.UseForeColor = True
        Me.auditVtas_laboratorio.Appearance.Header.ForeColor = System.Drawing.Color.DarkRed
        Me.auditVtas_laboratorio.Appearance.Header.Options.UseForeColor = True
        Me.auditVtas_laboratorio.Appearance.Value.ForeColor = System.Drawing.Color.DarkRed
        Me.auditVtas_laboratorio.Appearance.Value.Options.UseForeColor = True
        Me.auditVtas_laboratorio.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.DarkRed
        Me.auditVtas_laboratorio.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.auditVtas_laboratorio.Appearance.ValueTotal.ForeColor = System.Drawing.Color.DarkRed
        Me.auditVtas_laboratorio.Appearance.ValueTotal.Options.UseForeColor = True
        Me.auditVtas_laboratorio.AreaIndex = 2
        DataSourceColumnBinding34.ColumnName = "laboratorio"
        Me.auditVtas_laboratorio.DataBinding = DataSourceColumnBinding34
        Me.auditVtas_laboratorio.DisplayFolder = "Laboratorio"
        Me.auditVtas_laboratorio.Name = "auditVtas_laboratorio"
        Me.auditVtas_laboratorio.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_laboratorio.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_laboratorio.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_laboratorio.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.List
        Me.auditVtas_laboratorio.SortBySummaryInfo.CustomTotalSummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Sum
        Me.auditVtas_laboratorio.SortBySummaryInfo.Field = Me.auditVtas_Valores_mdo_act
        Me.auditVtas_laboratorio.SortBySummaryInfo.FieldName = "ventas_mdo_act"
        Me.auditVtas_laboratorio.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.auditVtas_laboratorio.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.auditVtas_laboratorio.ToolTips.HeaderText = "Laboratorio que genera la venta."
        Me.auditVtas_laboratorio.ToolTips.ValueText = "Laboratorio que genera la venta."
        '
        'auditVtas_Valores_lab_ant
        '
        Me.auditVtas_Valores_lab_ant.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.auditVtas_Valores_lab_ant.Appearance.Cell.BackColor = System.Drawing.Color.GhostWhite
        Me.auditVtas_Valores_lab_ant.Appearance.Cell.ForeColor = System.Drawing.Color.Blue
        Me.auditVtas_Valores_lab_ant.Appearance.Cell.Options.UseBackColor = True
        Me.auditVtas_Valores_lab_ant.Appearance.Cell.Options.UseForeColor = True
        Me.auditVtas_Valores_lab_ant.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.auditVtas_Valores_lab_ant.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Blue
        Me.auditVtas_Valores_lab_ant.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.auditVtas_Valores_lab_ant.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.auditVtas_Valores_lab_ant.Appearance.CellTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.auditVtas_Valores_lab_ant.Appearance.CellTotal.ForeColor = System.Drawing.Color.Blue
        Me.auditVtas_Valores_lab_ant.Appearance.CellTotal.Options.UseBackColor = True
        Me.auditVtas_Valores_lab_ant.Appearance.CellTotal.Options.UseForeColor = True
        Me.auditVtas_Valores_lab_ant.Appearance.Header.BackColor = System.Drawing.Color.GhostWhite
        Me.auditVtas_Valores_lab_ant.Appearance.Header.ForeColor = System.Drawing.Color.Blue
        Me.auditVtas_Valores_lab_ant.Appearance.Header.Options.UseBackColor = True
        Me.auditVtas_Valores_lab_ant.Appearance.Header.Options.UseForeColor = True
        Me.auditVtas_Valores_lab_ant.Appearance.Value.BackColor = System.Drawing.Color.GhostWhite
        Me.auditVtas_Valores_lab_ant.Appearance.Value.ForeColor = System.Drawing.Color.Blue
        Me.auditVtas_Valores_lab_ant.Appearance.Value.Options.UseBackColor = True
        Me.auditVtas_Valores_lab_ant.Appearance.Value.Options.UseForeColor = True
        Me.auditVtas_Valores_lab_ant.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.auditVtas_Valores_lab_ant.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Blue
        Me.auditVtas_Valores_lab_ant.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.auditVtas_Valores_lab_ant.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.auditVtas_Valores_lab_ant.Appearance.ValueTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.auditVtas_Valores_lab_ant.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Blue
        Me.auditVtas_Valores_lab_ant.Appearance.ValueTotal.Options.UseBackColor = True
        Me.auditVtas_Valores_lab_ant.Appearance.ValueTotal.Options.UseForeColor = True
        Me.auditVtas_Valores_lab_ant.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.auditVtas_Valores_lab_ant.AreaIndex = 0
        Me.auditVtas_Valores_lab_ant.Caption = "($)Lab Ant"
        Me.auditVtas_Valores_lab_ant.CellFormat.FormatString = "c0"
        Me.auditVtas_Valores_lab_ant.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        DataSourceColumnBinding35.ColumnName = "ventas_lab_ant"
        Me.auditVtas_Valores_lab_ant.DataBinding = DataSourceColumnBinding35
        Me.auditVtas_Valores_lab_ant.DisplayFolder = "Medidas\Laboratorio"
        Me.auditVtas_Valores_lab_ant.GrandTotalCellFormat.FormatString = "c0"
        Me.auditVtas_Valores_lab_ant.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.auditVtas_Valores_lab_ant.Name = "auditVtas_Valores_lab_ant"
        Me.auditVtas_Valores_lab_ant.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_Valores_lab_ant.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_Valores_lab_ant.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.List
        Me.auditVtas_Valores_lab_ant.ToolTips.HeaderText = "Ventas ($) reportadas por la auditoría para el Laboratorio (periodo anterior)."
        Me.auditVtas_Valores_lab_ant.ToolTips.ValueFormat.FormatString = "c0"
        Me.auditVtas_Valores_lab_ant.ToolTips.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.auditVtas_Valores_lab_ant.ToolTips.ValueText = "Ventas ($) reportadas por la auditoría para el Laboratorio (periodo anterior)."
        Me.auditVtas_Valores_lab_ant.TotalCellFormat.FormatString = "c0"
        Me.auditVtas_Valores_lab_ant.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.auditVtas_Valores_lab_ant.TotalValueFormat.FormatString = "c0"
        Me.auditVtas_Valores_lab_ant.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.auditVtas_Valores_lab_ant.ValueFormat.FormatString = "c0"
        Me.auditVtas_Valores_lab_ant.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.auditVtas_Valores_lab_ant.Width = 90
        '
        'auditVtas_Valores_lab_act
        '
        Me.auditVtas_Valores_lab_act.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.auditVtas_Valores_lab_act.Appearance.Cell.BackColor = System.Drawing.Color.AliceBlue
        Me.auditVtas_Valores_lab_act.Appearance.Cell.ForeColor = System.Drawing.Color.ForestGreen
        Me.auditVtas_Valores_lab_act.Appearance.Cell.Options.UseBackColor = True
        Me.auditVtas_Valores_lab_act.Appearance.Cell.Options.UseForeColor = True
        Me.auditVtas_Valores_lab_act.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.auditVtas_Valores_lab_act.Appearance.CellGrandTotal.BorderColor = System.Drawing.Color.ForestGreen
        Me.auditVtas_Valores_lab_act.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.ForestGreen
        Me.auditVtas_Valores_lab_act.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.auditVtas_Valores_lab_act.Appearance.CellGrandTotal.Options.UseBorderColor = True
        Me.auditVtas_Valores_lab_act.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.auditVtas_Valores_lab_act.Appearance.CellTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.auditVtas_Valores_lab_act.Appearance.CellTotal.BorderColor = System.Drawing.Color.ForestGreen
        Me.auditVtas_Valores_lab_act.Appearance.CellTotal.ForeColor = System.Drawing.Color.ForestGreen
        Me.auditVtas_Valores_lab_act.Appearance.CellTotal.Options.UseBackColor = True
        Me.auditVtas_Valores_lab_act.Appearance.CellTotal.Options.UseBorderColor = True
        Me.auditVtas_Valores_lab_act.Appearance.CellTotal.Options.UseForeColor = True
        Me.auditVtas_Valores_lab_act.Appearance.Header.BackColor = System.Drawing.Color.AliceBlue
        Me.auditVtas_Valores_lab_act.Appearance.Header.ForeColor = System.Drawing.Color.ForestGreen
        Me.auditVtas_Valores_lab_act.Appearance.Header.Options.UseBackColor = True
        Me.auditVtas_Valores_lab_act.Appearance.Header.Options.UseForeColor = True
        Me.auditVtas_Valores_lab_act.Appearance.Value.BackColor = System.Drawing.Color.AliceBlue
        Me.auditVtas_Valores_lab_act.Appearance.Value.ForeColor = System.Drawing.Color.ForestGreen
        Me.auditVtas_Valores_lab_act.Appearance.Value.Options.UseBackColor = True
        Me.auditVtas_Valores_lab_act.Appearance.Value.Options.UseForeColor = True
        Me.auditVtas_Valores_lab_act.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.auditVtas_Valores_lab_act.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.ForestGreen
        Me.auditVtas_Valores_lab_act.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.auditVtas_Valores_lab_act.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.auditVtas_Valores_lab_act.Appearance.ValueTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.auditVtas_Valores_lab_act.Appearance.ValueTotal.ForeColor = System.Drawing.Color.ForestGreen
        Me.auditVtas_Valores_lab_act.Appearance.ValueTotal.Options.UseBackColor = True
        Me.auditVtas_Valores_lab_act.Appearance.ValueTotal.Options.UseForeColor = True
        Me.auditVtas_Valores_lab_act.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.auditVtas_Valores_lab_act.AreaIndex = 3
        Me.auditVtas_Valores_lab_act.Caption = "($)Lab Act"
        Me.auditVtas_Valores_lab_act.CellFormat.FormatString = "c0"
        Me.auditVtas_Valores_lab_act.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        DataSourceColumnBinding36.ColumnName = "ventas_lab_act"
        Me.auditVtas_Valores_lab_act.DataBinding = DataSourceColumnBinding36
        Me.auditVtas_Valores_lab_act.DisplayFolder = "Medidas\Laboratorio"
        Me.auditVtas_Valores_lab_act.GrandTotalCellFormat.FormatString = "c0"
        Me.auditVtas_Valores_lab_act.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.auditVtas_Valores_lab_act.Name = "auditVtas_Valores_lab_act"
        Me.auditVtas_Valores_lab_act.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_Valores_lab_act.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_Valores_lab_act.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.List
        Me.auditVtas_Valores_lab_act.ToolTips.HeaderText = "Ventas ($) reportadas por la auditoría para el Laboratorio (periodo actual)."
        Me.auditVtas_Valores_lab_act.ToolTips.ValueFormat.FormatString = "c0"
        Me.auditVtas_Valores_lab_act.ToolTips.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.auditVtas_Valores_lab_act.ToolTips.ValueText = "Ventas ($) reportadas por la auditoría para el Laboratorio (periodo actual)."
        Me.auditVtas_Valores_lab_act.TotalCellFormat.FormatString = "c0"
        Me.auditVtas_Valores_lab_act.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.auditVtas_Valores_lab_act.TotalValueFormat.FormatString = "c0"
        Me.auditVtas_Valores_lab_act.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.auditVtas_Valores_lab_act.ValueFormat.FormatString = "c0"
        Me.auditVtas_Valores_lab_act.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.auditVtas_Valores_lab_act.Width = 90
        '
        'auditVtas_Valores_mdo_ant
        '
        Me.auditVtas_Valores_mdo_ant.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.auditVtas_Valores_mdo_ant.Appearance.Cell.BackColor = System.Drawing.Color.GhostWhite
        Me.auditVtas_Valores_mdo_ant.Appearance.Cell.ForeColor = System.Drawing.Color.Blue
        Me.auditVtas_Valores_mdo_ant.Appearance.Cell.Options.UseBackColor = True
        Me.auditVtas_Valores_mdo_ant.Appearance.Cell.Options.UseForeColor = True
        Me.auditVtas_Valores_mdo_ant.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.auditVtas_Valores_mdo_ant.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Blue
        Me.auditVtas_Valores_mdo_ant.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.auditVtas_Valores_mdo_ant.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.auditVtas_Valores_mdo_ant.Appearance.CellTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.auditVtas_Valores_mdo_ant.Appearance.CellTotal.ForeColor = System.Drawing.Color.Blue
        Me.auditVtas_Valores_mdo_ant.Appearance.CellTotal.Options.UseBackColor = True
        Me.auditVtas_Valores_mdo_ant.Appearance.CellTotal.Options.UseForeColor = True
        Me.auditVtas_Valores_mdo_ant.Appearance.Header.BackColor = System.Drawing.Color.GhostWhite
        Me.auditVtas_Valores_mdo_ant.Appearance.Header.ForeColor = System.Drawing.Color.Blue
        Me.auditVtas_Valores_mdo_ant.Appearance.Header.Options.UseBackColor = True
        Me.auditVtas_Valores_mdo_ant.Appearance.Header.Options.UseForeColor = True
        Me.auditVtas_Valores_mdo_ant.Appearance.Value.BackColor = System.Drawing.Color.GhostWhite
        Me.auditVtas_Valores_mdo_ant.Appearance.Value.ForeColor = System.Drawing.Color.Blue
        Me.auditVtas_Valores_mdo_ant.Appearance.Value.Options.UseBackColor = True
        Me.auditVtas_Valores_mdo_ant.Appearance.Value.Options.UseForeColor = True
        Me.auditVtas_Valores_mdo_ant.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.auditVtas_Valores_mdo_ant.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Blue
        Me.auditVtas_Valores_mdo_ant.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.auditVtas_Valores_mdo_ant.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.auditVtas_Valores_mdo_ant.Appearance.ValueTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.auditVtas_Valores_mdo_ant.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Blue
        Me.auditVtas_Valores_mdo_ant.Appearance.ValueTotal.Options.UseBackColor = True
        Me.auditVtas_Valores_mdo_ant.Appearance.ValueTotal.Options.UseForeColor = True
        Me.auditVtas_Valores_mdo_ant.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.auditVtas_Valores_mdo_ant.AreaIndex = 1
        Me.auditVtas_Valores_mdo_ant.Caption = "($)MDO Ant"
        Me.auditVtas_Valores_mdo_ant.CellFormat.FormatString = "c0"
        Me.auditVtas_Valores_mdo_ant.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        DataSourceColumnBinding37.ColumnName = "ventas_mdo_ant"
        Me.auditVtas_Valores_mdo_ant.DataBinding = DataSourceColumnBinding37
        Me.auditVtas_Valores_mdo_ant.DisplayFolder = "Medidas\Mercado"
        Me.auditVtas_Valores_mdo_ant.GrandTotalCellFormat.FormatString = "c0"
        Me.auditVtas_Valores_mdo_ant.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.auditVtas_Valores_mdo_ant.Name = "auditVtas_Valores_mdo_ant"
        Me.auditVtas_Valores_mdo_ant.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_Valores_mdo_ant.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.auditVtas_Valores_mdo_ant.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.List
        Me.auditVtas_Valores_mdo_ant.ToolTips.HeaderText = "Ventas ($) reportadas por la auditoría para el Mercado (periodo anterior)."
        Me.auditVtas_Valores_mdo_ant.ToolTips.ValueFormat.FormatString = "c0"
        Me.auditVtas_Valores_mdo_ant.ToolTips.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.auditVtas_Valores_mdo_ant.ToolTips.ValueText = "Ventas ($) reportadas por la auditoría para el Mercado (periodo anterior)."
        Me.auditVtas_Valores_mdo_ant.TotalCellFormat.FormatString = "c0"
        Me.auditVtas_Valores_mdo_ant.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.auditVtas_Valores_mdo_ant.TotalValueFormat.FormatString = "c0"
        Me.auditVtas_Valores_mdo_ant.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
    End Sub
End Class
