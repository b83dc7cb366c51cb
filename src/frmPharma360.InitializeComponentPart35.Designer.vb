Partial Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart35()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPharma360))
        Dim DataSourceColumnBinding1 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding2 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding3 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding4 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding5 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding6 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding7 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding8 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding9 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding10 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding11 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim PivotGridCustomTotal1 As DevExpress.XtraPivotGrid.PivotGridCustomTotal = New DevExpress.XtraPivotGrid.PivotGridCustomTotal()
        Dim ExpressionDataBinding1 As DevExpress.XtraPivotGrid.ExpressionDataBinding = New DevExpress.XtraPivotGrid.ExpressionDataBinding()
        Dim PivotGridCustomTotal2 As DevExpress.XtraPivotGrid.PivotGridCustomTotal = New DevExpress.XtraPivotGrid.PivotGridCustomTotal()
        Dim ExpressionDataBinding2 As DevExpress.XtraPivotGrid.ExpressionDataBinding = New DevExpress.XtraPivotGrid.ExpressionDataBinding()
        '
        'rx_fieldmedico
        '
        Me.rx_fieldmedico.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.rx_fieldmedico.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        Me.rx_fieldmedico.Appearance.Cell.Options.UseForeColor = True
        Me.rx_fieldmedico.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.DarkRed
        Me.rx_fieldmedico.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.rx_fieldmedico.Appearance.CellTotal.ForeColor = System.Drawing.Color.DarkRed
        Me.rx_fieldmedico.Appearance.CellTotal.Options.UseForeColor = True
        Me.rx_fieldmedico.Appearance.Header.ForeColor = System.Drawing.Color.DarkRed
        Me.rx_fieldmedico.Appearance.Header.Image = CType(resources.GetObject("rx_fieldmedico.Appearance.Header.Image"), System.Drawing.Image)
        Me.rx_fieldmedico.Appearance.Header.Options.UseForeColor = True
        Me.rx_fieldmedico.Appearance.Header.Options.UseImage = True
        Me.rx_fieldmedico.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Me.rx_fieldmedico.Appearance.Value.Options.UseForeColor = True
        Me.rx_fieldmedico.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.DarkRed
        Me.rx_fieldmedico.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.rx_fieldmedico.Appearance.ValueTotal.ForeColor = System.Drawing.Color.DarkRed
        Me.rx_fieldmedico.Appearance.ValueTotal.Options.UseForeColor = True
        Me.rx_fieldmedico.AreaIndex = 17
        Me.rx_fieldmedico.Caption = "Médico"
        DataSourceColumnBinding1.ColumnName = "medico"
        Me.rx_fieldmedico.DataBinding = DataSourceColumnBinding1
        Me.rx_fieldmedico.DisplayFolder = "Médico"
        Me.rx_fieldmedico.Name = "rx_fieldmedico"
        Me.rx_fieldmedico.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldmedico.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldmedico.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldmedico.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.rx_fieldmedico.SortBySummaryInfo.CustomTotalSummaryType = CType(DevExpress.Data.PivotGrid.PivotSummaryType.Sum, System.Nullable(Of DevExpress.Data.PivotGrid.PivotSummaryType))
        Me.rx_fieldmedico.SortBySummaryInfo.Field = Me.rx_fieldprescripciones_mdo_act
        Me.rx_fieldmedico.SortBySummaryInfo.FieldName = "prescripciones_mdo_act"
        Me.rx_fieldmedico.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.rx_fieldmedico.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.rx_fieldmedico.ToolTips.HeaderText = "Médico que genera las prescripciones."
        Me.rx_fieldmedico.ToolTips.ValueText = "Médico que genera las prescripciones."
        Me.rx_fieldmedico.Width = 150
        '
        'rx_fieldsegmento
        '
        Me.rx_fieldsegmento.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.rx_fieldsegmento.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        Me.rx_fieldsegmento.Appearance.Cell.Options.UseForeColor = True
        Me.rx_fieldsegmento.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.rx_fieldsegmento.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.rx_fieldsegmento.Appearance.CellTotal.ForeColor = System.Drawing.Color.Indigo
        Me.rx_fieldsegmento.Appearance.CellTotal.Options.UseForeColor = True
        Me.rx_fieldsegmento.Appearance.Header.ForeColor = System.Drawing.Color.Indigo
        Me.rx_fieldsegmento.Appearance.Header.Options.UseForeColor = True
        Me.rx_fieldsegmento.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Me.rx_fieldsegmento.Appearance.Value.Options.UseForeColor = True
        Me.rx_fieldsegmento.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.rx_fieldsegmento.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.rx_fieldsegmento.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Indigo
        Me.rx_fieldsegmento.Appearance.ValueTotal.Options.UseForeColor = True
        Me.rx_fieldsegmento.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.rx_fieldsegmento.AreaIndex = 1
        Me.rx_fieldsegmento.Caption = "Segmento"
        DataSourceColumnBinding2.ColumnName = "segmento"
        Me.rx_fieldsegmento.DataBinding = DataSourceColumnBinding2
        Me.rx_fieldsegmento.DisplayFolder = "Línea - Segmento competitivo"
        Me.rx_fieldsegmento.Name = "rx_fieldsegmento"
        Me.rx_fieldsegmento.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldsegmento.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldsegmento.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldsegmento.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.rx_fieldsegmento.SortBySummaryInfo.CustomTotalSummaryType = CType(DevExpress.Data.PivotGrid.PivotSummaryType.Sum, System.Nullable(Of DevExpress.Data.PivotGrid.PivotSummaryType))
        Me.rx_fieldsegmento.SortBySummaryInfo.Field = Me.rx_fieldprescripciones_mdo_act
        Me.rx_fieldsegmento.SortBySummaryInfo.FieldName = "prescripciones_mdo_act"
        Me.rx_fieldsegmento.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.rx_fieldsegmento.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.rx_fieldsegmento.ToolTips.HeaderText = "Segmento competitivo."
        Me.rx_fieldsegmento.ToolTips.ValueText = "Segmento competitivo."
        Me.rx_fieldsegmento.Width = 120
        '
        'rx_fieldCore
        '
        Me.rx_fieldCore.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.rx_fieldCore.Appearance.Cell.ForeColor = System.Drawing.Color.Indigo
        Me.rx_fieldCore.Appearance.Cell.Options.UseForeColor = True
        Me.rx_fieldCore.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.rx_fieldCore.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.rx_fieldCore.Appearance.CellTotal.ForeColor = System.Drawing.Color.Indigo
        Me.rx_fieldCore.Appearance.CellTotal.Options.UseForeColor = True
        Me.rx_fieldCore.Appearance.Header.ForeColor = System.Drawing.Color.Indigo
        Me.rx_fieldCore.Appearance.Header.Options.UseForeColor = True
        Me.rx_fieldCore.Appearance.Value.ForeColor = System.Drawing.Color.Indigo
        Me.rx_fieldCore.Appearance.Value.Options.UseForeColor = True
        Me.rx_fieldCore.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.rx_fieldCore.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.rx_fieldCore.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Indigo
        Me.rx_fieldCore.Appearance.ValueTotal.Options.UseForeColor = True
        Me.rx_fieldCore.AreaIndex = 6
        Me.rx_fieldCore.Caption = "Segmento core?"
        DataSourceColumnBinding3.ColumnName = "core"
        Me.rx_fieldCore.DataBinding = DataSourceColumnBinding3
        Me.rx_fieldCore.DisplayFolder = "Línea - Segmento competitivo"
        Me.rx_fieldCore.Name = "rx_fieldCore"
        Me.rx_fieldCore.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldCore.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldCore.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldCore.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.rx_fieldCore.SortBySummaryInfo.CustomTotalSummaryType = CType(DevExpress.Data.PivotGrid.PivotSummaryType.Sum, System.Nullable(Of DevExpress.Data.PivotGrid.PivotSummaryType))
        Me.rx_fieldCore.SortBySummaryInfo.Field = Me.rx_fieldprescripciones_mdo_act
        Me.rx_fieldCore.SortBySummaryInfo.FieldName = "prescripciones_mdo_act"
        Me.rx_fieldCore.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.rx_fieldCore.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.rx_fieldCore.ToolTips.HeaderText = "Indica si el producto es o no es un producto Core."
        Me.rx_fieldCore.ToolTips.ValueText = "Indica si el producto es o no es un producto Core."
        Me.rx_fieldCore.Visible = False
        '
        'rx_fieldLinea
        '
        Me.rx_fieldLinea.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.rx_fieldLinea.Appearance.Cell.ForeColor = System.Drawing.Color.Indigo
        Me.rx_fieldLinea.Appearance.Cell.Options.UseForeColor = True
        Me.rx_fieldLinea.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.rx_fieldLinea.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.rx_fieldLinea.Appearance.CellTotal.ForeColor = System.Drawing.Color.Indigo
        Me.rx_fieldLinea.Appearance.CellTotal.Options.UseForeColor = True
        Me.rx_fieldLinea.Appearance.Header.ForeColor = System.Drawing.Color.Indigo
        Me.rx_fieldLinea.Appearance.Header.Options.UseForeColor = True
        Me.rx_fieldLinea.Appearance.Value.ForeColor = System.Drawing.Color.Indigo
        Me.rx_fieldLinea.Appearance.Value.Options.UseForeColor = True
        Me.rx_fieldLinea.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.rx_fieldLinea.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.rx_fieldLinea.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Indigo
        Me.rx_fieldLinea.Appearance.ValueTotal.Options.UseForeColor = True
        Me.rx_fieldLinea.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.rx_fieldLinea.AreaIndex = 0
        Me.rx_fieldLinea.Caption = "Línea"
        DataSourceColumnBinding4.ColumnName = "linea"
        Me.rx_fieldLinea.DataBinding = DataSourceColumnBinding4
        Me.rx_fieldLinea.DisplayFolder = "Línea - Segmento competitivo"
        Me.rx_fieldLinea.Name = "rx_fieldLinea"
        Me.rx_fieldLinea.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldLinea.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldLinea.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldLinea.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.rx_fieldLinea.SortBySummaryInfo.CustomTotalSummaryType = CType(DevExpress.Data.PivotGrid.PivotSummaryType.Sum, System.Nullable(Of DevExpress.Data.PivotGrid.PivotSummaryType))
        Me.rx_fieldLinea.SortBySummaryInfo.Field = Me.rx_fieldprescripciones_mdo_act
        Me.rx_fieldLinea.SortBySummaryInfo.FieldName = "prescripciones_mdo_act"
        Me.rx_fieldLinea.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.rx_fieldLinea.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.rx_fieldLinea.ToolTips.HeaderText = "Línea de producto."
        Me.rx_fieldLinea.ToolTips.ValueText = "Línea de producto."
        Me.rx_fieldLinea.Width = 120
        '
        'rx_fieldProducto
        '
        Me.rx_fieldProducto.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.rx_fieldProducto.Appearance.Cell.ForeColor = System.Drawing.Color.Indigo
        Me.rx_fieldProducto.Appearance.Cell.Options.UseForeColor = True
        Me.rx_fieldProducto.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.rx_fieldProducto.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.rx_fieldProducto.Appearance.CellTotal.ForeColor = System.Drawing.Color.Indigo
        Me.rx_fieldProducto.Appearance.CellTotal.Options.UseForeColor = True
        Me.rx_fieldProducto.Appearance.Header.ForeColor = System.Drawing.Color.Indigo
        Me.rx_fieldProducto.Appearance.Header.Options.UseForeColor = True
        Me.rx_fieldProducto.Appearance.Value.ForeColor = System.Drawing.Color.Indigo
        Me.rx_fieldProducto.Appearance.Value.Options.UseForeColor = True
        Me.rx_fieldProducto.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.rx_fieldProducto.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.rx_fieldProducto.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Indigo
        Me.rx_fieldProducto.Appearance.ValueTotal.Options.UseForeColor = True
        Me.rx_fieldProducto.AreaIndex = 6
        Me.rx_fieldProducto.Caption = "Producto"
        DataSourceColumnBinding5.ColumnName = "producto"
        Me.rx_fieldProducto.DataBinding = DataSourceColumnBinding5
        Me.rx_fieldProducto.DisplayFolder = "Línea - Segmento competitivo"
        Me.rx_fieldProducto.Name = "rx_fieldProducto"
        Me.rx_fieldProducto.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldProducto.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldProducto.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldProducto.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.rx_fieldProducto.SortBySummaryInfo.CustomTotalSummaryType = CType(DevExpress.Data.PivotGrid.PivotSummaryType.Sum, System.Nullable(Of DevExpress.Data.PivotGrid.PivotSummaryType))
        Me.rx_fieldProducto.SortBySummaryInfo.Field = Me.rx_fieldprescripciones_mdo_act
        Me.rx_fieldProducto.SortBySummaryInfo.FieldName = "prescripciones_mdo_act"
        Me.rx_fieldProducto.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.rx_fieldProducto.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.rx_fieldProducto.ToolTips.HeaderText = "Familia de producto o segmento terapéutico."
        Me.rx_fieldProducto.ToolTips.ValueText = "Familia de producto o segmento terapéutico."
        Me.rx_fieldProducto.Width = 120
        '
        'rx_fieldPresentacion
        '
        Me.rx_fieldPresentacion.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.rx_fieldPresentacion.Appearance.Cell.ForeColor = System.Drawing.Color.Indigo
        Me.rx_fieldPresentacion.Appearance.Cell.Options.UseForeColor = True
        Me.rx_fieldPresentacion.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.rx_fieldPresentacion.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.rx_fieldPresentacion.Appearance.CellTotal.ForeColor = System.Drawing.Color.Indigo
        Me.rx_fieldPresentacion.Appearance.CellTotal.Options.UseForeColor = True
        Me.rx_fieldPresentacion.Appearance.Header.ForeColor = System.Drawing.Color.Indigo
        Me.rx_fieldPresentacion.Appearance.Header.Options.UseForeColor = True
        Me.rx_fieldPresentacion.Appearance.Value.ForeColor = System.Drawing.Color.Indigo
        Me.rx_fieldPresentacion.Appearance.Value.Options.UseForeColor = True
        Me.rx_fieldPresentacion.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.rx_fieldPresentacion.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.rx_fieldPresentacion.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Indigo
        Me.rx_fieldPresentacion.Appearance.ValueTotal.Options.UseForeColor = True
        Me.rx_fieldPresentacion.AreaIndex = 7
        Me.rx_fieldPresentacion.Caption = "Presentación"
        DataSourceColumnBinding6.ColumnName = "presentacion"
        Me.rx_fieldPresentacion.DataBinding = DataSourceColumnBinding6
        Me.rx_fieldPresentacion.DisplayFolder = "Item"
        Me.rx_fieldPresentacion.Name = "rx_fieldPresentacion"
        Me.rx_fieldPresentacion.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldPresentacion.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldPresentacion.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldPresentacion.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.rx_fieldPresentacion.SortBySummaryInfo.CustomTotalSummaryType = CType(DevExpress.Data.PivotGrid.PivotSummaryType.Sum, System.Nullable(Of DevExpress.Data.PivotGrid.PivotSummaryType))
        Me.rx_fieldPresentacion.SortBySummaryInfo.Field = Me.rx_fieldprescripciones_mdo_act
        Me.rx_fieldPresentacion.SortBySummaryInfo.FieldName = "prescripciones_mdo_act"
        Me.rx_fieldPresentacion.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.rx_fieldPresentacion.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.rx_fieldPresentacion.ToolTips.HeaderText = "Presentación ítem o SKU."
        Me.rx_fieldPresentacion.ToolTips.ValueText = "Presentación ítem o SKU."
        Me.rx_fieldPresentacion.Width = 240
        '
        'rx_fieldpoblacion
        '
        Me.rx_fieldpoblacion.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.rx_fieldpoblacion.Appearance.Cell.ForeColor = System.Drawing.Color.DarkGreen
        Me.rx_fieldpoblacion.Appearance.Cell.Options.UseForeColor = True
        Me.rx_fieldpoblacion.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.rx_fieldpoblacion.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.rx_fieldpoblacion.Appearance.CellTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.rx_fieldpoblacion.Appearance.CellTotal.Options.UseForeColor = True
        Me.rx_fieldpoblacion.Appearance.Header.ForeColor = System.Drawing.Color.DarkGreen
        Me.rx_fieldpoblacion.Appearance.Header.Options.UseForeColor = True
        Me.rx_fieldpoblacion.Appearance.Value.ForeColor = System.Drawing.Color.DarkGreen
        Me.rx_fieldpoblacion.Appearance.Value.Options.UseForeColor = True
        Me.rx_fieldpoblacion.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.rx_fieldpoblacion.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.rx_fieldpoblacion.Appearance.ValueTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.rx_fieldpoblacion.Appearance.ValueTotal.Options.UseForeColor = True
        Me.rx_fieldpoblacion.AreaIndex = 15
        Me.rx_fieldpoblacion.Caption = "Población"
        DataSourceColumnBinding7.ColumnName = "poblacion"
        Me.rx_fieldpoblacion.DataBinding = DataSourceColumnBinding7
        Me.rx_fieldpoblacion.DisplayFolder = "Regional"
        Me.rx_fieldpoblacion.Name = "rx_fieldpoblacion"
        Me.rx_fieldpoblacion.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldpoblacion.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldpoblacion.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldpoblacion.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.rx_fieldpoblacion.SortBySummaryInfo.CustomTotalSummaryType = CType(DevExpress.Data.PivotGrid.PivotSummaryType.Sum, System.Nullable(Of DevExpress.Data.PivotGrid.PivotSummaryType))
        Me.rx_fieldpoblacion.SortBySummaryInfo.Field = Me.rx_fieldprescripciones_mdo_act
        Me.rx_fieldpoblacion.SortBySummaryInfo.FieldName = "prescripciones_mdo_act"
        Me.rx_fieldpoblacion.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.rx_fieldpoblacion.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.rx_fieldpoblacion.ToolTips.HeaderText = "Poblado, cantón o parroquia en la que se recopila la información de prescripciones."
        Me.rx_fieldpoblacion.ToolTips.ValueText = "Poblado, cantón o parroquia en la que se recopila la información de prescripcione" &
    "s."
        '
        'rx_fieldCiudad
        '
        Me.rx_fieldCiudad.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.rx_fieldCiudad.Appearance.Cell.ForeColor = System.Drawing.Color.DarkGreen
        Me.rx_fieldCiudad.Appearance.Cell.Options.UseForeColor = True
        Me.rx_fieldCiudad.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.rx_fieldCiudad.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.rx_fieldCiudad.Appearance.CellTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.rx_fieldCiudad.Appearance.CellTotal.Options.UseForeColor = True
        Me.rx_fieldCiudad.Appearance.Header.ForeColor = System.Drawing.Color.DarkGreen
        Me.rx_fieldCiudad.Appearance.Header.Options.UseForeColor = True
        Me.rx_fieldCiudad.Appearance.Value.ForeColor = System.Drawing.Color.DarkGreen
        Me.rx_fieldCiudad.Appearance.Value.Options.UseForeColor = True
        Me.rx_fieldCiudad.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.rx_fieldCiudad.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.rx_fieldCiudad.Appearance.ValueTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.rx_fieldCiudad.Appearance.ValueTotal.Options.UseForeColor = True
        Me.rx_fieldCiudad.AreaIndex = 14
        Me.rx_fieldCiudad.Caption = "Ciudad"
        DataSourceColumnBinding8.ColumnName = "ciudad"
        Me.rx_fieldCiudad.DataBinding = DataSourceColumnBinding8
        Me.rx_fieldCiudad.DisplayFolder = "Regional"
        Me.rx_fieldCiudad.Name = "rx_fieldCiudad"
        Me.rx_fieldCiudad.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldCiudad.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldCiudad.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldCiudad.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.rx_fieldCiudad.SortBySummaryInfo.CustomTotalSummaryType = CType(DevExpress.Data.PivotGrid.PivotSummaryType.Sum, System.Nullable(Of DevExpress.Data.PivotGrid.PivotSummaryType))
        Me.rx_fieldCiudad.SortBySummaryInfo.Field = Me.rx_fieldprescripciones_mdo_act
        Me.rx_fieldCiudad.SortBySummaryInfo.FieldName = "prescripciones_mdo_act"
        Me.rx_fieldCiudad.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.rx_fieldCiudad.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.rx_fieldCiudad.ToolTips.HeaderText = "Ciudad de gira o ciudad principal donde se genera la prescripción."
        Me.rx_fieldCiudad.ToolTips.ValueText = "Ciudad de gira o ciudad principal donde se genera la prescripción."
        '
        'rx_fieldProvincia
        '
        Me.rx_fieldProvincia.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.rx_fieldProvincia.Appearance.Cell.ForeColor = System.Drawing.Color.DarkGreen
        Me.rx_fieldProvincia.Appearance.Cell.Options.UseForeColor = True
        Me.rx_fieldProvincia.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.rx_fieldProvincia.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.rx_fieldProvincia.Appearance.CellTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.rx_fieldProvincia.Appearance.CellTotal.Options.UseForeColor = True
        Me.rx_fieldProvincia.Appearance.Header.ForeColor = System.Drawing.Color.DarkGreen
        Me.rx_fieldProvincia.Appearance.Header.Options.UseForeColor = True
        Me.rx_fieldProvincia.Appearance.Value.ForeColor = System.Drawing.Color.DarkGreen
        Me.rx_fieldProvincia.Appearance.Value.Options.UseForeColor = True
        Me.rx_fieldProvincia.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.rx_fieldProvincia.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.rx_fieldProvincia.Appearance.ValueTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.rx_fieldProvincia.Appearance.ValueTotal.Options.UseForeColor = True
        Me.rx_fieldProvincia.AreaIndex = 13
        Me.rx_fieldProvincia.Caption = "Provincia"
        DataSourceColumnBinding9.ColumnName = "provincia"
        Me.rx_fieldProvincia.DataBinding = DataSourceColumnBinding9
        Me.rx_fieldProvincia.DisplayFolder = "Regional"
        Me.rx_fieldProvincia.Name = "rx_fieldProvincia"
        Me.rx_fieldProvincia.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldProvincia.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldProvincia.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldProvincia.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.rx_fieldProvincia.SortBySummaryInfo.CustomTotalSummaryType = CType(DevExpress.Data.PivotGrid.PivotSummaryType.Sum, System.Nullable(Of DevExpress.Data.PivotGrid.PivotSummaryType))
        Me.rx_fieldProvincia.SortBySummaryInfo.Field = Me.rx_fieldprescripciones_mdo_act
        Me.rx_fieldProvincia.SortBySummaryInfo.FieldName = "prescripciones_mdo_act"
        Me.rx_fieldProvincia.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.rx_fieldProvincia.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.rx_fieldProvincia.ToolTips.HeaderText = "Provincia."
        Me.rx_fieldProvincia.ToolTips.ValueText = "Provincia."
        '
        'rx_fieldRegion
        '
        Me.rx_fieldRegion.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.rx_fieldRegion.Appearance.Cell.ForeColor = System.Drawing.Color.DarkGreen
        Me.rx_fieldRegion.Appearance.Cell.Options.UseForeColor = True
        Me.rx_fieldRegion.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.rx_fieldRegion.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.rx_fieldRegion.Appearance.CellTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.rx_fieldRegion.Appearance.CellTotal.Options.UseForeColor = True
        Me.rx_fieldRegion.Appearance.Header.ForeColor = System.Drawing.Color.DarkGreen
        Me.rx_fieldRegion.Appearance.Header.Options.UseForeColor = True
        Me.rx_fieldRegion.Appearance.Value.ForeColor = System.Drawing.Color.DarkGreen
        Me.rx_fieldRegion.Appearance.Value.Options.UseForeColor = True
        Me.rx_fieldRegion.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.rx_fieldRegion.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.rx_fieldRegion.Appearance.ValueTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.rx_fieldRegion.Appearance.ValueTotal.Options.UseForeColor = True
        Me.rx_fieldRegion.AreaIndex = 12
        Me.rx_fieldRegion.Caption = "Región"
        DataSourceColumnBinding10.ColumnName = "region"
        Me.rx_fieldRegion.DataBinding = DataSourceColumnBinding10
        Me.rx_fieldRegion.DisplayFolder = "Regional"
        Me.rx_fieldRegion.Name = "rx_fieldRegion"
        Me.rx_fieldRegion.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldRegion.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldRegion.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldRegion.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.rx_fieldRegion.SortBySummaryInfo.CustomTotalSummaryType = CType(DevExpress.Data.PivotGrid.PivotSummaryType.Sum, System.Nullable(Of DevExpress.Data.PivotGrid.PivotSummaryType))
        Me.rx_fieldRegion.SortBySummaryInfo.Field = Me.rx_fieldprescripciones_mdo_act
        Me.rx_fieldRegion.SortBySummaryInfo.FieldName = "prescripciones_mdo_act"
        Me.rx_fieldRegion.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.rx_fieldRegion.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.rx_fieldRegion.ToolTips.HeaderText = "Región geográfica."
        Me.rx_fieldRegion.ToolTips.ValueText = "Región geográfica."
        '
        'rx_fieldDistrito
        '
        Me.rx_fieldDistrito.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.rx_fieldDistrito.Appearance.Cell.ForeColor = System.Drawing.Color.DarkGreen
        Me.rx_fieldDistrito.Appearance.Cell.Options.UseForeColor = True
        Me.rx_fieldDistrito.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.rx_fieldDistrito.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.rx_fieldDistrito.Appearance.CellTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.rx_fieldDistrito.Appearance.CellTotal.Options.UseForeColor = True
        Me.rx_fieldDistrito.Appearance.Header.ForeColor = System.Drawing.Color.DarkGreen
        Me.rx_fieldDistrito.Appearance.Header.Options.UseForeColor = True
        Me.rx_fieldDistrito.Appearance.Value.ForeColor = System.Drawing.Color.DarkGreen
        Me.rx_fieldDistrito.Appearance.Value.Options.UseForeColor = True
        Me.rx_fieldDistrito.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.rx_fieldDistrito.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.rx_fieldDistrito.Appearance.ValueTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.rx_fieldDistrito.Appearance.ValueTotal.Options.UseForeColor = True
        Me.rx_fieldDistrito.AreaIndex = 11
        Me.rx_fieldDistrito.Caption = "Distrito"
        DataSourceColumnBinding11.ColumnName = "distrito"
        Me.rx_fieldDistrito.DataBinding = DataSourceColumnBinding11
        Me.rx_fieldDistrito.DisplayFolder = "Regional"
        Me.rx_fieldDistrito.Name = "rx_fieldDistrito"
        Me.rx_fieldDistrito.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldDistrito.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldDistrito.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldDistrito.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.rx_fieldDistrito.SortBySummaryInfo.CustomTotalSummaryType = CType(DevExpress.Data.PivotGrid.PivotSummaryType.Sum, System.Nullable(Of DevExpress.Data.PivotGrid.PivotSummaryType))
        Me.rx_fieldDistrito.SortBySummaryInfo.Field = Me.rx_fieldprescripciones_mdo_act
        Me.rx_fieldDistrito.SortBySummaryInfo.FieldName = "prescripciones_mdo_act"
        Me.rx_fieldDistrito.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.rx_fieldDistrito.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.rx_fieldDistrito.ToolTips.HeaderText = "Distrito geográfico o zona general de visita."
        Me.rx_fieldDistrito.ToolTips.ValueText = "Distrito geográfico o zona general de visita."
        '
        'rx_fieldprescriptoresLaboratorio
        '
        Me.rx_fieldprescriptoresLaboratorio.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.rx_fieldprescriptoresLaboratorio.Appearance.Cell.BackColor = System.Drawing.Color.Linen
        Me.rx_fieldprescriptoresLaboratorio.Appearance.Cell.ForeColor = System.Drawing.Color.MediumBlue
        Me.rx_fieldprescriptoresLaboratorio.Appearance.Cell.Options.UseBackColor = True
        Me.rx_fieldprescriptoresLaboratorio.Appearance.Cell.Options.UseForeColor = True
        Me.rx_fieldprescriptoresLaboratorio.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.Linen
        Me.rx_fieldprescriptoresLaboratorio.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.MediumBlue
        Me.rx_fieldprescriptoresLaboratorio.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.rx_fieldprescriptoresLaboratorio.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.rx_fieldprescriptoresLaboratorio.Appearance.CellTotal.BackColor = System.Drawing.Color.Linen
        Me.rx_fieldprescriptoresLaboratorio.Appearance.CellTotal.ForeColor = System.Drawing.Color.MediumBlue
        Me.rx_fieldprescriptoresLaboratorio.Appearance.CellTotal.Options.UseBackColor = True
        Me.rx_fieldprescriptoresLaboratorio.Appearance.CellTotal.Options.UseForeColor = True
        Me.rx_fieldprescriptoresLaboratorio.Appearance.Header.BackColor = System.Drawing.Color.Linen
        Me.rx_fieldprescriptoresLaboratorio.Appearance.Header.ForeColor = System.Drawing.Color.MediumBlue
        Me.rx_fieldprescriptoresLaboratorio.Appearance.Header.Options.UseBackColor = True
        Me.rx_fieldprescriptoresLaboratorio.Appearance.Header.Options.UseForeColor = True
        Me.rx_fieldprescriptoresLaboratorio.Appearance.Value.BackColor = System.Drawing.Color.Linen
        Me.rx_fieldprescriptoresLaboratorio.Appearance.Value.ForeColor = System.Drawing.Color.MediumBlue
        Me.rx_fieldprescriptoresLaboratorio.Appearance.Value.Options.UseBackColor = True
        Me.rx_fieldprescriptoresLaboratorio.Appearance.Value.Options.UseForeColor = True
        Me.rx_fieldprescriptoresLaboratorio.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.Linen
        Me.rx_fieldprescriptoresLaboratorio.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.MediumBlue
        Me.rx_fieldprescriptoresLaboratorio.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.rx_fieldprescriptoresLaboratorio.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.rx_fieldprescriptoresLaboratorio.Appearance.ValueTotal.BackColor = System.Drawing.Color.Linen
        Me.rx_fieldprescriptoresLaboratorio.Appearance.ValueTotal.ForeColor = System.Drawing.Color.MediumBlue
        Me.rx_fieldprescriptoresLaboratorio.Appearance.ValueTotal.Options.UseBackColor = True
        Me.rx_fieldprescriptoresLaboratorio.Appearance.ValueTotal.Options.UseForeColor = True
        Me.rx_fieldprescriptoresLaboratorio.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.rx_fieldprescriptoresLaboratorio.AreaIndex = 0
        Me.rx_fieldprescriptoresLaboratorio.Caption = "Médicos prescriptores Laboratorio"
        Me.rx_fieldprescriptoresLaboratorio.CellFormat.FormatString = "n0"
        Me.rx_fieldprescriptoresLaboratorio.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        PivotGridCustomTotal1.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.rx_fieldprescriptoresLaboratorio.CustomTotals.AddRange(New DevExpress.XtraPivotGrid.PivotGridCustomTotal() {PivotGridCustomTotal1})
        ExpressionDataBinding1.Expression = "CountDistinct(Iif([rx_fieldprescripciones_lab_act] > 0, [rx_fieldmedico], null))"
        Me.rx_fieldprescriptoresLaboratorio.DataBinding = ExpressionDataBinding1
        Me.rx_fieldprescriptoresLaboratorio.DisplayFolder = "Medidas"
        Me.rx_fieldprescriptoresLaboratorio.GrandTotalCellFormat.FormatString = "n0"
        Me.rx_fieldprescriptoresLaboratorio.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.rx_fieldprescriptoresLaboratorio.Name = "rx_fieldprescriptoresLaboratorio"
        Me.rx_fieldprescriptoresLaboratorio.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldprescriptoresLaboratorio.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldprescriptoresLaboratorio.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.rx_fieldprescriptoresLaboratorio.Options.ShowExpressionEditorMenu = True
        Me.rx_fieldprescriptoresLaboratorio.Options.ShowUnboundExpressionMenu = True
        Me.rx_fieldprescriptoresLaboratorio.ToolTips.HeaderText = "Cantidad de médicos prescriptores al Laboratorio [periodo actual]"
        Me.rx_fieldprescriptoresLaboratorio.ToolTips.ValueText = "Cantidad de médicos que han generado al menos una prescripción para el laboratori" &
    "o. NOTA: Solo se considera el periodo de análisis actual"
        Me.rx_fieldprescriptoresLaboratorio.TotalCellFormat.FormatString = "n0"
        Me.rx_fieldprescriptoresLaboratorio.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.rx_fieldprescriptoresLaboratorio.TotalValueFormat.FormatString = "n0"
        Me.rx_fieldprescriptoresLaboratorio.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.rx_fieldprescriptoresLaboratorio.ValueFormat.FormatString = "n0"
        Me.rx_fieldprescriptoresLaboratorio.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.rx_fieldprescriptoresLaboratorio.Width = 171
        '
        'rx_fieldprescriptoresMercado
        '
        Me.rx_fieldprescriptoresMercado.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.rx_fieldprescriptoresMercado.Appearance.Cell.BackColor = System.Drawing.Color.MistyRose
        Me.rx_fieldprescriptoresMercado.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        Me.rx_fieldprescriptoresMercado.Appearance.Cell.Options.UseBackColor = True
        Me.rx_fieldprescriptoresMercado.Appearance.Cell.Options.UseForeColor = True
        Me.rx_fieldprescriptoresMercado.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.rx_fieldprescriptoresMercado.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.rx_fieldprescriptoresMercado.Appearance.CellTotal.ForeColor = System.Drawing.Color.Black
        Me.rx_fieldprescriptoresMercado.Appearance.CellTotal.Options.UseForeColor = True
        Me.rx_fieldprescriptoresMercado.Appearance.Header.ForeColor = System.Drawing.Color.Black
        Me.rx_fieldprescriptoresMercado.Appearance.Header.Options.UseForeColor = True
        Me.rx_fieldprescriptoresMercado.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Me.rx_fieldprescriptoresMercado.Appearance.Value.Options.UseForeColor = True
        Me.rx_fieldprescriptoresMercado.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.rx_fieldprescriptoresMercado.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.rx_fieldprescriptoresMercado.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Black
        Me.rx_fieldprescriptoresMercado.Appearance.ValueTotal.Options.UseForeColor = True
        Me.rx_fieldprescriptoresMercado.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.rx_fieldprescriptoresMercado.AreaIndex = 1
        Me.rx_fieldprescriptoresMercado.Caption = "Médicos prescriptores"
        Me.rx_fieldprescriptoresMercado.CellFormat.FormatString = "n0"
        Me.rx_fieldprescriptoresMercado.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        PivotGridCustomTotal2.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.rx_fieldprescriptoresMercado.CustomTotals.AddRange(New DevExpress.XtraPivotGrid.PivotGridCustomTotal() {PivotGridCustomTotal2})
        ExpressionDataBinding2.Expression = "CountDistinct(Iif([rx_fieldprescripciones_mdo_act] > 0, [rx_fieldmedico], null))"
        Me.rx_fieldprescriptoresMercado.DataBinding = ExpressionDataBinding2
        Me.rx_fieldprescriptoresMercado.DisplayFolder = "Medidas"
        Me.rx_fieldprescriptoresMercado.GrandTotalCellFormat.FormatString = "n0"
        Me.rx_fieldprescriptoresMercado.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.rx_fieldprescriptoresMercado.Name = "rx_fieldprescriptoresMercado"
        Me.rx_fieldprescriptoresMercado.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldprescriptoresMercado.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.rx_fieldprescriptoresMercado.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.rx_fieldprescriptoresMercado.Options.ShowExpressionEditorMenu = True
        Me.rx_fieldprescriptoresMercado.Options.ShowUnboundExpressionMenu = True
        Me.rx_fieldprescriptoresMercado.ToolTips.HeaderText = "Cantidad general de médicos prescriptores [periodo actual]"
        Me.rx_fieldprescriptoresMercado.ToolTips.ValueText = "Cantidad de médicos que han generado al menos una prescripción en cualquier produ" &
    "cto de Laboratorio o de la competencia. NOTA: Solo se considera el periodo de aná" &
    "lisis actual."
        Me.rx_fieldprescriptoresMercado.TotalCellFormat.FormatString = "n0"
        Me.rx_fieldprescriptoresMercado.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.rx_fieldprescriptoresMercado.TotalValueFormat.FormatString = "n0"
        Me.rx_fieldprescriptoresMercado.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.rx_fieldprescriptoresMercado.ValueFormat.FormatString = "n0"
        Me.rx_fieldprescriptoresMercado.ValueFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.rx_fieldprescriptoresMercado.Width = 113
        '
        'rx_fieldprescripciones_lab_ant
        '
        Me.rx_fieldprescripciones_lab_ant.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.rx_fieldprescripciones_lab_ant.Appearance.Cell.BackColor = System.Drawing.Color.GhostWhite
        Me.rx_fieldprescripciones_lab_ant.Appearance.Cell.ForeColor = System.Drawing.Color.Blue
        Me.rx_fieldprescripciones_lab_ant.Appearance.Cell.Options.UseBackColor = True
        Me.rx_fieldprescripciones_lab_ant.Appearance.Cell.Options.UseForeColor = True
        Me.rx_fieldprescripciones_lab_ant.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.rx_fieldprescripciones_lab_ant.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Blue
        Me.rx_fieldprescripciones_lab_ant.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.rx_fieldprescripciones_lab_ant.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.rx_fieldprescripciones_lab_ant.Appearance.CellTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.rx_fieldprescripciones_lab_ant.Appearance.CellTotal.ForeColor = System.Drawing.Color.Blue
        Me.rx_fieldprescripciones_lab_ant.Appearance.CellTotal.Options.UseBackColor = True
        Me.rx_fieldprescripciones_lab_ant.Appearance.CellTotal.Options.UseForeColor = True
        Me.rx_fieldprescripciones_lab_ant.Appearance.Header.BackColor = System.Drawing.Color.GhostWhite
        Me.rx_fieldprescripciones_lab_ant.Appearance.Header.ForeColor = System.Drawing.Color.Blue
        Me.rx_fieldprescripciones_lab_ant.Appearance.Header.Options.UseBackColor = True
        Me.rx_fieldprescripciones_lab_ant.Appearance.Header.Options.UseForeColor = True
        Me.rx_fieldprescripciones_lab_ant.Appearance.Value.BackColor = System.Drawing.Color.GhostWhite
        Me.rx_fieldprescripciones_lab_ant.Appearance.Value.ForeColor = System.Drawing.Color.Blue
        Me.rx_fieldprescripciones_lab_ant.Appearance.Value.Options.UseBackColor = True
        Me.rx_fieldprescripciones_lab_ant.Appearance.Value.Options.UseForeColor = True
        Me.rx_fieldprescripciones_lab_ant.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.rx_fieldprescripciones_lab_ant.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Blue
        Me.rx_fieldprescripciones_lab_ant.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.rx_fieldprescripciones_lab_ant.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.rx_fieldprescripciones_lab_ant.Appearance.ValueTotal.BackColor = System.Drawing.Color.GhostWhite
        Me.rx_fieldprescripciones_lab_ant.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Blue
        Me.rx_fieldprescripciones_lab_ant.Appearance.ValueTotal.Options.UseBackColor = True
        Me.rx_fieldprescripciones_lab_ant.Appearance.ValueTotal.Options.UseForeColor = True
        Me.rx_fieldprescripciones_lab_ant.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.rx_fieldprescripciones_lab_ant.AreaIndex = 2
        Me.rx_fieldprescripciones_lab_ant.Caption = "(RX) Lab Ant"
        Me.rx_fieldprescripciones_lab_ant.CellFormat.FormatString = "n0"
    End Sub

End Class
