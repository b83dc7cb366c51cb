Partial Class frmPharma360Mix
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim PivotGridCustomTotal4 As DevExpress.XtraPivotGrid.PivotGridCustomTotal = New DevExpress.XtraPivotGrid.PivotGridCustomTotal()
        Dim PivotGridCustomTotal3 As DevExpress.XtraPivotGrid.PivotGridCustomTotal = New DevExpress.XtraPivotGrid.PivotGridCustomTotal()
        '
        'fieldP360MIX_Supervisor
        '
        Me.fieldP360MIX_Supervisor.Appearance.Value.Options.UseForeColor = True
        Me.fieldP360MIX_Supervisor.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.fieldP360MIX_Supervisor.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_Supervisor.Appearance.ValueTotal.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.fieldP360MIX_Supervisor.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldP360MIX_Supervisor.AreaIndex = 3
        Me.fieldP360MIX_Supervisor.Caption = "Supervisor"
        Me.fieldP360MIX_Supervisor.DisplayFolder = "Fuerza de ventas"
        Me.fieldP360MIX_Supervisor.FieldName = "supervisor"
        Me.fieldP360MIX_Supervisor.Name = "fieldP360MIX_Supervisor"
        Me.fieldP360MIX_Supervisor.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_Supervisor.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_Supervisor.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_Supervisor.SortByAttribute = ""
        Me.fieldP360MIX_Supervisor.SortBySummaryInfo.CustomTotalSummaryType = New System.Nullable(Of DevExpress.Data.PivotGrid.PivotSummaryType)(DevExpress.Data.PivotGrid.PivotSummaryType.Sum)
        Me.fieldP360MIX_Supervisor.SortBySummaryInfo.Field = Me.fieldP360MIX_VTA_mdo_act_valores
        Me.fieldP360MIX_Supervisor.SortBySummaryInfo.FieldName = "dddventas_mdo_act"
        Me.fieldP360MIX_Supervisor.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.fieldP360MIX_Supervisor.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.fieldP360MIX_Supervisor.Width = 160
        '
        'fieldP360MIX_Colaborador
        '
        Me.fieldP360MIX_Colaborador.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldP360MIX_Colaborador.Appearance.Cell.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.fieldP360MIX_Colaborador.Appearance.Cell.Options.UseForeColor = True
        Me.fieldP360MIX_Colaborador.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.fieldP360MIX_Colaborador.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_Colaborador.Appearance.CellTotal.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.fieldP360MIX_Colaborador.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldP360MIX_Colaborador.Appearance.Header.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.fieldP360MIX_Colaborador.Appearance.Header.Options.UseForeColor = True
        Me.fieldP360MIX_Colaborador.Appearance.Value.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.fieldP360MIX_Colaborador.Appearance.Value.Options.UseForeColor = True
        Me.fieldP360MIX_Colaborador.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.fieldP360MIX_Colaborador.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_Colaborador.Appearance.ValueTotal.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.fieldP360MIX_Colaborador.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldP360MIX_Colaborador.AreaIndex = 4
        Me.fieldP360MIX_Colaborador.Caption = "Colaborador"
        Me.fieldP360MIX_Colaborador.DisplayFolder = "Fuerza de ventas"
        Me.fieldP360MIX_Colaborador.FieldName = "colaborador"
        Me.fieldP360MIX_Colaborador.Name = "fieldP360MIX_Colaborador"
        Me.fieldP360MIX_Colaborador.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_Colaborador.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_Colaborador.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_Colaborador.SortByAttribute = ""
        Me.fieldP360MIX_Colaborador.SortBySummaryInfo.CustomTotalSummaryType = New System.Nullable(Of DevExpress.Data.PivotGrid.PivotSummaryType)(DevExpress.Data.PivotGrid.PivotSummaryType.Sum)
        Me.fieldP360MIX_Colaborador.SortBySummaryInfo.Field = Me.fieldP360MIX_VTA_mdo_act_valores
        Me.fieldP360MIX_Colaborador.SortBySummaryInfo.FieldName = "dddventas_mdo_act"
        Me.fieldP360MIX_Colaborador.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.fieldP360MIX_Colaborador.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.fieldP360MIX_Colaborador.Width = 160
        '
        'fieldP360MIX_Linea
        '
        Me.fieldP360MIX_Linea.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldP360MIX_Linea.Appearance.Cell.ForeColor = System.Drawing.Color.Indigo
        Me.fieldP360MIX_Linea.Appearance.Cell.Options.UseForeColor = True
        Me.fieldP360MIX_Linea.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldP360MIX_Linea.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_Linea.Appearance.CellTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldP360MIX_Linea.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldP360MIX_Linea.Appearance.Header.ForeColor = System.Drawing.Color.Indigo
        Me.fieldP360MIX_Linea.Appearance.Header.Options.UseForeColor = True
        Me.fieldP360MIX_Linea.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_Linea.Appearance.Value.Options.UseForeColor = True
        Me.fieldP360MIX_Linea.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldP360MIX_Linea.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_Linea.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldP360MIX_Linea.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldP360MIX_Linea.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldP360MIX_Linea.AreaIndex = 0
        Me.fieldP360MIX_Linea.Caption = "Línea"
        Me.fieldP360MIX_Linea.DisplayFolder = "Línea - Segmento competitivo"
        Me.fieldP360MIX_Linea.FieldName = "linea"
        Me.fieldP360MIX_Linea.Name = "fieldP360MIX_Linea"
        Me.fieldP360MIX_Linea.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_Linea.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_Linea.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_Linea.SortByAttribute = ""
        Me.fieldP360MIX_Linea.SortBySummaryInfo.CustomTotalSummaryType = New System.Nullable(Of DevExpress.Data.PivotGrid.PivotSummaryType)(DevExpress.Data.PivotGrid.PivotSummaryType.Sum)
        Me.fieldP360MIX_Linea.SortBySummaryInfo.Field = Me.fieldP360MIX_VTA_mdo_act_valores
        Me.fieldP360MIX_Linea.SortBySummaryInfo.FieldName = "dddventas_mdo_act"
        Me.fieldP360MIX_Linea.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.fieldP360MIX_Linea.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.fieldP360MIX_Linea.Width = 160
        '
        'fieldP360MIX_Segmento
        '
        Me.fieldP360MIX_Segmento.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldP360MIX_Segmento.Appearance.Cell.ForeColor = System.Drawing.Color.Indigo
        Me.fieldP360MIX_Segmento.Appearance.Cell.Options.UseForeColor = True
        Me.fieldP360MIX_Segmento.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldP360MIX_Segmento.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_Segmento.Appearance.CellTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldP360MIX_Segmento.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldP360MIX_Segmento.Appearance.Header.ForeColor = System.Drawing.Color.Indigo
        Me.fieldP360MIX_Segmento.Appearance.Header.Options.UseForeColor = True
        Me.fieldP360MIX_Segmento.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_Segmento.Appearance.Value.Options.UseForeColor = True
        Me.fieldP360MIX_Segmento.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldP360MIX_Segmento.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_Segmento.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldP360MIX_Segmento.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldP360MIX_Segmento.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldP360MIX_Segmento.AreaIndex = 1
        Me.fieldP360MIX_Segmento.Caption = "Segmento"
        Me.fieldP360MIX_Segmento.DisplayFolder = "Línea - Segmento competitivo"
        Me.fieldP360MIX_Segmento.FieldName = "segmento"
        Me.fieldP360MIX_Segmento.Name = "fieldP360MIX_Segmento"
        Me.fieldP360MIX_Segmento.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_Segmento.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_Segmento.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_Segmento.SortByAttribute = ""
        Me.fieldP360MIX_Segmento.SortBySummaryInfo.CustomTotalSummaryType = New System.Nullable(Of DevExpress.Data.PivotGrid.PivotSummaryType)(DevExpress.Data.PivotGrid.PivotSummaryType.Sum)
        Me.fieldP360MIX_Segmento.SortBySummaryInfo.Field = Me.fieldP360MIX_VTA_mdo_act_valores
        Me.fieldP360MIX_Segmento.SortBySummaryInfo.FieldName = "dddventas_mdo_act"
        Me.fieldP360MIX_Segmento.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.fieldP360MIX_Segmento.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.fieldP360MIX_Segmento.Width = 160
        '
        'fieldP360MIX_Producto
        '
        Me.fieldP360MIX_Producto.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldP360MIX_Producto.Appearance.Cell.ForeColor = System.Drawing.Color.Indigo
        Me.fieldP360MIX_Producto.Appearance.Cell.Options.UseForeColor = True
        Me.fieldP360MIX_Producto.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldP360MIX_Producto.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_Producto.Appearance.CellTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldP360MIX_Producto.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldP360MIX_Producto.Appearance.Header.ForeColor = System.Drawing.Color.Indigo
        Me.fieldP360MIX_Producto.Appearance.Header.Options.UseForeColor = True
        Me.fieldP360MIX_Producto.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_Producto.Appearance.Value.Options.UseForeColor = True
        Me.fieldP360MIX_Producto.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldP360MIX_Producto.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_Producto.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldP360MIX_Producto.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldP360MIX_Producto.AreaIndex = 6
        Me.fieldP360MIX_Producto.Caption = "Producto"
        Me.fieldP360MIX_Producto.DisplayFolder = "Línea - Segmento competitivo"
        Me.fieldP360MIX_Producto.FieldName = "producto"
        Me.fieldP360MIX_Producto.Name = "fieldP360MIX_Producto"
        Me.fieldP360MIX_Producto.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_Producto.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_Producto.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_Producto.SortByAttribute = ""
        Me.fieldP360MIX_Producto.SortBySummaryInfo.CustomTotalSummaryType = New System.Nullable(Of DevExpress.Data.PivotGrid.PivotSummaryType)(DevExpress.Data.PivotGrid.PivotSummaryType.Sum)
        Me.fieldP360MIX_Producto.SortBySummaryInfo.Field = Me.fieldP360MIX_VTA_mdo_act_valores
        Me.fieldP360MIX_Producto.SortBySummaryInfo.FieldName = "dddventas_mdo_act"
        Me.fieldP360MIX_Producto.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.fieldP360MIX_Producto.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.fieldP360MIX_Producto.Width = 160
        '
        'fieldP360MIX_Region
        '
        Me.fieldP360MIX_Region.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldP360MIX_Region.Appearance.Cell.ForeColor = System.Drawing.Color.Indigo
        Me.fieldP360MIX_Region.Appearance.Cell.Options.UseForeColor = True
        Me.fieldP360MIX_Region.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldP360MIX_Region.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_Region.Appearance.CellTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldP360MIX_Region.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldP360MIX_Region.Appearance.Header.ForeColor = System.Drawing.Color.Indigo
        Me.fieldP360MIX_Region.Appearance.Header.Options.UseForeColor = True
        Me.fieldP360MIX_Region.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_Region.Appearance.Value.Options.UseForeColor = True
        Me.fieldP360MIX_Region.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldP360MIX_Region.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_Region.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldP360MIX_Region.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldP360MIX_Region.AreaIndex = 5
        Me.fieldP360MIX_Region.Caption = "Región"
        Me.fieldP360MIX_Region.DisplayFolder = "Regional"
        Me.fieldP360MIX_Region.FieldName = "region"
        Me.fieldP360MIX_Region.Name = "fieldP360MIX_Region"
        Me.fieldP360MIX_Region.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_Region.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_Region.Options.AllowSortBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_Region.SortByAttribute = ""
        Me.fieldP360MIX_Region.SortBySummaryInfo.CustomTotalSummaryType = New System.Nullable(Of DevExpress.Data.PivotGrid.PivotSummaryType)(DevExpress.Data.PivotGrid.PivotSummaryType.Sum)
        Me.fieldP360MIX_Region.SortBySummaryInfo.Field = Me.fieldP360MIX_VTA_mdo_act_valores
        Me.fieldP360MIX_Region.SortBySummaryInfo.FieldName = "dddventas_mdo_act"
        Me.fieldP360MIX_Region.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.fieldP360MIX_Region.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.fieldP360MIX_Region.Width = 160
        '
        'fieldP360MIX_RX_lab_ant_unidades
        '
        Me.fieldP360MIX_RX_lab_ant_unidades.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldP360MIX_RX_lab_ant_unidades.Appearance.Cell.BackColor = System.Drawing.Color.Ivory
        Me.fieldP360MIX_RX_lab_ant_unidades.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_RX_lab_ant_unidades.Appearance.Cell.Options.UseBackColor = True
        Me.fieldP360MIX_RX_lab_ant_unidades.Appearance.Cell.Options.UseForeColor = True
        Me.fieldP360MIX_RX_lab_ant_unidades.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.Ivory
        Me.fieldP360MIX_RX_lab_ant_unidades.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_RX_lab_ant_unidades.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.fieldP360MIX_RX_lab_ant_unidades.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_RX_lab_ant_unidades.Appearance.CellTotal.BackColor = System.Drawing.Color.Ivory
        Me.fieldP360MIX_RX_lab_ant_unidades.Appearance.CellTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_RX_lab_ant_unidades.Appearance.CellTotal.Options.UseBackColor = True
        Me.fieldP360MIX_RX_lab_ant_unidades.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldP360MIX_RX_lab_ant_unidades.Appearance.Header.BackColor = System.Drawing.Color.Ivory
        Me.fieldP360MIX_RX_lab_ant_unidades.Appearance.Header.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_RX_lab_ant_unidades.Appearance.Header.Options.UseBackColor = True
        Me.fieldP360MIX_RX_lab_ant_unidades.Appearance.Header.Options.UseForeColor = True
        Me.fieldP360MIX_RX_lab_ant_unidades.Appearance.Value.BackColor = System.Drawing.Color.Ivory
        Me.fieldP360MIX_RX_lab_ant_unidades.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_RX_lab_ant_unidades.Appearance.Value.Options.UseBackColor = True
        Me.fieldP360MIX_RX_lab_ant_unidades.Appearance.Value.Options.UseForeColor = True
        Me.fieldP360MIX_RX_lab_ant_unidades.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.Ivory
        Me.fieldP360MIX_RX_lab_ant_unidades.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_RX_lab_ant_unidades.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.fieldP360MIX_RX_lab_ant_unidades.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_RX_lab_ant_unidades.Appearance.ValueTotal.BackColor = System.Drawing.Color.Ivory
        Me.fieldP360MIX_RX_lab_ant_unidades.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_RX_lab_ant_unidades.Appearance.ValueTotal.Options.UseBackColor = True
        Me.fieldP360MIX_RX_lab_ant_unidades.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldP360MIX_RX_lab_ant_unidades.AreaIndex = 35
        Me.fieldP360MIX_RX_lab_ant_unidades.Caption = "[RX] Lab Ant"
        Me.fieldP360MIX_RX_lab_ant_unidades.CellFormat.FormatString = "n0"
        Me.fieldP360MIX_RX_lab_ant_unidades.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldP360MIX_RX_lab_ant_unidades.DisplayFolder = "KPIs - Medidas\Auditoría de prescripciones\Laboratorio"
        Me.fieldP360MIX_RX_lab_ant_unidades.FieldName = "auditrx_lab_ant_unidades"
        Me.fieldP360MIX_RX_lab_ant_unidades.Name = "fieldP360MIX_RX_lab_ant_unidades"
        Me.fieldP360MIX_RX_lab_ant_unidades.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_RX_lab_ant_unidades.Options.AllowFilterBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_RX_lab_ant_unidades.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        '
        'fieldP360MIX_RX_lab_act_unidades
        '
        Me.fieldP360MIX_RX_lab_act_unidades.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldP360MIX_RX_lab_act_unidades.Appearance.Cell.BackColor = System.Drawing.Color.Ivory
        Me.fieldP360MIX_RX_lab_act_unidades.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_RX_lab_act_unidades.Appearance.Cell.Options.UseBackColor = True
        Me.fieldP360MIX_RX_lab_act_unidades.Appearance.Cell.Options.UseForeColor = True
        Me.fieldP360MIX_RX_lab_act_unidades.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.Ivory
        Me.fieldP360MIX_RX_lab_act_unidades.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_RX_lab_act_unidades.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.fieldP360MIX_RX_lab_act_unidades.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_RX_lab_act_unidades.Appearance.CellTotal.BackColor = System.Drawing.Color.Ivory
        Me.fieldP360MIX_RX_lab_act_unidades.Appearance.CellTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_RX_lab_act_unidades.Appearance.CellTotal.Options.UseBackColor = True
        Me.fieldP360MIX_RX_lab_act_unidades.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldP360MIX_RX_lab_act_unidades.Appearance.Header.BackColor = System.Drawing.Color.Ivory
        Me.fieldP360MIX_RX_lab_act_unidades.Appearance.Header.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_RX_lab_act_unidades.Appearance.Header.Options.UseBackColor = True
        Me.fieldP360MIX_RX_lab_act_unidades.Appearance.Header.Options.UseForeColor = True
        Me.fieldP360MIX_RX_lab_act_unidades.Appearance.Value.BackColor = System.Drawing.Color.Ivory
        Me.fieldP360MIX_RX_lab_act_unidades.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_RX_lab_act_unidades.Appearance.Value.Options.UseBackColor = True
        Me.fieldP360MIX_RX_lab_act_unidades.Appearance.Value.Options.UseForeColor = True
        Me.fieldP360MIX_RX_lab_act_unidades.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.Ivory
        Me.fieldP360MIX_RX_lab_act_unidades.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_RX_lab_act_unidades.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.fieldP360MIX_RX_lab_act_unidades.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_RX_lab_act_unidades.Appearance.ValueTotal.BackColor = System.Drawing.Color.Ivory
        Me.fieldP360MIX_RX_lab_act_unidades.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_RX_lab_act_unidades.Appearance.ValueTotal.Options.UseBackColor = True
        Me.fieldP360MIX_RX_lab_act_unidades.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldP360MIX_RX_lab_act_unidades.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldP360MIX_RX_lab_act_unidades.AreaIndex = 8
        Me.fieldP360MIX_RX_lab_act_unidades.Caption = "[RX] Lab Act"
        Me.fieldP360MIX_RX_lab_act_unidades.CellFormat.FormatString = "n0"
        Me.fieldP360MIX_RX_lab_act_unidades.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldP360MIX_RX_lab_act_unidades.DisplayFolder = "KPIs - Medidas\Auditoría de prescripciones\Laboratorio"
        Me.fieldP360MIX_RX_lab_act_unidades.FieldName = "auditrx_lab_act_unidades"
        Me.fieldP360MIX_RX_lab_act_unidades.Name = "fieldP360MIX_RX_lab_act_unidades"
        Me.fieldP360MIX_RX_lab_act_unidades.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_RX_lab_act_unidades.Options.AllowFilterBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_RX_lab_act_unidades.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        '
        'fieldP360MIX_RX_mdo_ant_unidades
        '
        Me.fieldP360MIX_RX_mdo_ant_unidades.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldP360MIX_RX_mdo_ant_unidades.Appearance.Cell.BackColor = System.Drawing.Color.Ivory
        Me.fieldP360MIX_RX_mdo_ant_unidades.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_RX_mdo_ant_unidades.Appearance.Cell.Options.UseBackColor = True
        Me.fieldP360MIX_RX_mdo_ant_unidades.Appearance.Cell.Options.UseForeColor = True
        Me.fieldP360MIX_RX_mdo_ant_unidades.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.Ivory
        Me.fieldP360MIX_RX_mdo_ant_unidades.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_RX_mdo_ant_unidades.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.fieldP360MIX_RX_mdo_ant_unidades.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_RX_mdo_ant_unidades.Appearance.CellTotal.BackColor = System.Drawing.Color.Ivory
        Me.fieldP360MIX_RX_mdo_ant_unidades.Appearance.CellTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_RX_mdo_ant_unidades.Appearance.CellTotal.Options.UseBackColor = True
        Me.fieldP360MIX_RX_mdo_ant_unidades.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldP360MIX_RX_mdo_ant_unidades.Appearance.Header.BackColor = System.Drawing.Color.Ivory
        Me.fieldP360MIX_RX_mdo_ant_unidades.Appearance.Header.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_RX_mdo_ant_unidades.Appearance.Header.Options.UseBackColor = True
        Me.fieldP360MIX_RX_mdo_ant_unidades.Appearance.Header.Options.UseForeColor = True
        Me.fieldP360MIX_RX_mdo_ant_unidades.Appearance.Value.BackColor = System.Drawing.Color.Ivory
        Me.fieldP360MIX_RX_mdo_ant_unidades.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_RX_mdo_ant_unidades.Appearance.Value.Options.UseBackColor = True
        Me.fieldP360MIX_RX_mdo_ant_unidades.Appearance.Value.Options.UseForeColor = True
        Me.fieldP360MIX_RX_mdo_ant_unidades.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.Ivory
        Me.fieldP360MIX_RX_mdo_ant_unidades.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_RX_mdo_ant_unidades.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.fieldP360MIX_RX_mdo_ant_unidades.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_RX_mdo_ant_unidades.Appearance.ValueTotal.BackColor = System.Drawing.Color.Ivory
        Me.fieldP360MIX_RX_mdo_ant_unidades.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_RX_mdo_ant_unidades.Appearance.ValueTotal.Options.UseBackColor = True
        Me.fieldP360MIX_RX_mdo_ant_unidades.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldP360MIX_RX_mdo_ant_unidades.AreaIndex = 36
        Me.fieldP360MIX_RX_mdo_ant_unidades.Caption = "[RX] Mdo Ant"
        Me.fieldP360MIX_RX_mdo_ant_unidades.CellFormat.FormatString = "n0"
        Me.fieldP360MIX_RX_mdo_ant_unidades.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldP360MIX_RX_mdo_ant_unidades.DisplayFolder = "KPIs - Medidas\Auditoría de prescripciones\Mercado"
        Me.fieldP360MIX_RX_mdo_ant_unidades.FieldName = "auditrx_mdo_ant_unidades"
        Me.fieldP360MIX_RX_mdo_ant_unidades.Name = "fieldP360MIX_RX_mdo_ant_unidades"
        Me.fieldP360MIX_RX_mdo_ant_unidades.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_RX_mdo_ant_unidades.Options.AllowFilterBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_RX_mdo_ant_unidades.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        '
        'fieldP360MIX_RX_mdo_act_unidades
        '
        Me.fieldP360MIX_RX_mdo_act_unidades.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldP360MIX_RX_mdo_act_unidades.Appearance.Cell.BackColor = System.Drawing.Color.Ivory
        Me.fieldP360MIX_RX_mdo_act_unidades.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_RX_mdo_act_unidades.Appearance.Cell.Options.UseBackColor = True
        Me.fieldP360MIX_RX_mdo_act_unidades.Appearance.Cell.Options.UseForeColor = True
        Me.fieldP360MIX_RX_mdo_act_unidades.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.Ivory
        Me.fieldP360MIX_RX_mdo_act_unidades.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_RX_mdo_act_unidades.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.fieldP360MIX_RX_mdo_act_unidades.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_RX_mdo_act_unidades.Appearance.CellTotal.BackColor = System.Drawing.Color.Ivory
        Me.fieldP360MIX_RX_mdo_act_unidades.Appearance.CellTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_RX_mdo_act_unidades.Appearance.CellTotal.Options.UseBackColor = True
        Me.fieldP360MIX_RX_mdo_act_unidades.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldP360MIX_RX_mdo_act_unidades.Appearance.Header.BackColor = System.Drawing.Color.Ivory
        Me.fieldP360MIX_RX_mdo_act_unidades.Appearance.Header.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_RX_mdo_act_unidades.Appearance.Header.Options.UseBackColor = True
        Me.fieldP360MIX_RX_mdo_act_unidades.Appearance.Header.Options.UseForeColor = True
        Me.fieldP360MIX_RX_mdo_act_unidades.Appearance.Value.BackColor = System.Drawing.Color.Ivory
        Me.fieldP360MIX_RX_mdo_act_unidades.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_RX_mdo_act_unidades.Appearance.Value.Options.UseBackColor = True
        Me.fieldP360MIX_RX_mdo_act_unidades.Appearance.Value.Options.UseForeColor = True
        Me.fieldP360MIX_RX_mdo_act_unidades.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.Ivory
        Me.fieldP360MIX_RX_mdo_act_unidades.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_RX_mdo_act_unidades.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.fieldP360MIX_RX_mdo_act_unidades.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldP360MIX_RX_mdo_act_unidades.Appearance.ValueTotal.BackColor = System.Drawing.Color.Ivory
        Me.fieldP360MIX_RX_mdo_act_unidades.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Black
        Me.fieldP360MIX_RX_mdo_act_unidades.Appearance.ValueTotal.Options.UseBackColor = True
        Me.fieldP360MIX_RX_mdo_act_unidades.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldP360MIX_RX_mdo_act_unidades.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldP360MIX_RX_mdo_act_unidades.AreaIndex = 9
        Me.fieldP360MIX_RX_mdo_act_unidades.Caption = "[RX] Mdo Act"
        Me.fieldP360MIX_RX_mdo_act_unidades.CellFormat.FormatString = "n0"
        Me.fieldP360MIX_RX_mdo_act_unidades.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldP360MIX_RX_mdo_act_unidades.DisplayFolder = "KPIs - Medidas\Auditoría de prescripciones\Mercado"
        Me.fieldP360MIX_RX_mdo_act_unidades.FieldName = "auditrx_mdo_act_unidades"
        Me.fieldP360MIX_RX_mdo_act_unidades.Name = "fieldP360MIX_RX_mdo_act_unidades"
        Me.fieldP360MIX_RX_mdo_act_unidades.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_RX_mdo_act_unidades.Options.AllowFilterBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldP360MIX_RX_mdo_act_unidades.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        '
        'Calc_fieldP360MIX_RX_CrecLab_unidades
        '
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.Appearance.Cell.BackColor = System.Drawing.Color.Ivory
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.Appearance.Cell.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.Appearance.Cell.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.Ivory
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.Appearance.CellTotal.BackColor = System.Drawing.Color.Ivory
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.Appearance.CellTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.Appearance.CellTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.Appearance.CellTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.Appearance.Header.BackColor = System.Drawing.Color.Ivory
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.Appearance.Header.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.Appearance.Header.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.Appearance.Header.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.Appearance.Value.BackColor = System.Drawing.Color.Ivory
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.Appearance.Value.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.Appearance.Value.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.Ivory
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.Appearance.ValueTotal.BackColor = System.Drawing.Color.Ivory
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.Appearance.ValueTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.Appearance.ValueTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.AreaIndex = 10
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.Caption = "[RX] (+/-) Lab"
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.CellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        PivotGridCustomTotal4.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.CustomTotals.AddRange(New DevExpress.XtraPivotGrid.PivotGridCustomTotal() {PivotGridCustomTotal4})
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.DisplayFolder = "KPIs - Medidas\Auditoría de prescripciones\Laboratorio"
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.GrandTotalCellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.Name = "Calc_fieldP360MIX_RX_CrecLab_unidades"
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.Options.AllowFilterBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.ToolTips.ValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.ToolTips.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.TotalCellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.TotalValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.ValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_RX_CrecLab_unidades.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'Calc_fieldP360MIX_RX_CrecMdo_unidades
        '
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.Appearance.Cell.BackColor = System.Drawing.Color.Ivory
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.Appearance.Cell.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.Appearance.Cell.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.Ivory
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.Appearance.CellTotal.BackColor = System.Drawing.Color.Ivory
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.Appearance.CellTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.Appearance.CellTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.Appearance.CellTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.Appearance.Header.BackColor = System.Drawing.Color.Ivory
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.Appearance.Header.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.Appearance.Header.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.Appearance.Header.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.Appearance.Value.BackColor = System.Drawing.Color.Ivory
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.Appearance.Value.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.Appearance.Value.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.Ivory
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.Appearance.ValueTotal.BackColor = System.Drawing.Color.Ivory
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.Appearance.ValueTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.Appearance.ValueTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.AreaIndex = 37
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.Caption = "[RX] (+/-) Mdo"
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.CellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        PivotGridCustomTotal3.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.CustomTotals.AddRange(New DevExpress.XtraPivotGrid.PivotGridCustomTotal() {PivotGridCustomTotal3})
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.DisplayFolder = "KPIs - Medidas\Auditoría de prescripciones\Mercado"
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.GrandTotalCellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.Name = "Calc_fieldP360MIX_RX_CrecMdo_unidades"
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.Options.AllowFilterBySummary = DevExpress.Utils.DefaultBoolean.[True]
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.ToolTips.ValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.ToolTips.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.TotalCellFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.TotalCellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.TotalValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.TotalValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.ValueFormat.FormatString = "p2"
        Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'Calc_fieldP360MIX_RX_MS_ant_unidades
        '
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.Appearance.Cell.BackColor = System.Drawing.Color.Ivory
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.Appearance.Cell.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.Appearance.Cell.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.Ivory
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.Appearance.CellTotal.BackColor = System.Drawing.Color.Ivory
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.Appearance.CellTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.Appearance.CellTotal.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.Appearance.CellTotal.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.Appearance.Header.BackColor = System.Drawing.Color.Ivory
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.Appearance.Header.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.Appearance.Header.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.Appearance.Header.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.Appearance.Value.BackColor = System.Drawing.Color.Ivory
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.Appearance.Value.Options.UseBackColor = True
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.Appearance.Value.Options.UseForeColor = True
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.Ivory
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.Calc_fieldP360MIX_RX_MS_ant_unidades.Appearance.ValueGrandTotal.Options.UseBackColor = True
    End Sub

End Class
