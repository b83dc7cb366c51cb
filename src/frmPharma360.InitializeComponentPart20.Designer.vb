Imports DevExpress.XtraBars

Partial Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        '
        'fieldFactVentas_SUPERVISOR
        '
        Me.fieldFactVentas_SUPERVISOR.Appearance.Cell.Options.UseFont = True
        Me.fieldFactVentas_SUPERVISOR.Appearance.Cell.Options.UseForeColor = True
        Me.fieldFactVentas_SUPERVISOR.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.fieldFactVentas_SUPERVISOR.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_SUPERVISOR.Appearance.CellTotal.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.fieldFactVentas_SUPERVISOR.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldFactVentas_SUPERVISOR.Appearance.Header.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.fieldFactVentas_SUPERVISOR.Appearance.Header.Options.UseForeColor = True
        Me.fieldFactVentas_SUPERVISOR.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Me.fieldFactVentas_SUPERVISOR.Appearance.Value.Options.UseForeColor = True
        Me.fieldFactVentas_SUPERVISOR.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.fieldFactVentas_SUPERVISOR.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_SUPERVISOR.Appearance.ValueTotal.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.fieldFactVentas_SUPERVISOR.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldFactVentas_SUPERVISOR.AreaIndex = 22
        Me.fieldFactVentas_SUPERVISOR.Caption = "Supervisor"
        Me.fieldFactVentas_SUPERVISOR.DataBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding("nombres_sup")
        Me.fieldFactVentas_SUPERVISOR.DisplayFolder = "Fuerza de ventas"
        Me.fieldFactVentas_SUPERVISOR.Name = "fieldFactVentas_SUPERVISOR"
        Me.fieldFactVentas_SUPERVISOR.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_SUPERVISOR.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_SUPERVISOR.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Checked
        Me.fieldFactVentas_SUPERVISOR.SortBySummaryInfo.CustomTotalSummaryType = New System.Nullable(Of DevExpress.Data.PivotGrid.PivotSummaryType)(DevExpress.Data.PivotGrid.PivotSummaryType.Sum)
        Me.fieldFactVentas_SUPERVISOR.SortBySummaryInfo.Field = Me.fieldFactVentas_VENTA
        Me.fieldFactVentas_SUPERVISOR.SortBySummaryInfo.FieldName = "valor_venta_neto"
        Me.fieldFactVentas_SUPERVISOR.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.fieldFactVentas_SUPERVISOR.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.fieldFactVentas_SUPERVISOR.ToolTips.HeaderText = "Supervisor del representante de venta."
        Me.fieldFactVentas_SUPERVISOR.ToolTips.ValueText = "Supervisor del representante de venta."
        Me.fieldFactVentas_SUPERVISOR.Width = 150
        '
        'fieldFactVentas_TIPOGIRA
        '
        Me.fieldFactVentas_TIPOGIRA.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldFactVentas_TIPOGIRA.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fieldFactVentas_TIPOGIRA.Appearance.Cell.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.fieldFactVentas_TIPOGIRA.Appearance.Cell.Options.UseFont = True
        Me.fieldFactVentas_TIPOGIRA.Appearance.Cell.Options.UseForeColor = True
        Me.fieldFactVentas_TIPOGIRA.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.fieldFactVentas_TIPOGIRA.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_TIPOGIRA.Appearance.CellTotal.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.fieldFactVentas_TIPOGIRA.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldFactVentas_TIPOGIRA.Appearance.Header.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.fieldFactVentas_TIPOGIRA.Appearance.Header.Options.UseForeColor = True
        Me.fieldFactVentas_TIPOGIRA.Appearance.Value.ForeColor = System.Drawing.Color.Maroon
        Me.fieldFactVentas_TIPOGIRA.Appearance.Value.Options.UseForeColor = True
        Me.fieldFactVentas_TIPOGIRA.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.fieldFactVentas_TIPOGIRA.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_TIPOGIRA.Appearance.ValueTotal.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.fieldFactVentas_TIPOGIRA.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldFactVentas_TIPOGIRA.AreaIndex = 24
        Me.fieldFactVentas_TIPOGIRA.Caption = "Tipo Gira"
        Me.fieldFactVentas_TIPOGIRA.DataBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding("tipogira")
        Me.fieldFactVentas_TIPOGIRA.DisplayFolder = "Fuerza de ventas"
        Me.fieldFactVentas_TIPOGIRA.Name = "fieldFactVentas_TIPOGIRA"
        Me.fieldFactVentas_TIPOGIRA.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_TIPOGIRA.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_TIPOGIRA.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Checked
        Me.fieldFactVentas_TIPOGIRA.SortBySummaryInfo.CustomTotalSummaryType = New System.Nullable(Of DevExpress.Data.PivotGrid.PivotSummaryType)(DevExpress.Data.PivotGrid.PivotSummaryType.Sum)
        Me.fieldFactVentas_TIPOGIRA.SortBySummaryInfo.Field = Me.fieldFactVentas_VENTA
        Me.fieldFactVentas_TIPOGIRA.SortBySummaryInfo.FieldName = "valor_venta_neto"
        Me.fieldFactVentas_TIPOGIRA.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.fieldFactVentas_TIPOGIRA.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.fieldFactVentas_TIPOGIRA.ToolTips.HeaderText = "Tipo de visita del representante de ventas, SEDE: ciudad Base o GIRA: zonas de gira"
        Me.fieldFactVentas_TIPOGIRA.ToolTips.ValueText = "Tipo de visita del representante de ventas, SEDE: ciudad Base o GIRA: zonas de gi" & _
    "ra"
        '
        'fieldFactVentas_MARCA_ITEM
        '
        Me.fieldFactVentas_MARCA_ITEM.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldFactVentas_MARCA_ITEM.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fieldFactVentas_MARCA_ITEM.Appearance.Cell.ForeColor = System.Drawing.Color.Maroon
        Me.fieldFactVentas_MARCA_ITEM.Appearance.Cell.Options.UseFont = True
        Me.fieldFactVentas_MARCA_ITEM.Appearance.Cell.Options.UseForeColor = True
        Me.fieldFactVentas_MARCA_ITEM.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_MARCA_ITEM.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_MARCA_ITEM.Appearance.CellTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_MARCA_ITEM.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldFactVentas_MARCA_ITEM.Appearance.Header.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_MARCA_ITEM.Appearance.Header.Options.UseForeColor = True
        Me.fieldFactVentas_MARCA_ITEM.Appearance.Value.ForeColor = System.Drawing.Color.Maroon
        Me.fieldFactVentas_MARCA_ITEM.Appearance.Value.Options.UseForeColor = True
        Me.fieldFactVentas_MARCA_ITEM.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_MARCA_ITEM.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_MARCA_ITEM.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_MARCA_ITEM.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldFactVentas_MARCA_ITEM.AreaIndex = 10
        Me.fieldFactVentas_MARCA_ITEM.Caption = "Marca Item"
        Me.fieldFactVentas_MARCA_ITEM.DataBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding("marca")
        Me.fieldFactVentas_MARCA_ITEM.DisplayFolder = "Item"
        Me.fieldFactVentas_MARCA_ITEM.Name = "fieldFactVentas_MARCA_ITEM"
        Me.fieldFactVentas_MARCA_ITEM.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_MARCA_ITEM.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_MARCA_ITEM.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Checked
        Me.fieldFactVentas_MARCA_ITEM.SortBySummaryInfo.CustomTotalSummaryType = New System.Nullable(Of DevExpress.Data.PivotGrid.PivotSummaryType)(DevExpress.Data.PivotGrid.PivotSummaryType.Sum)
        Me.fieldFactVentas_MARCA_ITEM.SortBySummaryInfo.Field = Me.fieldFactVentas_VENTA
        Me.fieldFactVentas_MARCA_ITEM.SortBySummaryInfo.FieldName = "valor_venta_neto"
        Me.fieldFactVentas_MARCA_ITEM.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.fieldFactVentas_MARCA_ITEM.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        '
        'fieldFactVentas_TIPO_ITEM
        '
        Me.fieldFactVentas_TIPO_ITEM.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldFactVentas_TIPO_ITEM.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fieldFactVentas_TIPO_ITEM.Appearance.Cell.ForeColor = System.Drawing.Color.Maroon
        Me.fieldFactVentas_TIPO_ITEM.Appearance.Cell.Options.UseFont = True
        Me.fieldFactVentas_TIPO_ITEM.Appearance.Cell.Options.UseForeColor = True
        Me.fieldFactVentas_TIPO_ITEM.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_TIPO_ITEM.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_TIPO_ITEM.Appearance.CellTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_TIPO_ITEM.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldFactVentas_TIPO_ITEM.Appearance.Header.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_TIPO_ITEM.Appearance.Header.Options.UseForeColor = True
        Me.fieldFactVentas_TIPO_ITEM.Appearance.Value.ForeColor = System.Drawing.Color.Maroon
        Me.fieldFactVentas_TIPO_ITEM.Appearance.Value.Options.UseForeColor = True
        Me.fieldFactVentas_TIPO_ITEM.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_TIPO_ITEM.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_TIPO_ITEM.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_TIPO_ITEM.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldFactVentas_TIPO_ITEM.AreaIndex = 13
        Me.fieldFactVentas_TIPO_ITEM.Caption = "Tipo Item"
        Me.fieldFactVentas_TIPO_ITEM.DataBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding("tipo_item")
        Me.fieldFactVentas_TIPO_ITEM.DisplayFolder = "Item"
        Me.fieldFactVentas_TIPO_ITEM.Name = "fieldFactVentas_TIPO_ITEM"
        Me.fieldFactVentas_TIPO_ITEM.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_TIPO_ITEM.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_TIPO_ITEM.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Checked
        Me.fieldFactVentas_TIPO_ITEM.SortBySummaryInfo.CustomTotalSummaryType = New System.Nullable(Of DevExpress.Data.PivotGrid.PivotSummaryType)(DevExpress.Data.PivotGrid.PivotSummaryType.Sum)
        Me.fieldFactVentas_TIPO_ITEM.SortBySummaryInfo.Field = Me.fieldFactVentas_VENTA
        Me.fieldFactVentas_TIPO_ITEM.SortBySummaryInfo.FieldName = "valor_venta_neto"
        Me.fieldFactVentas_TIPO_ITEM.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.fieldFactVentas_TIPO_ITEM.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        '
        'fieldFactVentas_CUENTA_CLAVE
        '
        Me.fieldFactVentas_CUENTA_CLAVE.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldFactVentas_CUENTA_CLAVE.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fieldFactVentas_CUENTA_CLAVE.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        Me.fieldFactVentas_CUENTA_CLAVE.Appearance.Cell.Options.UseFont = True
        Me.fieldFactVentas_CUENTA_CLAVE.Appearance.Cell.Options.UseForeColor = True
        Me.fieldFactVentas_CUENTA_CLAVE.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.OrangeRed
        Me.fieldFactVentas_CUENTA_CLAVE.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_CUENTA_CLAVE.Appearance.CellTotal.ForeColor = System.Drawing.Color.OrangeRed
        Me.fieldFactVentas_CUENTA_CLAVE.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldFactVentas_CUENTA_CLAVE.Appearance.Header.ForeColor = System.Drawing.Color.OrangeRed
        Me.fieldFactVentas_CUENTA_CLAVE.Appearance.Header.Options.UseForeColor = True
        Me.fieldFactVentas_CUENTA_CLAVE.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Me.fieldFactVentas_CUENTA_CLAVE.Appearance.Value.Options.UseForeColor = True
        Me.fieldFactVentas_CUENTA_CLAVE.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.OrangeRed
        Me.fieldFactVentas_CUENTA_CLAVE.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_CUENTA_CLAVE.Appearance.ValueTotal.ForeColor = System.Drawing.Color.OrangeRed
        Me.fieldFactVentas_CUENTA_CLAVE.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldFactVentas_CUENTA_CLAVE.AreaIndex = 6
        Me.fieldFactVentas_CUENTA_CLAVE.Caption = "Cuenta Clave"
        Me.fieldFactVentas_CUENTA_CLAVE.DataBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding("cuenta_clave")
        Me.fieldFactVentas_CUENTA_CLAVE.DisplayFolder = "Cliente"
        Me.fieldFactVentas_CUENTA_CLAVE.Name = "fieldFactVentas_CUENTA_CLAVE"
        Me.fieldFactVentas_CUENTA_CLAVE.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_CUENTA_CLAVE.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_CUENTA_CLAVE.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Checked
        Me.fieldFactVentas_CUENTA_CLAVE.ToolTips.HeaderText = "Indicativo de cuenta clave, determina si un Cliente se lo considera como una ""cuen" & _
    "ta clave"" o cliente de alta importancia."
        Me.fieldFactVentas_CUENTA_CLAVE.ToolTips.ValueText = "Indicativo de cuenta clave, determina si un Cliente se lo considera como una ""cuen" & _
    "ta clave"" o cliente de alta importancia."
        '
        'fieldFactVentas_CATEGORIA_ITEM
        '
        Me.fieldFactVentas_CATEGORIA_ITEM.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldFactVentas_CATEGORIA_ITEM.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fieldFactVentas_CATEGORIA_ITEM.Appearance.Cell.ForeColor = System.Drawing.Color.Maroon
        Me.fieldFactVentas_CATEGORIA_ITEM.Appearance.Cell.Options.UseFont = True
        Me.fieldFactVentas_CATEGORIA_ITEM.Appearance.Cell.Options.UseForeColor = True
        Me.fieldFactVentas_CATEGORIA_ITEM.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_CATEGORIA_ITEM.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_CATEGORIA_ITEM.Appearance.CellTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_CATEGORIA_ITEM.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldFactVentas_CATEGORIA_ITEM.Appearance.Header.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_CATEGORIA_ITEM.Appearance.Header.Options.UseForeColor = True
        Me.fieldFactVentas_CATEGORIA_ITEM.Appearance.Value.ForeColor = System.Drawing.Color.Maroon
        Me.fieldFactVentas_CATEGORIA_ITEM.Appearance.Value.Options.UseForeColor = True
        Me.fieldFactVentas_CATEGORIA_ITEM.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_CATEGORIA_ITEM.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_CATEGORIA_ITEM.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_CATEGORIA_ITEM.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldFactVentas_CATEGORIA_ITEM.AreaIndex = 12
        Me.fieldFactVentas_CATEGORIA_ITEM.Caption = "Categoría Item"
        Me.fieldFactVentas_CATEGORIA_ITEM.DataBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding("categoria")
        Me.fieldFactVentas_CATEGORIA_ITEM.DisplayFolder = "Item"
        Me.fieldFactVentas_CATEGORIA_ITEM.Name = "fieldFactVentas_CATEGORIA_ITEM"
        Me.fieldFactVentas_CATEGORIA_ITEM.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_CATEGORIA_ITEM.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_CATEGORIA_ITEM.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Checked
        Me.fieldFactVentas_CATEGORIA_ITEM.SortBySummaryInfo.CustomTotalSummaryType = New System.Nullable(Of DevExpress.Data.PivotGrid.PivotSummaryType)(DevExpress.Data.PivotGrid.PivotSummaryType.Sum)
        Me.fieldFactVentas_CATEGORIA_ITEM.SortBySummaryInfo.Field = Me.fieldFactVentas_VENTA
        Me.fieldFactVentas_CATEGORIA_ITEM.SortBySummaryInfo.FieldName = "valor_venta_neto"
        Me.fieldFactVentas_CATEGORIA_ITEM.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.fieldFactVentas_CATEGORIA_ITEM.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        '
        'fieldFactVentas_VERSION_ITEM
        '
        Me.fieldFactVentas_VERSION_ITEM.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldFactVentas_VERSION_ITEM.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fieldFactVentas_VERSION_ITEM.Appearance.Cell.ForeColor = System.Drawing.Color.Maroon
        Me.fieldFactVentas_VERSION_ITEM.Appearance.Cell.Options.UseFont = True
        Me.fieldFactVentas_VERSION_ITEM.Appearance.Cell.Options.UseForeColor = True
        Me.fieldFactVentas_VERSION_ITEM.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_VERSION_ITEM.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_VERSION_ITEM.Appearance.CellTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_VERSION_ITEM.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldFactVentas_VERSION_ITEM.Appearance.Header.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_VERSION_ITEM.Appearance.Header.Options.UseForeColor = True
        Me.fieldFactVentas_VERSION_ITEM.Appearance.Value.ForeColor = System.Drawing.Color.Maroon
        Me.fieldFactVentas_VERSION_ITEM.Appearance.Value.Options.UseForeColor = True
        Me.fieldFactVentas_VERSION_ITEM.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_VERSION_ITEM.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_VERSION_ITEM.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_VERSION_ITEM.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldFactVentas_VERSION_ITEM.AreaIndex = 11
        Me.fieldFactVentas_VERSION_ITEM.Caption = "Versión Item"
        Me.fieldFactVentas_VERSION_ITEM.DataBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding("version")
        Me.fieldFactVentas_VERSION_ITEM.DisplayFolder = "Item"
        Me.fieldFactVentas_VERSION_ITEM.Name = "fieldFactVentas_VERSION_ITEM"
        Me.fieldFactVentas_VERSION_ITEM.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_VERSION_ITEM.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_VERSION_ITEM.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Checked
        Me.fieldFactVentas_VERSION_ITEM.SortBySummaryInfo.CustomTotalSummaryType = New System.Nullable(Of DevExpress.Data.PivotGrid.PivotSummaryType)(DevExpress.Data.PivotGrid.PivotSummaryType.Sum)
        Me.fieldFactVentas_VERSION_ITEM.SortBySummaryInfo.Field = Me.fieldFactVentas_VENTA
        Me.fieldFactVentas_VERSION_ITEM.SortBySummaryInfo.FieldName = "valor_venta_neto"
        Me.fieldFactVentas_VERSION_ITEM.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.fieldFactVentas_VERSION_ITEM.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        '
        'fieldFactVentas_FAMILIA1_ITEM
        '
        Me.fieldFactVentas_FAMILIA1_ITEM.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldFactVentas_FAMILIA1_ITEM.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fieldFactVentas_FAMILIA1_ITEM.Appearance.Cell.ForeColor = System.Drawing.Color.Maroon
        Me.fieldFactVentas_FAMILIA1_ITEM.Appearance.Cell.Options.UseFont = True
        Me.fieldFactVentas_FAMILIA1_ITEM.Appearance.Cell.Options.UseForeColor = True
        Me.fieldFactVentas_FAMILIA1_ITEM.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_FAMILIA1_ITEM.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_FAMILIA1_ITEM.Appearance.CellTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_FAMILIA1_ITEM.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldFactVentas_FAMILIA1_ITEM.Appearance.Header.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_FAMILIA1_ITEM.Appearance.Header.Options.UseForeColor = True
        Me.fieldFactVentas_FAMILIA1_ITEM.Appearance.Value.ForeColor = System.Drawing.Color.Maroon
        Me.fieldFactVentas_FAMILIA1_ITEM.Appearance.Value.Options.UseForeColor = True
        Me.fieldFactVentas_FAMILIA1_ITEM.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_FAMILIA1_ITEM.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_FAMILIA1_ITEM.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_FAMILIA1_ITEM.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldFactVentas_FAMILIA1_ITEM.AreaIndex = 14
        Me.fieldFactVentas_FAMILIA1_ITEM.Caption = "Familia 1 Item"
        Me.fieldFactVentas_FAMILIA1_ITEM.DataBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding("familia1")
        Me.fieldFactVentas_FAMILIA1_ITEM.DisplayFolder = "Item\Familia"
        Me.fieldFactVentas_FAMILIA1_ITEM.Name = "fieldFactVentas_FAMILIA1_ITEM"
        Me.fieldFactVentas_FAMILIA1_ITEM.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_FAMILIA1_ITEM.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_FAMILIA1_ITEM.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Checked
        Me.fieldFactVentas_FAMILIA1_ITEM.SortBySummaryInfo.CustomTotalSummaryType = New System.Nullable(Of DevExpress.Data.PivotGrid.PivotSummaryType)(DevExpress.Data.PivotGrid.PivotSummaryType.Sum)
        Me.fieldFactVentas_FAMILIA1_ITEM.SortBySummaryInfo.Field = Me.fieldFactVentas_VENTA
        Me.fieldFactVentas_FAMILIA1_ITEM.SortBySummaryInfo.FieldName = "valor_venta_neto"
        Me.fieldFactVentas_FAMILIA1_ITEM.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.fieldFactVentas_FAMILIA1_ITEM.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        '
        'fieldFactVentas_FAMILIA2_ITEM
        '
        Me.fieldFactVentas_FAMILIA2_ITEM.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldFactVentas_FAMILIA2_ITEM.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fieldFactVentas_FAMILIA2_ITEM.Appearance.Cell.ForeColor = System.Drawing.Color.Maroon
        Me.fieldFactVentas_FAMILIA2_ITEM.Appearance.Cell.Options.UseFont = True
        Me.fieldFactVentas_FAMILIA2_ITEM.Appearance.Cell.Options.UseForeColor = True
        Me.fieldFactVentas_FAMILIA2_ITEM.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_FAMILIA2_ITEM.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_FAMILIA2_ITEM.Appearance.CellTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_FAMILIA2_ITEM.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldFactVentas_FAMILIA2_ITEM.Appearance.Header.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_FAMILIA2_ITEM.Appearance.Header.Options.UseForeColor = True
        Me.fieldFactVentas_FAMILIA2_ITEM.Appearance.Value.ForeColor = System.Drawing.Color.Maroon
        Me.fieldFactVentas_FAMILIA2_ITEM.Appearance.Value.Options.UseForeColor = True
        Me.fieldFactVentas_FAMILIA2_ITEM.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_FAMILIA2_ITEM.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_FAMILIA2_ITEM.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_FAMILIA2_ITEM.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldFactVentas_FAMILIA2_ITEM.AreaIndex = 15
        Me.fieldFactVentas_FAMILIA2_ITEM.Caption = "Familia 2 Item"
        Me.fieldFactVentas_FAMILIA2_ITEM.DataBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding("familia2")
        Me.fieldFactVentas_FAMILIA2_ITEM.DisplayFolder = "Item\Familia"
        Me.fieldFactVentas_FAMILIA2_ITEM.Name = "fieldFactVentas_FAMILIA2_ITEM"
        Me.fieldFactVentas_FAMILIA2_ITEM.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_FAMILIA2_ITEM.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_FAMILIA2_ITEM.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Checked
        Me.fieldFactVentas_FAMILIA2_ITEM.SortBySummaryInfo.CustomTotalSummaryType = New System.Nullable(Of DevExpress.Data.PivotGrid.PivotSummaryType)(DevExpress.Data.PivotGrid.PivotSummaryType.Sum)
        Me.fieldFactVentas_FAMILIA2_ITEM.SortBySummaryInfo.Field = Me.fieldFactVentas_VENTA
        Me.fieldFactVentas_FAMILIA2_ITEM.SortBySummaryInfo.FieldName = "valor_venta_neto"
        Me.fieldFactVentas_FAMILIA2_ITEM.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.fieldFactVentas_FAMILIA2_ITEM.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        '
        'fieldFactVentas_FAMILIA3_ITEM
        '
        Me.fieldFactVentas_FAMILIA3_ITEM.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldFactVentas_FAMILIA3_ITEM.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fieldFactVentas_FAMILIA3_ITEM.Appearance.Cell.ForeColor = System.Drawing.Color.Maroon
        Me.fieldFactVentas_FAMILIA3_ITEM.Appearance.Cell.Options.UseFont = True
        Me.fieldFactVentas_FAMILIA3_ITEM.Appearance.Cell.Options.UseForeColor = True
        Me.fieldFactVentas_FAMILIA3_ITEM.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_FAMILIA3_ITEM.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_FAMILIA3_ITEM.Appearance.CellTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_FAMILIA3_ITEM.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldFactVentas_FAMILIA3_ITEM.Appearance.Header.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_FAMILIA3_ITEM.Appearance.Header.Options.UseForeColor = True
        Me.fieldFactVentas_FAMILIA3_ITEM.Appearance.Value.ForeColor = System.Drawing.Color.Maroon
        Me.fieldFactVentas_FAMILIA3_ITEM.Appearance.Value.Options.UseForeColor = True
        Me.fieldFactVentas_FAMILIA3_ITEM.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_FAMILIA3_ITEM.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_FAMILIA3_ITEM.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_FAMILIA3_ITEM.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldFactVentas_FAMILIA3_ITEM.AreaIndex = 16
        Me.fieldFactVentas_FAMILIA3_ITEM.Caption = "Familia 3 Item"
        Me.fieldFactVentas_FAMILIA3_ITEM.DataBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding("familia3")
        Me.fieldFactVentas_FAMILIA3_ITEM.DisplayFolder = "Item\Familia"
        Me.fieldFactVentas_FAMILIA3_ITEM.Name = "fieldFactVentas_FAMILIA3_ITEM"
        Me.fieldFactVentas_FAMILIA3_ITEM.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_FAMILIA3_ITEM.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_FAMILIA3_ITEM.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Checked
        Me.fieldFactVentas_FAMILIA3_ITEM.SortBySummaryInfo.CustomTotalSummaryType = New System.Nullable(Of DevExpress.Data.PivotGrid.PivotSummaryType)(DevExpress.Data.PivotGrid.PivotSummaryType.Sum)
        Me.fieldFactVentas_FAMILIA3_ITEM.SortBySummaryInfo.Field = Me.fieldFactVentas_VENTA
        Me.fieldFactVentas_FAMILIA3_ITEM.SortBySummaryInfo.FieldName = "valor_venta_neto"
        Me.fieldFactVentas_FAMILIA3_ITEM.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.fieldFactVentas_FAMILIA3_ITEM.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        '
        'fieldFactVentas_EANCODE_ITEM
        '
        Me.fieldFactVentas_EANCODE_ITEM.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldFactVentas_EANCODE_ITEM.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fieldFactVentas_EANCODE_ITEM.Appearance.Cell.ForeColor = System.Drawing.Color.Maroon
        Me.fieldFactVentas_EANCODE_ITEM.Appearance.Cell.Options.UseFont = True
        Me.fieldFactVentas_EANCODE_ITEM.Appearance.Cell.Options.UseForeColor = True
        Me.fieldFactVentas_EANCODE_ITEM.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_EANCODE_ITEM.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_EANCODE_ITEM.Appearance.CellTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_EANCODE_ITEM.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldFactVentas_EANCODE_ITEM.Appearance.Header.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_EANCODE_ITEM.Appearance.Header.Options.UseForeColor = True
        Me.fieldFactVentas_EANCODE_ITEM.Appearance.Value.ForeColor = System.Drawing.Color.Maroon
        Me.fieldFactVentas_EANCODE_ITEM.Appearance.Value.Options.UseForeColor = True
        Me.fieldFactVentas_EANCODE_ITEM.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_EANCODE_ITEM.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_EANCODE_ITEM.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_EANCODE_ITEM.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldFactVentas_EANCODE_ITEM.AreaIndex = 12
        Me.fieldFactVentas_EANCODE_ITEM.Caption = "EAN Code Item"
        Me.fieldFactVentas_EANCODE_ITEM.DataBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding("ean_cod")
        Me.fieldFactVentas_EANCODE_ITEM.DisplayFolder = "Item\Códigos"
        Me.fieldFactVentas_EANCODE_ITEM.Name = "fieldFactVentas_EANCODE_ITEM"
        Me.fieldFactVentas_EANCODE_ITEM.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_EANCODE_ITEM.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_EANCODE_ITEM.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Checked
        Me.fieldFactVentas_EANCODE_ITEM.SortBySummaryInfo.CustomTotalSummaryType = New System.Nullable(Of DevExpress.Data.PivotGrid.PivotSummaryType)(DevExpress.Data.PivotGrid.PivotSummaryType.Sum)
        Me.fieldFactVentas_EANCODE_ITEM.SortBySummaryInfo.Field = Me.fieldFactVentas_VENTA
        Me.fieldFactVentas_EANCODE_ITEM.SortBySummaryInfo.FieldName = "valor_venta_neto"
        Me.fieldFactVentas_EANCODE_ITEM.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.fieldFactVentas_EANCODE_ITEM.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.fieldFactVentas_EANCODE_ITEM.Visible = False
        '
        'fieldFactVentas_UPCCODE_ITEM
        '
        Me.fieldFactVentas_UPCCODE_ITEM.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldFactVentas_UPCCODE_ITEM.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fieldFactVentas_UPCCODE_ITEM.Appearance.Cell.ForeColor = System.Drawing.Color.Maroon
        Me.fieldFactVentas_UPCCODE_ITEM.Appearance.Cell.Options.UseFont = True
        Me.fieldFactVentas_UPCCODE_ITEM.Appearance.Cell.Options.UseForeColor = True
        Me.fieldFactVentas_UPCCODE_ITEM.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_UPCCODE_ITEM.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_UPCCODE_ITEM.Appearance.CellTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_UPCCODE_ITEM.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldFactVentas_UPCCODE_ITEM.Appearance.Header.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_UPCCODE_ITEM.Appearance.Header.Options.UseForeColor = True
        Me.fieldFactVentas_UPCCODE_ITEM.Appearance.Value.ForeColor = System.Drawing.Color.Maroon
        Me.fieldFactVentas_UPCCODE_ITEM.Appearance.Value.Options.UseForeColor = True
        Me.fieldFactVentas_UPCCODE_ITEM.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_UPCCODE_ITEM.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_UPCCODE_ITEM.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_UPCCODE_ITEM.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldFactVentas_UPCCODE_ITEM.AreaIndex = 12
        Me.fieldFactVentas_UPCCODE_ITEM.Caption = "UPC Code Item"
        Me.fieldFactVentas_UPCCODE_ITEM.DataBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding("upc_cod")
        Me.fieldFactVentas_UPCCODE_ITEM.DisplayFolder = "Item\Códigos"
        Me.fieldFactVentas_UPCCODE_ITEM.Name = "fieldFactVentas_UPCCODE_ITEM"
        Me.fieldFactVentas_UPCCODE_ITEM.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_UPCCODE_ITEM.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_UPCCODE_ITEM.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Checked
        Me.fieldFactVentas_UPCCODE_ITEM.SortBySummaryInfo.CustomTotalSummaryType = New System.Nullable(Of DevExpress.Data.PivotGrid.PivotSummaryType)(DevExpress.Data.PivotGrid.PivotSummaryType.Sum)
        Me.fieldFactVentas_UPCCODE_ITEM.SortBySummaryInfo.Field = Me.fieldFactVentas_VENTA
        Me.fieldFactVentas_UPCCODE_ITEM.SortBySummaryInfo.FieldName = "valor_venta_neto"
        Me.fieldFactVentas_UPCCODE_ITEM.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.fieldFactVentas_UPCCODE_ITEM.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.fieldFactVentas_UPCCODE_ITEM.Visible = False
        '
        'fieldFactVentas_ItemAtributo1
        '
        Me.fieldFactVentas_ItemAtributo1.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldFactVentas_ItemAtributo1.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fieldFactVentas_ItemAtributo1.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        Me.fieldFactVentas_ItemAtributo1.Appearance.Cell.Options.UseFont = True
        Me.fieldFactVentas_ItemAtributo1.Appearance.Cell.Options.UseForeColor = True
        Me.fieldFactVentas_ItemAtributo1.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_ItemAtributo1.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_ItemAtributo1.Appearance.CellTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_ItemAtributo1.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldFactVentas_ItemAtributo1.Appearance.Header.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_ItemAtributo1.Appearance.Header.Options.UseForeColor = True
        Me.fieldFactVentas_ItemAtributo1.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Me.fieldFactVentas_ItemAtributo1.Appearance.Value.Options.UseForeColor = True
        Me.fieldFactVentas_ItemAtributo1.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_ItemAtributo1.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_ItemAtributo1.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_ItemAtributo1.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldFactVentas_ItemAtributo1.AreaIndex = 22
        Me.fieldFactVentas_ItemAtributo1.Caption = "Atributo 1 Item"
        Me.fieldFactVentas_ItemAtributo1.DataBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding("item_atributo1")
        Me.fieldFactVentas_ItemAtributo1.DisplayFolder = "Item\Atributos"
        Me.fieldFactVentas_ItemAtributo1.Name = "fieldFactVentas_ItemAtributo1"
        Me.fieldFactVentas_ItemAtributo1.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_ItemAtributo1.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_ItemAtributo1.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Checked
        Me.fieldFactVentas_ItemAtributo1.SortBySummaryInfo.CustomTotalSummaryType = New System.Nullable(Of DevExpress.Data.PivotGrid.PivotSummaryType)(DevExpress.Data.PivotGrid.PivotSummaryType.Sum)
        Me.fieldFactVentas_ItemAtributo1.SortBySummaryInfo.Field = Me.fieldFactVentas_VENTA
        Me.fieldFactVentas_ItemAtributo1.SortBySummaryInfo.FieldName = "valor_venta_neto"
        Me.fieldFactVentas_ItemAtributo1.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.fieldFactVentas_ItemAtributo1.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.fieldFactVentas_ItemAtributo1.Visible = False
        '
        'fieldFactVentas_ItemAtributo2
        '
        Me.fieldFactVentas_ItemAtributo2.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldFactVentas_ItemAtributo2.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fieldFactVentas_ItemAtributo2.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        Me.fieldFactVentas_ItemAtributo2.Appearance.Cell.Options.UseFont = True
        Me.fieldFactVentas_ItemAtributo2.Appearance.Cell.Options.UseForeColor = True
        Me.fieldFactVentas_ItemAtributo2.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_ItemAtributo2.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_ItemAtributo2.Appearance.CellTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_ItemAtributo2.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldFactVentas_ItemAtributo2.Appearance.Header.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_ItemAtributo2.Appearance.Header.Options.UseForeColor = True
        Me.fieldFactVentas_ItemAtributo2.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Me.fieldFactVentas_ItemAtributo2.Appearance.Value.Options.UseForeColor = True
        Me.fieldFactVentas_ItemAtributo2.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_ItemAtributo2.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_ItemAtributo2.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_ItemAtributo2.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldFactVentas_ItemAtributo2.AreaIndex = 22
        Me.fieldFactVentas_ItemAtributo2.Caption = "Atributo 2 Item"
        Me.fieldFactVentas_ItemAtributo2.DataBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding("item_atributo2")
        Me.fieldFactVentas_ItemAtributo2.DisplayFolder = "Item\Atributos"
        Me.fieldFactVentas_ItemAtributo2.Name = "fieldFactVentas_ItemAtributo2"
        Me.fieldFactVentas_ItemAtributo2.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_ItemAtributo2.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_ItemAtributo2.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Checked
        Me.fieldFactVentas_ItemAtributo2.SortBySummaryInfo.CustomTotalSummaryType = New System.Nullable(Of DevExpress.Data.PivotGrid.PivotSummaryType)(DevExpress.Data.PivotGrid.PivotSummaryType.Sum)
        Me.fieldFactVentas_ItemAtributo2.SortBySummaryInfo.Field = Me.fieldFactVentas_VENTA
        Me.fieldFactVentas_ItemAtributo2.SortBySummaryInfo.FieldName = "valor_venta_neto"
        Me.fieldFactVentas_ItemAtributo2.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.fieldFactVentas_ItemAtributo2.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.fieldFactVentas_ItemAtributo2.Visible = False
        '
        'fieldFactVentas_ItemAtributo3
        '
        Me.fieldFactVentas_ItemAtributo3.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldFactVentas_ItemAtributo3.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fieldFactVentas_ItemAtributo3.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        Me.fieldFactVentas_ItemAtributo3.Appearance.Cell.Options.UseFont = True
        Me.fieldFactVentas_ItemAtributo3.Appearance.Cell.Options.UseForeColor = True
        Me.fieldFactVentas_ItemAtributo3.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_ItemAtributo3.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_ItemAtributo3.Appearance.CellTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_ItemAtributo3.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldFactVentas_ItemAtributo3.Appearance.Header.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_ItemAtributo3.Appearance.Header.Options.UseForeColor = True
        Me.fieldFactVentas_ItemAtributo3.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Me.fieldFactVentas_ItemAtributo3.Appearance.Value.Options.UseForeColor = True
        Me.fieldFactVentas_ItemAtributo3.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_ItemAtributo3.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_ItemAtributo3.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_ItemAtributo3.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldFactVentas_ItemAtributo3.AreaIndex = 22
        Me.fieldFactVentas_ItemAtributo3.Caption = "Atributo 3 Item"
    End Sub

End Class
