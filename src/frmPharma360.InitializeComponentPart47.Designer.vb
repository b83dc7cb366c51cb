Partial Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'ADVERTENCIA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart47()
        '
        'colcod_tablapagos2
        '
        Me.colcod_tablapagos2.CustomizationCaption = "Tabla de Pagos"
        Me.colcod_tablapagos2.FieldName = "cod_tablapagos"
        Me.colcod_tablapagos2.LayoutViewField = Me.layoutViewField_colcod_tablapagos2
        Me.colcod_tablapagos2.Name = "colcod_tablapagos2"
        '
        'RepositoryItemCheckedComboBoxEdit18
        '
        Me.RepositoryItemCheckedComboBoxEdit18.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit18.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit18.DataSource = Me.VTABLAPAGOSBindingSource
        Me.RepositoryItemCheckedComboBoxEdit18.DisplayMember = "descripcion"
        Me.RepositoryItemCheckedComboBoxEdit18.Name = "RepositoryItemCheckedComboBoxEdit18"
        Me.RepositoryItemCheckedComboBoxEdit18.ValueMember = "cod_tablapagos"
        '
        'layoutViewField_colcod_tablapagos2
        '
        Me.layoutViewField_colcod_tablapagos2.EditorPreferredWidth = 501
        Me.layoutViewField_colcod_tablapagos2.Location = New System.Drawing.Point(25, 45)
        Me.layoutViewField_colcod_tablapagos2.Name = "layoutViewField_colcod_tablapagos2"
        Me.layoutViewField_colcod_tablapagos2.Size = New System.Drawing.Size(666, 32)
        Me.layoutViewField_colcod_tablapagos2.Spacing = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.layoutViewField_colcod_tablapagos2.TextSize = New System.Drawing.Size(150, 13)
        '
        'colbaseFijaIncentivos
        '
        Me.colbaseFijaIncentivos.AppearanceCell.BackColor = System.Drawing.Color.SkyBlue
        Me.colbaseFijaIncentivos.AppearanceCell.BorderColor = System.Drawing.Color.DarkBlue
        Me.colbaseFijaIncentivos.AppearanceCell.Options.UseBackColor = True
        Me.colbaseFijaIncentivos.AppearanceCell.Options.UseBorderColor = True
        Me.colbaseFijaIncentivos.Caption = "Base Fija Incentivos"
        Me.colbaseFijaIncentivos.ColumnEdit = Me.FormatoEdicionValores
        Me.colbaseFijaIncentivos.CustomizationCaption = "Base Fija Incentivos"
        Me.colbaseFijaIncentivos.FieldName = "baseFijaIncentivos"
        Me.colbaseFijaIncentivos.LayoutViewField = Me.layoutViewField_colbaseFijaIncentivos
        Me.colbaseFijaIncentivos.Name = "colbaseFijaIncentivos"
        Me.colbaseFijaIncentivos.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        '
        'FormatoEdicionValores
        '
        Me.FormatoEdicionValores.Appearance.BorderColor = System.Drawing.Color.Black
        Me.FormatoEdicionValores.Appearance.Options.UseBorderColor = True
        Me.FormatoEdicionValores.AutoHeight = False
        Me.FormatoEdicionValores.DisplayFormat.FormatString = "c1"
        Me.FormatoEdicionValores.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.FormatoEdicionValores.EditFormat.FormatString = "c1"
        Me.FormatoEdicionValores.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.FormatoEdicionValores.Name = "FormatoEdicionValores"
        '
        'layoutViewField_colbaseFijaIncentivos
        '
        Me.layoutViewField_colbaseFijaIncentivos.EditorPreferredWidth = 76
        Me.layoutViewField_colbaseFijaIncentivos.Location = New System.Drawing.Point(225, 79)
        Me.layoutViewField_colbaseFijaIncentivos.Name = "layoutViewField_colbaseFijaIncentivos"
        Me.layoutViewField_colbaseFijaIncentivos.Size = New System.Drawing.Size(241, 32)
        Me.layoutViewField_colbaseFijaIncentivos.Spacing = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.layoutViewField_colbaseFijaIncentivos.TextSize = New System.Drawing.Size(150, 13)
        '
        'colpesoPorcentual_Ventas
        '
        Me.colpesoPorcentual_Ventas.AppearanceCell.BackColor = System.Drawing.Color.SkyBlue
        Me.colpesoPorcentual_Ventas.AppearanceCell.BackColor2 = System.Drawing.Color.SkyBlue
        Me.colpesoPorcentual_Ventas.AppearanceCell.BorderColor = System.Drawing.Color.DarkBlue
        Me.colpesoPorcentual_Ventas.AppearanceCell.Options.UseBackColor = True
        Me.colpesoPorcentual_Ventas.AppearanceCell.Options.UseBorderColor = True
        Me.colpesoPorcentual_Ventas.Caption = "Peso Ventas (%)"
        Me.colpesoPorcentual_Ventas.ColumnEdit = Me.FormatoEdicionPorcentaje
        Me.colpesoPorcentual_Ventas.CustomizationCaption = "Peso Ventas (%):"
        Me.colpesoPorcentual_Ventas.DisplayFormat.FormatString = "p2"
        Me.colpesoPorcentual_Ventas.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colpesoPorcentual_Ventas.FieldName = "pesoPorcentual_Ventas"
        Me.colpesoPorcentual_Ventas.LayoutViewField = Me.layoutViewField_colpesoPorcentual_Ventas
        Me.colpesoPorcentual_Ventas.Name = "colpesoPorcentual_Ventas"
        Me.colpesoPorcentual_Ventas.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colpesoPorcentual_Ventas.OptionsFilter.AllowFilter = False
        '
        'FormatoEdicionPorcentaje
        '
        Me.FormatoEdicionPorcentaje.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.FormatoEdicionPorcentaje.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FormatoEdicionPorcentaje.Appearance.Options.UseBackColor = True
        Me.FormatoEdicionPorcentaje.Appearance.Options.UseBorderColor = True
        Me.FormatoEdicionPorcentaje.AutoHeight = False
        Me.FormatoEdicionPorcentaje.DisplayFormat.FormatString = "p2"
        Me.FormatoEdicionPorcentaje.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.FormatoEdicionPorcentaje.EditFormat.FormatString = "p2"
        Me.FormatoEdicionPorcentaje.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.FormatoEdicionPorcentaje.Mask.EditMask = "p2"
        Me.FormatoEdicionPorcentaje.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.FormatoEdicionPorcentaje.Name = "FormatoEdicionPorcentaje"
        '
        'layoutViewField_colpesoPorcentual_Ventas
        '
        Me.layoutViewField_colpesoPorcentual_Ventas.EditorPreferredWidth = 56
        Me.layoutViewField_colpesoPorcentual_Ventas.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.layoutViewField_colpesoPorcentual_Ventas.Location = New System.Drawing.Point(0, 159)
        Me.layoutViewField_colpesoPorcentual_Ventas.Name = "layoutViewField_colpesoPorcentual_Ventas"
        Me.layoutViewField_colpesoPorcentual_Ventas.Size = New System.Drawing.Size(226, 32)
        Me.layoutViewField_colpesoPorcentual_Ventas.Spacing = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.layoutViewField_colpesoPorcentual_Ventas.TextSize = New System.Drawing.Size(155, 13)
        '
        'colpesoPorcentual_RX
        '
        Me.colpesoPorcentual_RX.AppearanceCell.BackColor = System.Drawing.Color.SkyBlue
        Me.colpesoPorcentual_RX.AppearanceCell.BackColor2 = System.Drawing.Color.SkyBlue
        Me.colpesoPorcentual_RX.AppearanceCell.BorderColor = System.Drawing.Color.DarkBlue
        Me.colpesoPorcentual_RX.AppearanceCell.Options.UseBackColor = True
        Me.colpesoPorcentual_RX.AppearanceCell.Options.UseBorderColor = True
        Me.colpesoPorcentual_RX.Caption = "Peso R X (%)"
        Me.colpesoPorcentual_RX.ColumnEdit = Me.FormatoEdicionPorcentaje
        Me.colpesoPorcentual_RX.CustomizationCaption = "Peso R X (%)"
        Me.colpesoPorcentual_RX.DisplayFormat.FormatString = "p2"
        Me.colpesoPorcentual_RX.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colpesoPorcentual_RX.FieldName = "pesoPorcentual_RX"
        Me.colpesoPorcentual_RX.LayoutViewField = Me.layoutViewField_colpesoPorcentual_RX
        Me.colpesoPorcentual_RX.Name = "colpesoPorcentual_RX"
        Me.colpesoPorcentual_RX.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colpesoPorcentual_RX.OptionsFilter.AllowFilter = False
        '
        'layoutViewField_colpesoPorcentual_RX
        '
        Me.layoutViewField_colpesoPorcentual_RX.EditorPreferredWidth = 56
        Me.layoutViewField_colpesoPorcentual_RX.Location = New System.Drawing.Point(0, 304)
        Me.layoutViewField_colpesoPorcentual_RX.Name = "layoutViewField_colpesoPorcentual_RX"
        Me.layoutViewField_colpesoPorcentual_RX.Size = New System.Drawing.Size(226, 32)
        Me.layoutViewField_colpesoPorcentual_RX.Spacing = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.layoutViewField_colpesoPorcentual_RX.TextSize = New System.Drawing.Size(155, 13)
        '
        'colpesoPorcentual_MDO
        '
        Me.colpesoPorcentual_MDO.AppearanceCell.BackColor = System.Drawing.Color.SkyBlue
        Me.colpesoPorcentual_MDO.AppearanceCell.BackColor2 = System.Drawing.Color.SkyBlue
        Me.colpesoPorcentual_MDO.AppearanceCell.BorderColor = System.Drawing.Color.DarkBlue
        Me.colpesoPorcentual_MDO.AppearanceCell.Options.UseBackColor = True
        Me.colpesoPorcentual_MDO.AppearanceCell.Options.UseBorderColor = True
        Me.colpesoPorcentual_MDO.Caption = "Peso MDO (%)"
        Me.colpesoPorcentual_MDO.ColumnEdit = Me.FormatoEdicionPorcentaje
        Me.colpesoPorcentual_MDO.CustomizationCaption = "Peso Mercado (%):"
        Me.colpesoPorcentual_MDO.DisplayFormat.FormatString = "p2"
        Me.colpesoPorcentual_MDO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colpesoPorcentual_MDO.FieldName = "pesoPorcentual_MDO"
        Me.colpesoPorcentual_MDO.LayoutViewField = Me.layoutViewField_colpesoPorcentual_MDO
        Me.colpesoPorcentual_MDO.Name = "colpesoPorcentual_MDO"
        Me.colpesoPorcentual_MDO.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colpesoPorcentual_MDO.OptionsFilter.AllowFilter = False
        '
        'layoutViewField_colpesoPorcentual_MDO
        '
        Me.layoutViewField_colpesoPorcentual_MDO.EditorPreferredWidth = 55
        Me.layoutViewField_colpesoPorcentual_MDO.Location = New System.Drawing.Point(0, 377)
        Me.layoutViewField_colpesoPorcentual_MDO.Name = "layoutViewField_colpesoPorcentual_MDO"
        Me.layoutViewField_colpesoPorcentual_MDO.Size = New System.Drawing.Size(225, 32)
        Me.layoutViewField_colpesoPorcentual_MDO.Spacing = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.layoutViewField_colpesoPorcentual_MDO.TextSize = New System.Drawing.Size(155, 13)
        '
        'colSubPesoPorcentualSede_Ventas
        '
        Me.colSubPesoPorcentualSede_Ventas.AppearanceCell.BackColor = System.Drawing.Color.SkyBlue
        Me.colSubPesoPorcentualSede_Ventas.AppearanceCell.BackColor2 = System.Drawing.Color.SkyBlue
        Me.colSubPesoPorcentualSede_Ventas.AppearanceCell.BorderColor = System.Drawing.Color.DarkBlue
        Me.colSubPesoPorcentualSede_Ventas.AppearanceCell.Options.UseBackColor = True
        Me.colSubPesoPorcentualSede_Ventas.AppearanceCell.Options.UseBorderColor = True
        Me.colSubPesoPorcentualSede_Ventas.Caption = "Peso porcentual Base"
        Me.colSubPesoPorcentualSede_Ventas.ColumnEdit = Me.FormatoEdicionPorcentaje
        Me.colSubPesoPorcentualSede_Ventas.CustomizationCaption = "Peso porcentual Base"
        Me.colSubPesoPorcentualSede_Ventas.DisplayFormat.FormatString = "p2"
        Me.colSubPesoPorcentualSede_Ventas.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSubPesoPorcentualSede_Ventas.FieldName = "SubPesoPorcentualSede_Ventas"
        Me.colSubPesoPorcentualSede_Ventas.LayoutViewField = Me.layoutViewField_colSubPesoPorcentualSede_Ventas
        Me.colSubPesoPorcentualSede_Ventas.Name = "colSubPesoPorcentualSede_Ventas"
        Me.colSubPesoPorcentualSede_Ventas.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colSubPesoPorcentualSede_Ventas.OptionsFilter.AllowFilter = False
        '
        'layoutViewField_colSubPesoPorcentualSede_Ventas
        '
        Me.layoutViewField_colSubPesoPorcentualSede_Ventas.EditorPreferredWidth = 76
        Me.layoutViewField_colSubPesoPorcentualSede_Ventas.Location = New System.Drawing.Point(226, 127)
        Me.layoutViewField_colSubPesoPorcentualSede_Ventas.Name = "layoutViewField_colSubPesoPorcentualSede_Ventas"
        Me.layoutViewField_colSubPesoPorcentualSede_Ventas.Size = New System.Drawing.Size(241, 32)
        Me.layoutViewField_colSubPesoPorcentualSede_Ventas.Spacing = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.layoutViewField_colSubPesoPorcentualSede_Ventas.TextSize = New System.Drawing.Size(150, 13)
        '
        'colSubPesoPorcentualGira_Ventas
        '
        Me.colSubPesoPorcentualGira_Ventas.AppearanceCell.BackColor = System.Drawing.Color.SkyBlue
        Me.colSubPesoPorcentualGira_Ventas.AppearanceCell.BackColor2 = System.Drawing.Color.SkyBlue
        Me.colSubPesoPorcentualGira_Ventas.AppearanceCell.BorderColor = System.Drawing.Color.DarkBlue
        Me.colSubPesoPorcentualGira_Ventas.AppearanceCell.Options.UseBackColor = True
        Me.colSubPesoPorcentualGira_Ventas.AppearanceCell.Options.UseBorderColor = True
        Me.colSubPesoPorcentualGira_Ventas.Caption = "Peso porcentual Gira"
        Me.colSubPesoPorcentualGira_Ventas.ColumnEdit = Me.FormatoEdicionPorcentaje
        Me.colSubPesoPorcentualGira_Ventas.CustomizationCaption = "Peso porcentual Gira"
        Me.colSubPesoPorcentualGira_Ventas.DisplayFormat.FormatString = "p2"
        Me.colSubPesoPorcentualGira_Ventas.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSubPesoPorcentualGira_Ventas.FieldName = "SubPesoPorcentualGira_Ventas"
        Me.colSubPesoPorcentualGira_Ventas.LayoutViewField = Me.layoutViewField_colSubPesoPorcentualGira_Ventas
        Me.colSubPesoPorcentualGira_Ventas.Name = "colSubPesoPorcentualGira_Ventas"
        Me.colSubPesoPorcentualGira_Ventas.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colSubPesoPorcentualGira_Ventas.OptionsFilter.AllowFilter = False
        '
        'layoutViewField_colSubPesoPorcentualGira_Ventas
        '
        Me.layoutViewField_colSubPesoPorcentualGira_Ventas.EditorPreferredWidth = 76
        Me.layoutViewField_colSubPesoPorcentualGira_Ventas.Location = New System.Drawing.Point(226, 159)
        Me.layoutViewField_colSubPesoPorcentualGira_Ventas.Name = "layoutViewField_colSubPesoPorcentualGira_Ventas"
        Me.layoutViewField_colSubPesoPorcentualGira_Ventas.Size = New System.Drawing.Size(241, 32)
        Me.layoutViewField_colSubPesoPorcentualGira_Ventas.Spacing = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.layoutViewField_colSubPesoPorcentualGira_Ventas.TextSize = New System.Drawing.Size(150, 13)
        '
        'colSubPesoPorcentualConsueloSede_Ventas
        '
        Me.colSubPesoPorcentualConsueloSede_Ventas.AppearanceCell.BackColor = System.Drawing.Color.SkyBlue
        Me.colSubPesoPorcentualConsueloSede_Ventas.AppearanceCell.BackColor2 = System.Drawing.Color.SkyBlue
        Me.colSubPesoPorcentualConsueloSede_Ventas.AppearanceCell.BorderColor = System.Drawing.Color.DarkBlue
        Me.colSubPesoPorcentualConsueloSede_Ventas.AppearanceCell.Options.UseBackColor = True
        Me.colSubPesoPorcentualConsueloSede_Ventas.AppearanceCell.Options.UseBorderColor = True
        Me.colSubPesoPorcentualConsueloSede_Ventas.Caption = "Peso porcentual consuelo Base"
        Me.colSubPesoPorcentualConsueloSede_Ventas.ColumnEdit = Me.FormatoEdicionPorcentaje
        Me.colSubPesoPorcentualConsueloSede_Ventas.CustomizationCaption = "Peso porcentual consuelo Base"
        Me.colSubPesoPorcentualConsueloSede_Ventas.DisplayFormat.FormatString = "p2"
        Me.colSubPesoPorcentualConsueloSede_Ventas.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSubPesoPorcentualConsueloSede_Ventas.FieldName = "SubPesoPorcentualConsueloSede_Ventas"
        Me.colSubPesoPorcentualConsueloSede_Ventas.LayoutViewField = Me.layoutViewField_colSubPesoPorcentualConsueloSede_Ventas
        Me.colSubPesoPorcentualConsueloSede_Ventas.Name = "colSubPesoPorcentualConsueloSede_Ventas"
        Me.colSubPesoPorcentualConsueloSede_Ventas.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colSubPesoPorcentualConsueloSede_Ventas.OptionsFilter.AllowFilter = False
        '
        'layoutViewField_colSubPesoPorcentualConsueloSede_Ventas
        '
        Me.layoutViewField_colSubPesoPorcentualConsueloSede_Ventas.EditorPreferredWidth = 76
        Me.layoutViewField_colSubPesoPorcentualConsueloSede_Ventas.Location = New System.Drawing.Point(226, 226)
        Me.layoutViewField_colSubPesoPorcentualConsueloSede_Ventas.Name = "layoutViewField_colSubPesoPorcentualConsueloSede_Ventas"
        Me.layoutViewField_colSubPesoPorcentualConsueloSede_Ventas.Size = New System.Drawing.Size(241, 32)
        Me.layoutViewField_colSubPesoPorcentualConsueloSede_Ventas.Spacing = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.layoutViewField_colSubPesoPorcentualConsueloSede_Ventas.TextSize = New System.Drawing.Size(150, 13)
        '
        'colSubPesoPorcentualConsueloGira_Ventas
        '
        Me.colSubPesoPorcentualConsueloGira_Ventas.AppearanceCell.BackColor = System.Drawing.Color.SkyBlue
        Me.colSubPesoPorcentualConsueloGira_Ventas.AppearanceCell.BackColor2 = System.Drawing.Color.SkyBlue
        Me.colSubPesoPorcentualConsueloGira_Ventas.AppearanceCell.BorderColor = System.Drawing.Color.DarkBlue
        Me.colSubPesoPorcentualConsueloGira_Ventas.AppearanceCell.Options.UseBackColor = True
        Me.colSubPesoPorcentualConsueloGira_Ventas.AppearanceCell.Options.UseBorderColor = True
        Me.colSubPesoPorcentualConsueloGira_Ventas.Caption = "Peso porcentual consuelo Gira"
        Me.colSubPesoPorcentualConsueloGira_Ventas.ColumnEdit = Me.FormatoEdicionPorcentaje
        Me.colSubPesoPorcentualConsueloGira_Ventas.CustomizationCaption = "Peso porcentual consuelo Gira"
        Me.colSubPesoPorcentualConsueloGira_Ventas.DisplayFormat.FormatString = "p2"
        Me.colSubPesoPorcentualConsueloGira_Ventas.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSubPesoPorcentualConsueloGira_Ventas.FieldName = "SubPesoPorcentualConsueloGira_Ventas"
        Me.colSubPesoPorcentualConsueloGira_Ventas.LayoutViewField = Me.layoutViewField_colSubPesoPorcentualConsueloGira_Ventas
        Me.colSubPesoPorcentualConsueloGira_Ventas.Name = "colSubPesoPorcentualConsueloGira_Ventas"
        Me.colSubPesoPorcentualConsueloGira_Ventas.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colSubPesoPorcentualConsueloGira_Ventas.OptionsFilter.AllowFilter = False
        '
        'layoutViewField_colSubPesoPorcentualConsueloGira_Ventas
        '
        Me.layoutViewField_colSubPesoPorcentualConsueloGira_Ventas.EditorPreferredWidth = 76
        Me.layoutViewField_colSubPesoPorcentualConsueloGira_Ventas.Location = New System.Drawing.Point(226, 258)
        Me.layoutViewField_colSubPesoPorcentualConsueloGira_Ventas.Name = "layoutViewField_colSubPesoPorcentualConsueloGira_Ventas"
        Me.layoutViewField_colSubPesoPorcentualConsueloGira_Ventas.Size = New System.Drawing.Size(241, 32)
        Me.layoutViewField_colSubPesoPorcentualConsueloGira_Ventas.Spacing = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.layoutViewField_colSubPesoPorcentualConsueloGira_Ventas.TextSize = New System.Drawing.Size(150, 13)
        '
        'colSubPesoPorcentualConsueloRX
        '
        Me.colSubPesoPorcentualConsueloRX.AppearanceCell.BackColor = System.Drawing.Color.SkyBlue
        Me.colSubPesoPorcentualConsueloRX.AppearanceCell.BackColor2 = System.Drawing.Color.SkyBlue
        Me.colSubPesoPorcentualConsueloRX.AppearanceCell.BorderColor = System.Drawing.Color.DarkBlue
        Me.colSubPesoPorcentualConsueloRX.AppearanceCell.Options.UseBackColor = True
        Me.colSubPesoPorcentualConsueloRX.AppearanceCell.Options.UseBorderColor = True
        Me.colSubPesoPorcentualConsueloRX.Caption = "Peso porcentual consuelo RX"
        Me.colSubPesoPorcentualConsueloRX.ColumnEdit = Me.FormatoEdicionPorcentaje
        Me.colSubPesoPorcentualConsueloRX.CustomizationCaption = "Peso porcentual consuelo RX"
        Me.colSubPesoPorcentualConsueloRX.DisplayFormat.FormatString = "p2"
        Me.colSubPesoPorcentualConsueloRX.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSubPesoPorcentualConsueloRX.FieldName = "SubPesoPorcentualConsueloRX"
        Me.colSubPesoPorcentualConsueloRX.LayoutViewField = Me.layoutViewField_LayoutViewColumn2_2
        Me.colSubPesoPorcentualConsueloRX.Name = "colSubPesoPorcentualConsueloRX"
        Me.colSubPesoPorcentualConsueloRX.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colSubPesoPorcentualConsueloRX.OptionsFilter.AllowFilter = False
        '
        'layoutViewField_LayoutViewColumn2_2
        '
        Me.layoutViewField_LayoutViewColumn2_2.EditorPreferredWidth = 82
        Me.layoutViewField_LayoutViewColumn2_2.Location = New System.Drawing.Point(226, 322)
        Me.layoutViewField_LayoutViewColumn2_2.Name = "layoutViewField_LayoutViewColumn2_2"
        Me.layoutViewField_LayoutViewColumn2_2.Size = New System.Drawing.Size(241, 26)
        Me.layoutViewField_LayoutViewColumn2_2.TextSize = New System.Drawing.Size(150, 13)
        '
        'colSubPesoPorcentualConsueloMDO
        '
        Me.colSubPesoPorcentualConsueloMDO.AppearanceCell.BackColor = System.Drawing.Color.SkyBlue
        Me.colSubPesoPorcentualConsueloMDO.AppearanceCell.BackColor2 = System.Drawing.Color.SkyBlue
        Me.colSubPesoPorcentualConsueloMDO.AppearanceCell.BorderColor = System.Drawing.Color.DarkBlue
        Me.colSubPesoPorcentualConsueloMDO.AppearanceCell.Options.UseBackColor = True
        Me.colSubPesoPorcentualConsueloMDO.AppearanceCell.Options.UseBorderColor = True
        Me.colSubPesoPorcentualConsueloMDO.Caption = "Peso porcentual consuelo MDO"
        Me.colSubPesoPorcentualConsueloMDO.ColumnEdit = Me.FormatoEdicionPorcentaje
        Me.colSubPesoPorcentualConsueloMDO.CustomizationCaption = "Peso porcentual consuelo MDO"
        Me.colSubPesoPorcentualConsueloMDO.DisplayFormat.FormatString = "p2"
        Me.colSubPesoPorcentualConsueloMDO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSubPesoPorcentualConsueloMDO.FieldName = "SubPesoPorcentualConsueloMDO"
        Me.colSubPesoPorcentualConsueloMDO.LayoutViewField = Me.layoutViewField_LayoutViewColumn1_4
        Me.colSubPesoPorcentualConsueloMDO.MinWidth = 25
        Me.colSubPesoPorcentualConsueloMDO.Name = "colSubPesoPorcentualConsueloMDO"
        Me.colSubPesoPorcentualConsueloMDO.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colSubPesoPorcentualConsueloMDO.OptionsFilter.AllowFilter = False
        Me.colSubPesoPorcentualConsueloMDO.Width = 94
        '
        'layoutViewField_LayoutViewColumn1_4
        '
        Me.layoutViewField_LayoutViewColumn1_4.EditorPreferredWidth = 82
        Me.layoutViewField_LayoutViewColumn1_4.Location = New System.Drawing.Point(225, 402)
        Me.layoutViewField_LayoutViewColumn1_4.Name = "layoutViewField_LayoutViewColumn1_4"
        Me.layoutViewField_LayoutViewColumn1_4.Size = New System.Drawing.Size(241, 26)
        Me.layoutViewField_LayoutViewColumn1_4.TextSize = New System.Drawing.Size(150, 13)
        '
        'ValorComisionVentas
        '
        Me.ValorComisionVentas.Caption = " ⤵Valor comisión ventas"
        Me.ValorComisionVentas.CustomizationCaption = "⤵Valor comisión ventas"
        Me.ValorComisionVentas.DisplayFormat.FormatString = "c1"
        Me.ValorComisionVentas.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ValorComisionVentas.FieldName = "ValorComisionVentas"
        Me.ValorComisionVentas.GroupFormat.FormatString = "c1"
        Me.ValorComisionVentas.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ValorComisionVentas.LayoutViewField = Me.layoutViewField_LayoutViewColumn1_2
        Me.ValorComisionVentas.Name = "ValorComisionVentas"
        Me.ValorComisionVentas.OptionsColumn.AllowEdit = False
        Me.ValorComisionVentas.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.ValorComisionVentas.OptionsFilter.AllowFilter = False
        Me.ValorComisionVentas.UnboundExpression = "[baseFijaIncentivos]*[pesoPorcentual_Ventas]"
        Me.ValorComisionVentas.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        '
        'layoutViewField_LayoutViewColumn1_2
        '
        Me.layoutViewField_LayoutViewColumn1_2.EditorPreferredWidth = 62
        Me.layoutViewField_LayoutViewColumn1_2.Location = New System.Drawing.Point(0, 191)
        Me.layoutViewField_LayoutViewColumn1_2.Name = "layoutViewField_LayoutViewColumn1_2"
        Me.layoutViewField_LayoutViewColumn1_2.Size = New System.Drawing.Size(226, 26)
        Me.layoutViewField_LayoutViewColumn1_2.TextSize = New System.Drawing.Size(155, 13)
        '
        'ValorComisionRX
        '
        Me.ValorComisionRX.Caption = " ⤵ Valor comisión prescripciones"
        Me.ValorComisionRX.DisplayFormat.FormatString = "c1"
        Me.ValorComisionRX.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ValorComisionRX.FieldName = "ValorComisionRX"
        Me.ValorComisionRX.GroupFormat.FormatString = "c1"
        Me.ValorComisionRX.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ValorComisionRX.LayoutViewField = Me.layoutViewField_LayoutViewColumn2_1
        Me.ValorComisionRX.Name = "ValorComisionRX"
        Me.ValorComisionRX.OptionsColumn.AllowEdit = False
        Me.ValorComisionRX.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.ValorComisionRX.OptionsFilter.AllowFilter = False
        Me.ValorComisionRX.UnboundExpression = "[baseFijaIncentivos]*[pesoPorcentual_RX]"
        Me.ValorComisionRX.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        '
        'layoutViewField_LayoutViewColumn2_1
        '
        Me.layoutViewField_LayoutViewColumn2_1.EditorPreferredWidth = 62
        Me.layoutViewField_LayoutViewColumn2_1.Location = New System.Drawing.Point(0, 336)
        Me.layoutViewField_LayoutViewColumn2_1.Name = "layoutViewField_LayoutViewColumn2_1"
        Me.layoutViewField_LayoutViewColumn2_1.Size = New System.Drawing.Size(226, 26)
        Me.layoutViewField_LayoutViewColumn2_1.TextSize = New System.Drawing.Size(155, 13)
        '
        'ValorComisionDDD
        '
        Me.ValorComisionDDD.Caption = " ⤵ Valor comisión mercado(MERCADO)"
        Me.ValorComisionDDD.DisplayFormat.FormatString = "c1"
        Me.ValorComisionDDD.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ValorComisionDDD.FieldName = "ValorComisionDDD"
        Me.ValorComisionDDD.GroupFormat.FormatString = "c1"
        Me.ValorComisionDDD.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ValorComisionDDD.LayoutViewField = Me.layoutViewField_LayoutViewColumn3_1
        Me.ValorComisionDDD.Name = "ValorComisionDDD"
        Me.ValorComisionDDD.OptionsColumn.AllowEdit = False
        Me.ValorComisionDDD.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.ValorComisionDDD.OptionsFilter.AllowFilter = False
        Me.ValorComisionDDD.UnboundExpression = "[baseFijaIncentivos]*[pesoPorcentual_MDO]"
        Me.ValorComisionDDD.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        '
        'layoutViewField_LayoutViewColumn3_1
        '
        Me.layoutViewField_LayoutViewColumn3_1.EditorPreferredWidth = 61
        Me.layoutViewField_LayoutViewColumn3_1.Location = New System.Drawing.Point(0, 409)
        Me.layoutViewField_LayoutViewColumn3_1.Name = "layoutViewField_LayoutViewColumn3_1"
        Me.layoutViewField_LayoutViewColumn3_1.Size = New System.Drawing.Size(225, 26)
        Me.layoutViewField_LayoutViewColumn3_1.TextSize = New System.Drawing.Size(155, 13)
        '
        'SubValorSede_Ventas
        '
        Me.SubValorSede_Ventas.Caption = "--->  Valor Base"
        Me.SubValorSede_Ventas.CustomizationCaption = "===> Valor Base"
        Me.SubValorSede_Ventas.DisplayFormat.FormatString = "c1"
        Me.SubValorSede_Ventas.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SubValorSede_Ventas.FieldName = "SubValorPorcentualSede_Ventas"
        Me.SubValorSede_Ventas.GroupFormat.FormatString = "c1"
        Me.SubValorSede_Ventas.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SubValorSede_Ventas.LayoutViewField = Me.layoutViewField_LayoutViewColumn1
        Me.SubValorSede_Ventas.Name = "SubValorSede_Ventas"
        Me.SubValorSede_Ventas.OptionsColumn.AllowEdit = False
        Me.SubValorSede_Ventas.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.SubValorSede_Ventas.OptionsFilter.AllowFilter = False
        Me.SubValorSede_Ventas.UnboundExpression = "[baseFijaIncentivos]*[pesoPorcentual_Ventas]*[SubPesoPorcentualSede_Ventas]"
        Me.SubValorSede_Ventas.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        '
        'layoutViewField_LayoutViewColumn1
        '
        Me.layoutViewField_LayoutViewColumn1.EditorPreferredWidth = 73
        Me.layoutViewField_LayoutViewColumn1.Location = New System.Drawing.Point(467, 125)
        Me.layoutViewField_LayoutViewColumn1.Name = "layoutViewField_LayoutViewColumn1"
        Me.layoutViewField_LayoutViewColumn1.Size = New System.Drawing.Size(212, 34)
        Me.layoutViewField_LayoutViewColumn1.TextSize = New System.Drawing.Size(130, 13)
        '
        'SubValorGira_Ventas
        '
        Me.SubValorGira_Ventas.Caption = "---> Valor Gira"
        Me.SubValorGira_Ventas.CustomizationCaption = "Valor Gira"
        Me.SubValorGira_Ventas.DisplayFormat.FormatString = "c1"
        Me.SubValorGira_Ventas.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SubValorGira_Ventas.FieldName = "SubValorPorcentualGira_Ventas"
        Me.SubValorGira_Ventas.GroupFormat.FormatString = "c1"
        Me.SubValorGira_Ventas.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SubValorGira_Ventas.LayoutViewField = Me.layoutViewField_LayoutViewColumn2
        Me.SubValorGira_Ventas.Name = "SubValorGira_Ventas"
        Me.SubValorGira_Ventas.OptionsColumn.AllowEdit = False
        Me.SubValorGira_Ventas.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.SubValorGira_Ventas.OptionsFilter.AllowFilter = False
        Me.SubValorGira_Ventas.UnboundExpression = "[baseFijaIncentivos]*[pesoPorcentual_Ventas]*[SubPesoPorcentualGira_Ventas]"
        Me.SubValorGira_Ventas.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        '
        'layoutViewField_LayoutViewColumn2
        '
        Me.layoutViewField_LayoutViewColumn2.EditorPreferredWidth = 73
        Me.layoutViewField_LayoutViewColumn2.Location = New System.Drawing.Point(467, 159)
        Me.layoutViewField_LayoutViewColumn2.Name = "layoutViewField_LayoutViewColumn2"
        Me.layoutViewField_LayoutViewColumn2.Size = New System.Drawing.Size(212, 32)
        Me.layoutViewField_LayoutViewColumn2.TextSize = New System.Drawing.Size(130, 13)
        '
        'SubValorConsueloSede_Ventas
        '
        Me.SubValorConsueloSede_Ventas.Caption = "---> Consuelo Base"
        Me.SubValorConsueloSede_Ventas.CustomizationCaption = "Consuelo Base"
        Me.SubValorConsueloSede_Ventas.DisplayFormat.FormatString = "c1"
        Me.SubValorConsueloSede_Ventas.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SubValorConsueloSede_Ventas.FieldName = "SubValorConsueloSede_Ventas"
        Me.SubValorConsueloSede_Ventas.GroupFormat.FormatString = "c1"
        Me.SubValorConsueloSede_Ventas.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SubValorConsueloSede_Ventas.LayoutViewField = Me.layoutViewField_LayoutViewColumn3
        Me.SubValorConsueloSede_Ventas.Name = "SubValorConsueloSede_Ventas"
        Me.SubValorConsueloSede_Ventas.OptionsColumn.AllowEdit = False
        Me.SubValorConsueloSede_Ventas.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.SubValorConsueloSede_Ventas.OptionsFilter.AllowFilter = False
        Me.SubValorConsueloSede_Ventas.UnboundExpression = "[baseFijaIncentivos]*[pesoPorcentual_Ventas]*[SubPesoPorcentualConsueloSede_Vent" &
    "as]"
        Me.SubValorConsueloSede_Ventas.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        '
        'layoutViewField_LayoutViewColumn3
        '
        Me.layoutViewField_LayoutViewColumn3.EditorPreferredWidth = 73
        Me.layoutViewField_LayoutViewColumn3.Location = New System.Drawing.Point(467, 226)
        Me.layoutViewField_LayoutViewColumn3.Name = "layoutViewField_LayoutViewColumn3"
        Me.layoutViewField_LayoutViewColumn3.Size = New System.Drawing.Size(212, 32)
        Me.layoutViewField_LayoutViewColumn3.TextSize = New System.Drawing.Size(130, 13)
        '
        'SubValorConsueloGira_Ventas
        '
        Me.SubValorConsueloGira_Ventas.Caption = "---> Consuelo Gira"
        Me.SubValorConsueloGira_Ventas.CustomizationCaption = "Consuelo Gira"
        Me.SubValorConsueloGira_Ventas.DisplayFormat.FormatString = "c1"
        Me.SubValorConsueloGira_Ventas.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SubValorConsueloGira_Ventas.FieldName = "SubValorConsueloGira_Ventas"
        Me.SubValorConsueloGira_Ventas.GroupFormat.FormatString = "c1"
        Me.SubValorConsueloGira_Ventas.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SubValorConsueloGira_Ventas.LayoutViewField = Me.layoutViewField_LayoutViewColumn1_1
        Me.SubValorConsueloGira_Ventas.Name = "SubValorConsueloGira_Ventas"
        Me.SubValorConsueloGira_Ventas.OptionsColumn.AllowEdit = False
        Me.SubValorConsueloGira_Ventas.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.SubValorConsueloGira_Ventas.OptionsFilter.AllowFilter = False
        Me.SubValorConsueloGira_Ventas.UnboundExpression = "[baseFijaIncentivos]*[pesoPorcentual_Ventas]*[SubPesoPorcentualConsueloGira_Vent" &
    "as]"
        Me.SubValorConsueloGira_Ventas.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        '
        'layoutViewField_LayoutViewColumn1_1
        '
        Me.layoutViewField_LayoutViewColumn1_1.EditorPreferredWidth = 73
        Me.layoutViewField_LayoutViewColumn1_1.Location = New System.Drawing.Point(467, 258)
        Me.layoutViewField_LayoutViewColumn1_1.Name = "layoutViewField_LayoutViewColumn1_1"
        Me.layoutViewField_LayoutViewColumn1_1.Size = New System.Drawing.Size(212, 32)
        Me.layoutViewField_LayoutViewColumn1_1.TextSize = New System.Drawing.Size(130, 13)
        '
        'SubValorConsueloRX
        '
        Me.SubValorConsueloRX.Caption = "---> Consuelo RX"
        Me.SubValorConsueloRX.CustomizationCaption = "Consuelo RX"
        Me.SubValorConsueloRX.DisplayFormat.FormatString = "c1"
        Me.SubValorConsueloRX.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SubValorConsueloRX.FieldName = "SubValorConsueloRX"
        Me.SubValorConsueloRX.GroupFormat.FormatString = "c1"
        Me.SubValorConsueloRX.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SubValorConsueloRX.LayoutViewField = Me.layoutViewField_LayoutViewColumn1_3
        Me.SubValorConsueloRX.Name = "SubValorConsueloRX"
        Me.SubValorConsueloRX.OptionsColumn.AllowEdit = False
        Me.SubValorConsueloRX.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.SubValorConsueloRX.OptionsFilter.AllowFilter = False
        Me.SubValorConsueloRX.UnboundExpression = "[baseFijaIncentivos]*[pesoPorcentual_RX]*[SubPesoPorcentualConsueloRX]"
        Me.SubValorConsueloRX.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        '
        'layoutViewField_LayoutViewColumn1_3
        '
        Me.layoutViewField_LayoutViewColumn1_3.EditorPreferredWidth = 75
        Me.layoutViewField_LayoutViewColumn1_3.Location = New System.Drawing.Point(467, 322)
        Me.layoutViewField_LayoutViewColumn1_3.Name = "layoutViewField_LayoutViewColumn1_3"
        Me.layoutViewField_LayoutViewColumn1_3.Size = New System.Drawing.Size(214, 26)
        Me.layoutViewField_LayoutViewColumn1_3.TextSize = New System.Drawing.Size(130, 13)
        '
        'SubValorConsueloMDO
        '
        Me.SubValorConsueloMDO.Caption = "---> Consuelo MDO"
        Me.SubValorConsueloMDO.CustomizationCaption = "Consuelo MDO"
        Me.SubValorConsueloMDO.DisplayFormat.FormatString = "c1"
        Me.SubValorConsueloMDO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SubValorConsueloMDO.FieldName = "SubValorConsueloMDO"
        Me.SubValorConsueloMDO.GroupFormat.FormatString = "c1"
        Me.SubValorConsueloMDO.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SubValorConsueloMDO.LayoutViewField = Me.layoutViewField_LayoutViewColumn2_3
        Me.SubValorConsueloMDO.MinWidth = 25
        Me.SubValorConsueloMDO.Name = "SubValorConsueloMDO"
        Me.SubValorConsueloMDO.OptionsColumn.AllowEdit = False
        Me.SubValorConsueloMDO.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.SubValorConsueloMDO.OptionsFilter.AllowFilter = False
        Me.SubValorConsueloMDO.UnboundExpression = "[baseFijaIncentivos] * [pesoPorcentual_MDO] * [SubPesoPorcentualConsueloMDO]"
        Me.SubValorConsueloMDO.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.SubValorConsueloMDO.Width = 94
        '
        'layoutViewField_LayoutViewColumn2_3
        '
        Me.layoutViewField_LayoutViewColumn2_3.EditorPreferredWidth = 74
        Me.layoutViewField_LayoutViewColumn2_3.Location = New System.Drawing.Point(466, 402)
        Me.layoutViewField_LayoutViewColumn2_3.Name = "layoutViewField_LayoutViewColumn2_3"
        Me.layoutViewField_LayoutViewColumn2_3.Size = New System.Drawing.Size(213, 26)
        Me.layoutViewField_LayoutViewColumn2_3.TextSize = New System.Drawing.Size(130, 13)
        '
        'LayoutViewCard1
        '
        Me.LayoutViewCard1.CustomizationFormText = "TemplateCard"
        Me.LayoutViewCard1.HeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
    End Sub

End Class
