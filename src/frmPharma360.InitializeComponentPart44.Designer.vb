Partial Public Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart44()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPharma360))
        Dim PivotGridStyleFormatCondition3 As DevExpress.XtraPivotGrid.PivotGridStyleFormatCondition = New DevExpress.XtraPivotGrid.PivotGridStyleFormatCondition()
        '
        'SplitContainerControl5.Panel1
        '
        Me.SplitContainerControl5.Panel1.Controls.Add(Me.btnProcesaResultadosDefinitivosDistribucionaPlan)
        Me.SplitContainerControl5.Panel1.Text = "Panel1"
        '
        'SplitContainerControl5.Panel2
        '
        Me.SplitContainerControl5.Panel2.Controls.Add(Me.SplitContainerControl6)
        Me.SplitContainerControl5.Panel2.Text = "Panel2"
        Me.SplitContainerControl5.Size = New System.Drawing.Size(1628, 754)
        Me.SplitContainerControl5.SplitterPosition = 156
        Me.SplitContainerControl5.TabIndex = 119
        Me.SplitContainerControl5.Text = "SplitContainerControl5"
        '
        'ToggleSwitchModalidadCargaPresupuesto
        '
        Me.ToggleSwitchModalidadCargaPresupuesto.Location = New System.Drawing.Point(12, 535)
        Me.ToggleSwitchModalidadCargaPresupuesto.Margin = New System.Windows.Forms.Padding(2)
        Me.ToggleSwitchModalidadCargaPresupuesto.Name = "ToggleSwitchModalidadCargaPresupuesto"
        Me.ToggleSwitchModalidadCargaPresupuesto.Properties.OffText = "Incremental"
        Me.ToggleSwitchModalidadCargaPresupuesto.Properties.OnText = "Total"
        Me.ToggleSwitchModalidadCargaPresupuesto.Size = New System.Drawing.Size(133, 24)
        Me.ToggleSwitchModalidadCargaPresupuesto.TabIndex = 95
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label2.Location = New System.Drawing.Point(38, 440)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(81, 26)
        Me.Label2.TabIndex = 62
        Me.Label2.Text = "Grabar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Presupuesto"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnRefrescarAplicacionSP_DistribuirPresupuesto
        '
        Me.btnRefrescarAplicacionSP_DistribuirPresupuesto.Image = CType(resources.GetObject("btnRefrescarAplicacionSP_DistribuirPresupuesto.Image"), System.Drawing.Image)
        Me.btnRefrescarAplicacionSP_DistribuirPresupuesto.Location = New System.Drawing.Point(48, 139)
        Me.btnRefrescarAplicacionSP_DistribuirPresupuesto.Name = "btnRefrescarAplicacionSP_DistribuirPresupuesto"
        Me.btnRefrescarAplicacionSP_DistribuirPresupuesto.Size = New System.Drawing.Size(60, 57)
        Me.btnRefrescarAplicacionSP_DistribuirPresupuesto.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.btnRefrescarAplicacionSP_DistribuirPresupuesto, "Refrescar")
        Me.btnRefrescarAplicacionSP_DistribuirPresupuesto.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label35.Location = New System.Drawing.Point(38, 103)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(81, 26)
        Me.Label35.TabIndex = 60
        Me.Label35.Text = "Previsualizar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Presupuesto"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnProcesaResultadosDefinitivosDistribucionaPlan
        '
        Me.btnProcesaResultadosDefinitivosDistribucionaPlan.Image = CType(resources.GetObject("btnProcesaResultadosDefinitivosDistribucionaPlan.Image"), System.Drawing.Image)
        Me.btnProcesaResultadosDefinitivosDistribucionaPlan.Location = New System.Drawing.Point(48, 473)
        Me.btnProcesaResultadosDefinitivosDistribucionaPlan.Name = "btnProcesaResultadosDefinitivosDistribucionaPlan"
        Me.btnProcesaResultadosDefinitivosDistribucionaPlan.Size = New System.Drawing.Size(60, 57)
        Me.btnProcesaResultadosDefinitivosDistribucionaPlan.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.btnProcesaResultadosDefinitivosDistribucionaPlan, "Cargar Información Plan Ventas todo el Año")
        Me.btnProcesaResultadosDefinitivosDistribucionaPlan.UseVisualStyleBackColor = True
        '
        'SplitContainerControl6
        '
        Me.SplitContainerControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl6.Horizontal = False
        Me.SplitContainerControl6.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl6.Name = "SplitContainerControl6"
        '
        'SplitContainerControl6.Panel1
        '
        Me.SplitContainerControl6.Panel1.Controls.Add(Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_SP_DistribuirPresupuesto)
        Me.SplitContainerControl6.Panel1.MinSize = 55
        Me.SplitContainerControl6.Panel1.Text = "Panel1"
        '
        'SplitContainerControl6.Panel2
        '
        Me.SplitContainerControl6.Panel2.Controls.Add(Me.PivotGridControl_SP_DistribuirPresupuesto_ResultadosAplicar)
        Me.SplitContainerControl6.Panel2.Text = "Panel2"
        Me.SplitContainerControl6.Size = New System.Drawing.Size(1466, 754)
        Me.SplitContainerControl6.SplitterPosition = 59
        Me.SplitContainerControl6.TabIndex = 0
        Me.SplitContainerControl6.Text = "SplitContainerControl6"
        '
        'UserControlRecuperaryGrabarPlantillaCubosInformacion_SP_DistribuirPresupuesto
        '
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_SP_DistribuirPresupuesto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_SP_DistribuirPresupuesto.Location = New System.Drawing.Point(459, 0)
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_SP_DistribuirPresupuesto.Margin = New System.Windows.Forms.Padding(4)
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_SP_DistribuirPresupuesto.Name = "UserControlRecuperaryGrabarPlantillaCubosInformacion_SP_DistribuirPresupuesto"
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_SP_DistribuirPresupuesto.Size = New System.Drawing.Size(750, 62)
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_SP_DistribuirPresupuesto.TabIndex = 111
        '
        'PivotGridControl_SP_DistribuirPresupuesto_ResultadosAplicar
        '
        Me.PivotGridControl_SP_DistribuirPresupuesto_ResultadosAplicar.DataSource = Me.VAPPaplicacionporcentajesdistribucionBindingSource
        Me.PivotGridControl_SP_DistribuirPresupuesto_ResultadosAplicar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PivotGridControl_SP_DistribuirPresupuesto_ResultadosAplicar.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.fieldGeneracionPresupuesto_TipoPlan, Me.fieldGeneracionPresupuesto_ClienteDistribuidor, Me.PivotGridField14, Me.PivotGridField15, Me.fieldGeneracionPresupuesto_Distrito, Me.fieldGeneracionPresupuesto_Provincia, Me.fieldGeneracionPresupuesto_Poblacion, Me.fieldGeneracionPresupuesto_Item, Me.PivotGridField1, Me.PivotGridField11, Me.PivotGridField12, Me.PivotGridField13, Me.fieldGeneracionPresupuesto_Anio, Me.fieldGeneracionPresupuesto_Mes, Me.fieldGeneracionPresupuesto_CodItem, Me.fieldGeneracionPresupuesto_CodProducto, Me.fieldGeneracionPresupuesto_CodClidistrib, Me.fieldGeneracionPresupuesto_CodPoblacion, Me.fieldGeneracionPresupuesto_CodLinea, Me.fieldGeneracionPresupuesto_Linea, Me.fieldGeneracionPresupuesto_Region, Me.fieldGeneracionPresupuesto_Unidades, Me.fieldGeneracionPresupuesto_Valores, Me.fieldGeneracionPresupuesto_presupuesto_costo_ventas, Me.fieldGeneracionPresupuesto_UnidadesPorcentaje, Me.fieldGeneracionPresupuesto_ValoresPorcentaje, Me.fieldGeneracionPresupuesto_UnidadesAnt, Me.fieldGeneracionPresupuesto_Valoresant, Me.fieldGeneracionPresupuesto_NUR})
        PivotGridStyleFormatCondition3.Appearance.Options.UseBackColor = True
        PivotGridStyleFormatCondition3.Condition = DevExpress.XtraGrid.FormatConditionEnum.Expression
        PivotGridStyleFormatCondition3.Expression = "[Unidades] <= [Unidades_ANIO_N_1]"
        PivotGridStyleFormatCondition3.Field = Me.fieldGeneracionPresupuesto_Unidades
        PivotGridStyleFormatCondition3.FieldName = "fieldGeneracionPresupuesto_Unidades"
        Me.PivotGridControl_SP_DistribuirPresupuesto_ResultadosAplicar.FormatConditions.AddRange(New DevExpress.XtraPivotGrid.PivotGridStyleFormatCondition() {PivotGridStyleFormatCondition3})
        Me.PivotGridControl_SP_DistribuirPresupuesto_ResultadosAplicar.Location = New System.Drawing.Point(0, 0)
        Me.PivotGridControl_SP_DistribuirPresupuesto_ResultadosAplicar.Name = "PivotGridControl_SP_DistribuirPresupuesto_ResultadosAplicar"
        Me.PivotGridControl_SP_DistribuirPresupuesto_ResultadosAplicar.OptionsCustomization.AllowFilter = False
        Me.PivotGridControl_SP_DistribuirPresupuesto_ResultadosAplicar.OptionsData.AutoExpandGroups = DevExpress.Utils.DefaultBoolean.[True]
        Me.PivotGridControl_SP_DistribuirPresupuesto_ResultadosAplicar.OptionsData.DataProcessingEngine = DevExpress.XtraPivotGrid.PivotDataProcessingEngine.Optimized
        Me.PivotGridControl_SP_DistribuirPresupuesto_ResultadosAplicar.Size = New System.Drawing.Size(1466, 689)
        Me.PivotGridControl_SP_DistribuirPresupuesto_ResultadosAplicar.TabIndex = 60
        '
        'VAPPaplicacionporcentajesdistribucionBindingSource
        '
        Me.VAPPaplicacionporcentajesdistribucionBindingSource.DataMember = "v_APP_aplicacion_porcentajes_distribucion"
        Me.VAPPaplicacionporcentajesdistribucionBindingSource.DataSource = Me.DS_v_APP_aplicacion_porcentajes_distribucion
        '
        'DS_v_APP_aplicacion_porcentajes_distribucion
        '
        Me.DS_v_APP_aplicacion_porcentajes_distribucion.DataSetName = "DS_v_APP_aplicacion_porcentajes_distribucion"
        Me.DS_v_APP_aplicacion_porcentajes_distribucion.EnforceConstraints = False
        Me.DS_v_APP_aplicacion_porcentajes_distribucion.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'fieldGeneracionPresupuesto_TipoPlan
        '
        Me.fieldGeneracionPresupuesto_TipoPlan.Appearance.Cell.ForeColor = System.Drawing.Color.DarkRed
        Me.fieldGeneracionPresupuesto_TipoPlan.Appearance.Cell.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_TipoPlan.Appearance.CellTotal.ForeColor = System.Drawing.Color.DarkRed
        Me.fieldGeneracionPresupuesto_TipoPlan.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_TipoPlan.Appearance.Header.ForeColor = System.Drawing.Color.DarkRed
        Me.fieldGeneracionPresupuesto_TipoPlan.Appearance.Header.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_TipoPlan.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldGeneracionPresupuesto_TipoPlan.AreaIndex = 0
        Me.fieldGeneracionPresupuesto_TipoPlan.Caption = "Tipo Plan"
        Me.fieldGeneracionPresupuesto_TipoPlan.DisplayFolder = "Tipo plan"
        Me.fieldGeneracionPresupuesto_TipoPlan.FieldName = "plan"
        Me.fieldGeneracionPresupuesto_TipoPlan.Name = "fieldGeneracionPresupuesto_TipoPlan"
        Me.fieldGeneracionPresupuesto_TipoPlan.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_TipoPlan.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_TipoPlan.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        '
        'fieldGeneracionPresupuesto_ClienteDistribuidor
        '
        Me.fieldGeneracionPresupuesto_ClienteDistribuidor.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldGeneracionPresupuesto_ClienteDistribuidor.Appearance.Cell.ForeColor = System.Drawing.Color.OrangeRed
        Me.fieldGeneracionPresupuesto_ClienteDistribuidor.Appearance.Cell.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_ClienteDistribuidor.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.OrangeRed
        Me.fieldGeneracionPresupuesto_ClienteDistribuidor.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_ClienteDistribuidor.Appearance.CellTotal.ForeColor = System.Drawing.Color.OrangeRed
        Me.fieldGeneracionPresupuesto_ClienteDistribuidor.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_ClienteDistribuidor.Appearance.Header.ForeColor = System.Drawing.Color.OrangeRed
        Me.fieldGeneracionPresupuesto_ClienteDistribuidor.Appearance.Header.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_ClienteDistribuidor.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.OrangeRed
        Me.fieldGeneracionPresupuesto_ClienteDistribuidor.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_ClienteDistribuidor.Appearance.ValueTotal.ForeColor = System.Drawing.Color.OrangeRed
        Me.fieldGeneracionPresupuesto_ClienteDistribuidor.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_ClienteDistribuidor.AreaIndex = 13
        Me.fieldGeneracionPresupuesto_ClienteDistribuidor.Caption = "Cliente/Distribuidor"
        Me.fieldGeneracionPresupuesto_ClienteDistribuidor.DisplayFolder = "Cliente/Distribuidor"
        Me.fieldGeneracionPresupuesto_ClienteDistribuidor.FieldName = "clidistri"
        Me.fieldGeneracionPresupuesto_ClienteDistribuidor.Name = "fieldGeneracionPresupuesto_ClienteDistribuidor"
        Me.fieldGeneracionPresupuesto_ClienteDistribuidor.Options.AllowEdit = False
        Me.fieldGeneracionPresupuesto_ClienteDistribuidor.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_ClienteDistribuidor.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_ClienteDistribuidor.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.fieldGeneracionPresupuesto_ClienteDistribuidor.Width = 200
        '
        'PivotGridField14
        '
        Me.PivotGridField14.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField14.Appearance.Cell.ForeColor = System.Drawing.Color.OrangeRed
        Me.PivotGridField14.Appearance.Cell.Options.UseForeColor = True
        Me.PivotGridField14.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.OrangeRed
        Me.PivotGridField14.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.PivotGridField14.Appearance.CellTotal.ForeColor = System.Drawing.Color.OrangeRed
        Me.PivotGridField14.Appearance.CellTotal.Options.UseForeColor = True
        Me.PivotGridField14.Appearance.Header.ForeColor = System.Drawing.Color.OrangeRed
        Me.PivotGridField14.Appearance.Header.Options.UseForeColor = True
        Me.PivotGridField14.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.OrangeRed
        Me.PivotGridField14.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.PivotGridField14.Appearance.ValueTotal.ForeColor = System.Drawing.Color.OrangeRed
        Me.PivotGridField14.Appearance.ValueTotal.Options.UseForeColor = True
        Me.PivotGridField14.AreaIndex = 14
        Me.PivotGridField14.Caption = "Categoría Cliente"
        Me.PivotGridField14.DisplayFolder = "Cliente/Distribuidor"
        Me.PivotGridField14.FieldName = "categoria_clidistri"
        Me.PivotGridField14.Name = "PivotGridField14"
        Me.PivotGridField14.Options.AllowEdit = False
        Me.PivotGridField14.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.PivotGridField14.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.PivotGridField14.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        '
        'PivotGridField15
        '
        Me.PivotGridField15.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField15.Appearance.Cell.ForeColor = System.Drawing.Color.OrangeRed
        Me.PivotGridField15.Appearance.Cell.Options.UseForeColor = True
        Me.PivotGridField15.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.OrangeRed
        Me.PivotGridField15.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.PivotGridField15.Appearance.CellTotal.ForeColor = System.Drawing.Color.OrangeRed
        Me.PivotGridField15.Appearance.CellTotal.Options.UseForeColor = True
        Me.PivotGridField15.Appearance.Header.ForeColor = System.Drawing.Color.OrangeRed
        Me.PivotGridField15.Appearance.Header.Options.UseForeColor = True
        Me.PivotGridField15.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.OrangeRed
        Me.PivotGridField15.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.PivotGridField15.Appearance.ValueTotal.ForeColor = System.Drawing.Color.OrangeRed
        Me.PivotGridField15.Appearance.ValueTotal.Options.UseForeColor = True
        Me.PivotGridField15.AreaIndex = 15
        Me.PivotGridField15.Caption = "Grupo Cliente"
        Me.PivotGridField15.DisplayFolder = "Cliente/Distribuidor"
        Me.PivotGridField15.FieldName = "grupo_clidistri"
        Me.PivotGridField15.Name = "PivotGridField15"
        Me.PivotGridField15.Options.AllowEdit = False
        Me.PivotGridField15.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.PivotGridField15.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.PivotGridField15.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        '
        'fieldGeneracionPresupuesto_Distrito
        '
        Me.fieldGeneracionPresupuesto_Distrito.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldGeneracionPresupuesto_Distrito.Appearance.Cell.ForeColor = System.Drawing.Color.DarkGreen
        Me.fieldGeneracionPresupuesto_Distrito.Appearance.Cell.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Distrito.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.fieldGeneracionPresupuesto_Distrito.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Distrito.Appearance.CellTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.fieldGeneracionPresupuesto_Distrito.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Distrito.Appearance.Header.ForeColor = System.Drawing.Color.DarkGreen
        Me.fieldGeneracionPresupuesto_Distrito.Appearance.Header.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Distrito.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.fieldGeneracionPresupuesto_Distrito.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Distrito.Appearance.ValueTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.fieldGeneracionPresupuesto_Distrito.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Distrito.AreaIndex = 9
        Me.fieldGeneracionPresupuesto_Distrito.Caption = "Distrito"
        Me.fieldGeneracionPresupuesto_Distrito.DisplayFolder = "Regional"
        Me.fieldGeneracionPresupuesto_Distrito.FieldName = "distrito"
        Me.fieldGeneracionPresupuesto_Distrito.Name = "fieldGeneracionPresupuesto_Distrito"
        Me.fieldGeneracionPresupuesto_Distrito.Options.AllowEdit = False
        Me.fieldGeneracionPresupuesto_Distrito.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_Distrito.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_Distrito.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        '
        'fieldGeneracionPresupuesto_Provincia
        '
        Me.fieldGeneracionPresupuesto_Provincia.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldGeneracionPresupuesto_Provincia.Appearance.Cell.ForeColor = System.Drawing.Color.DarkGreen
        Me.fieldGeneracionPresupuesto_Provincia.Appearance.Cell.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Provincia.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.fieldGeneracionPresupuesto_Provincia.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Provincia.Appearance.CellTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.fieldGeneracionPresupuesto_Provincia.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Provincia.Appearance.Header.ForeColor = System.Drawing.Color.DarkGreen
        Me.fieldGeneracionPresupuesto_Provincia.Appearance.Header.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Provincia.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.fieldGeneracionPresupuesto_Provincia.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Provincia.Appearance.ValueTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.fieldGeneracionPresupuesto_Provincia.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Provincia.AreaIndex = 11
        Me.fieldGeneracionPresupuesto_Provincia.Caption = "Provincia"
        Me.fieldGeneracionPresupuesto_Provincia.DisplayFolder = "Regional"
        Me.fieldGeneracionPresupuesto_Provincia.FieldName = "provincia"
        Me.fieldGeneracionPresupuesto_Provincia.Name = "fieldGeneracionPresupuesto_Provincia"
        Me.fieldGeneracionPresupuesto_Provincia.Options.AllowEdit = False
        Me.fieldGeneracionPresupuesto_Provincia.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_Provincia.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_Provincia.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        '
        'fieldGeneracionPresupuesto_Poblacion
        '
        Me.fieldGeneracionPresupuesto_Poblacion.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldGeneracionPresupuesto_Poblacion.Appearance.Cell.ForeColor = System.Drawing.Color.DarkGreen
        Me.fieldGeneracionPresupuesto_Poblacion.Appearance.Cell.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Poblacion.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.fieldGeneracionPresupuesto_Poblacion.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Poblacion.Appearance.CellTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.fieldGeneracionPresupuesto_Poblacion.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Poblacion.Appearance.Header.ForeColor = System.Drawing.Color.DarkGreen
        Me.fieldGeneracionPresupuesto_Poblacion.Appearance.Header.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Poblacion.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.fieldGeneracionPresupuesto_Poblacion.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Poblacion.Appearance.ValueTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.fieldGeneracionPresupuesto_Poblacion.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Poblacion.AreaIndex = 12
        Me.fieldGeneracionPresupuesto_Poblacion.Caption = "Población"
        Me.fieldGeneracionPresupuesto_Poblacion.DisplayFolder = "Regional"
        Me.fieldGeneracionPresupuesto_Poblacion.FieldName = "poblacion"
        Me.fieldGeneracionPresupuesto_Poblacion.Name = "fieldGeneracionPresupuesto_Poblacion"
        Me.fieldGeneracionPresupuesto_Poblacion.Options.AllowEdit = False
        Me.fieldGeneracionPresupuesto_Poblacion.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_Poblacion.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_Poblacion.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.fieldGeneracionPresupuesto_Poblacion.Width = 200
        '
        'fieldGeneracionPresupuesto_Item
        '
        Me.fieldGeneracionPresupuesto_Item.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldGeneracionPresupuesto_Item.Appearance.Cell.ForeColor = System.Drawing.Color.Indigo
        Me.fieldGeneracionPresupuesto_Item.Appearance.Cell.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Item.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldGeneracionPresupuesto_Item.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Item.Appearance.CellTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldGeneracionPresupuesto_Item.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Item.Appearance.Header.ForeColor = System.Drawing.Color.Indigo
        Me.fieldGeneracionPresupuesto_Item.Appearance.Header.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Item.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldGeneracionPresupuesto_Item.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Item.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldGeneracionPresupuesto_Item.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Item.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldGeneracionPresupuesto_Item.AreaIndex = 2
        Me.fieldGeneracionPresupuesto_Item.Caption = "Ítem"
        Me.fieldGeneracionPresupuesto_Item.DisplayFolder = "Ítem"
        Me.fieldGeneracionPresupuesto_Item.FieldName = "item"
        Me.fieldGeneracionPresupuesto_Item.Name = "fieldGeneracionPresupuesto_Item"
        Me.fieldGeneracionPresupuesto_Item.Options.AllowEdit = False
        Me.fieldGeneracionPresupuesto_Item.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_Item.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_Item.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.fieldGeneracionPresupuesto_Item.Width = 200
        '
        'PivotGridField1
        '
        Me.PivotGridField1.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField1.Appearance.Cell.ForeColor = System.Drawing.Color.Indigo
        Me.PivotGridField1.Appearance.Cell.Options.UseForeColor = True
        Me.PivotGridField1.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.PivotGridField1.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.PivotGridField1.Appearance.CellTotal.ForeColor = System.Drawing.Color.Indigo
        Me.PivotGridField1.Appearance.CellTotal.Options.UseForeColor = True
        Me.PivotGridField1.Appearance.Header.ForeColor = System.Drawing.Color.Indigo
        Me.PivotGridField1.Appearance.Header.Options.UseForeColor = True
        Me.PivotGridField1.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.PivotGridField1.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.PivotGridField1.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Indigo
        Me.PivotGridField1.Appearance.ValueTotal.Options.UseForeColor = True
        Me.PivotGridField1.AreaIndex = 5
        Me.PivotGridField1.Caption = "Producto"
        Me.PivotGridField1.DisplayFolder = "Ítem"
        Me.PivotGridField1.FieldName = "producto"
        Me.PivotGridField1.Name = "PivotGridField1"
        Me.PivotGridField1.Options.AllowEdit = False
        Me.PivotGridField1.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.PivotGridField1.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.PivotGridField1.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.PivotGridField1.Width = 144
        '
        'PivotGridField11
        '
        Me.PivotGridField11.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField11.Appearance.Cell.ForeColor = System.Drawing.Color.Indigo
        Me.PivotGridField11.Appearance.Cell.Options.UseForeColor = True
        Me.PivotGridField11.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.PivotGridField11.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.PivotGridField11.Appearance.CellTotal.ForeColor = System.Drawing.Color.Indigo
        Me.PivotGridField11.Appearance.CellTotal.Options.UseForeColor = True
        Me.PivotGridField11.Appearance.Header.ForeColor = System.Drawing.Color.Indigo
        Me.PivotGridField11.Appearance.Header.Options.UseForeColor = True
        Me.PivotGridField11.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.PivotGridField11.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.PivotGridField11.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Indigo
        Me.PivotGridField11.Appearance.ValueTotal.Options.UseForeColor = True
        Me.PivotGridField11.AreaIndex = 6
        Me.PivotGridField11.Caption = "Marca"
        Me.PivotGridField11.DisplayFolder = "Ítem"
        Me.PivotGridField11.FieldName = "marca"
        Me.PivotGridField11.Name = "PivotGridField11"
        Me.PivotGridField11.Options.AllowEdit = False
        Me.PivotGridField11.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.PivotGridField11.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.PivotGridField11.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        '
        'PivotGridField12
        '
        Me.PivotGridField12.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField12.Appearance.Cell.ForeColor = System.Drawing.Color.Indigo
        Me.PivotGridField12.Appearance.Cell.Options.UseForeColor = True
        Me.PivotGridField12.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.PivotGridField12.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.PivotGridField12.Appearance.CellTotal.ForeColor = System.Drawing.Color.Indigo
        Me.PivotGridField12.Appearance.CellTotal.Options.UseForeColor = True
        Me.PivotGridField12.Appearance.Header.ForeColor = System.Drawing.Color.Indigo
        Me.PivotGridField12.Appearance.Header.Options.UseForeColor = True
        Me.PivotGridField12.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.PivotGridField12.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.PivotGridField12.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Indigo
        Me.PivotGridField12.Appearance.ValueTotal.Options.UseForeColor = True
        Me.PivotGridField12.AreaIndex = 7
        Me.PivotGridField12.Caption = "Categoría"
        Me.PivotGridField12.DisplayFolder = "Ítem"
        Me.PivotGridField12.FieldName = "categoria"
        Me.PivotGridField12.Name = "PivotGridField12"
        Me.PivotGridField12.Options.AllowEdit = False
        Me.PivotGridField12.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.PivotGridField12.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.PivotGridField12.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        '
        'PivotGridField13
        '
        Me.PivotGridField13.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField13.Appearance.Cell.ForeColor = System.Drawing.Color.Indigo
        Me.PivotGridField13.Appearance.Cell.Options.UseForeColor = True
        Me.PivotGridField13.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.PivotGridField13.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.PivotGridField13.Appearance.CellTotal.ForeColor = System.Drawing.Color.Indigo
        Me.PivotGridField13.Appearance.CellTotal.Options.UseForeColor = True
        Me.PivotGridField13.Appearance.Header.ForeColor = System.Drawing.Color.Indigo
        Me.PivotGridField13.Appearance.Header.Options.UseForeColor = True
        Me.PivotGridField13.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.PivotGridField13.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.PivotGridField13.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Indigo
        Me.PivotGridField13.Appearance.ValueTotal.Options.UseForeColor = True
        Me.PivotGridField13.AreaIndex = 8
        Me.PivotGridField13.Caption = "Familia"
        Me.PivotGridField13.DisplayFolder = "Ítem"
        Me.PivotGridField13.FieldName = "familia1"
        Me.PivotGridField13.Name = "PivotGridField13"
        Me.PivotGridField13.Options.AllowEdit = False
        Me.PivotGridField13.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.PivotGridField13.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.PivotGridField13.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        '
        'fieldGeneracionPresupuesto_Anio
        '
        Me.fieldGeneracionPresupuesto_Anio.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldGeneracionPresupuesto_Anio.Appearance.Cell.ForeColor = System.Drawing.Color.DarkRed
        Me.fieldGeneracionPresupuesto_Anio.Appearance.Cell.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Anio.Appearance.CellTotal.ForeColor = System.Drawing.Color.DarkRed
        Me.fieldGeneracionPresupuesto_Anio.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Anio.Appearance.Header.ForeColor = System.Drawing.Color.DarkRed
        Me.fieldGeneracionPresupuesto_Anio.Appearance.Header.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Anio.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldGeneracionPresupuesto_Anio.AreaIndex = 1
        Me.fieldGeneracionPresupuesto_Anio.Caption = "Año"
        Me.fieldGeneracionPresupuesto_Anio.DisplayFolder = "Fecha"
        Me.fieldGeneracionPresupuesto_Anio.FieldName = "anio"
        Me.fieldGeneracionPresupuesto_Anio.Name = "fieldGeneracionPresupuesto_Anio"
        Me.fieldGeneracionPresupuesto_Anio.Options.AllowEdit = False
        Me.fieldGeneracionPresupuesto_Anio.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_Anio.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_Anio.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        '
        'fieldGeneracionPresupuesto_Mes
        '
        Me.fieldGeneracionPresupuesto_Mes.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldGeneracionPresupuesto_Mes.Appearance.Cell.ForeColor = System.Drawing.Color.DarkRed
        Me.fieldGeneracionPresupuesto_Mes.Appearance.Cell.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Mes.Appearance.CellTotal.ForeColor = System.Drawing.Color.DarkRed
        Me.fieldGeneracionPresupuesto_Mes.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Mes.Appearance.Header.ForeColor = System.Drawing.Color.DarkRed
        Me.fieldGeneracionPresupuesto_Mes.Appearance.Header.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Mes.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldGeneracionPresupuesto_Mes.AreaIndex = 0
        Me.fieldGeneracionPresupuesto_Mes.Caption = "Mes"
        Me.fieldGeneracionPresupuesto_Mes.DisplayFolder = "Fecha"
        Me.fieldGeneracionPresupuesto_Mes.FieldName = "fecha_ord"
        Me.fieldGeneracionPresupuesto_Mes.Name = "fieldGeneracionPresupuesto_Mes"
        Me.fieldGeneracionPresupuesto_Mes.Options.AllowEdit = False
        Me.fieldGeneracionPresupuesto_Mes.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_Mes.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_Mes.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.fieldGeneracionPresupuesto_Mes.ValueFormat.FormatString = "MMMM"
        Me.fieldGeneracionPresupuesto_Mes.ValueFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.fieldGeneracionPresupuesto_Mes.Width = 88
        '
        'fieldGeneracionPresupuesto_CodItem
        '
        Me.fieldGeneracionPresupuesto_CodItem.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldGeneracionPresupuesto_CodItem.AreaIndex = 2
        Me.fieldGeneracionPresupuesto_CodItem.Caption = "Cod Ítem"
        Me.fieldGeneracionPresupuesto_CodItem.DisplayFolder = "Línea - productos - items"
        Me.fieldGeneracionPresupuesto_CodItem.FieldName = "cod_item"
        Me.fieldGeneracionPresupuesto_CodItem.Name = "fieldGeneracionPresupuesto_CodItem"
        Me.fieldGeneracionPresupuesto_CodItem.Options.AllowEdit = False
        Me.fieldGeneracionPresupuesto_CodItem.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_CodItem.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_CodItem.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        '
        'fieldGeneracionPresupuesto_CodProducto
        '
        Me.fieldGeneracionPresupuesto_CodProducto.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldGeneracionPresupuesto_CodProducto.AreaIndex = 1
        Me.fieldGeneracionPresupuesto_CodProducto.Caption = "Cod Producto"
        Me.fieldGeneracionPresupuesto_CodProducto.DisplayFolder = "Línea - productos - items"
        Me.fieldGeneracionPresupuesto_CodProducto.FieldName = "cod_producto"
        Me.fieldGeneracionPresupuesto_CodProducto.Name = "fieldGeneracionPresupuesto_CodProducto"
        Me.fieldGeneracionPresupuesto_CodProducto.Options.AllowEdit = False
        Me.fieldGeneracionPresupuesto_CodProducto.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_CodProducto.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_CodProducto.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        '
        'fieldGeneracionPresupuesto_CodClidistrib
        '
        Me.fieldGeneracionPresupuesto_CodClidistrib.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldGeneracionPresupuesto_CodClidistrib.AreaIndex = 3
        Me.fieldGeneracionPresupuesto_CodClidistrib.Caption = "Cod Cliente/Distribuidor"
        Me.fieldGeneracionPresupuesto_CodClidistrib.DisplayFolder = "Cliente"
        Me.fieldGeneracionPresupuesto_CodClidistrib.FieldName = "cod_clidistri"
        Me.fieldGeneracionPresupuesto_CodClidistrib.Name = "fieldGeneracionPresupuesto_CodClidistrib"
        Me.fieldGeneracionPresupuesto_CodClidistrib.Options.AllowEdit = False
        Me.fieldGeneracionPresupuesto_CodClidistrib.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_CodClidistrib.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_CodClidistrib.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        '
        'fieldGeneracionPresupuesto_CodPoblacion
        '
        Me.fieldGeneracionPresupuesto_CodPoblacion.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldGeneracionPresupuesto_CodPoblacion.AreaIndex = 4
        Me.fieldGeneracionPresupuesto_CodPoblacion.Caption = "Cod Población"
        Me.fieldGeneracionPresupuesto_CodPoblacion.DisplayFolder = "Línea - productos - items"
        Me.fieldGeneracionPresupuesto_CodPoblacion.FieldName = "cod_pob"
        Me.fieldGeneracionPresupuesto_CodPoblacion.Name = "fieldGeneracionPresupuesto_CodPoblacion"
        Me.fieldGeneracionPresupuesto_CodPoblacion.Options.AllowEdit = False
        Me.fieldGeneracionPresupuesto_CodPoblacion.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_CodPoblacion.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_CodPoblacion.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        '
        'fieldGeneracionPresupuesto_CodLinea
        '
        Me.fieldGeneracionPresupuesto_CodLinea.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldGeneracionPresupuesto_CodLinea.AreaIndex = 0
        Me.fieldGeneracionPresupuesto_CodLinea.Caption = "Cod Línea"
        Me.fieldGeneracionPresupuesto_CodLinea.DisplayFolder = "Línea - productos - items"
        Me.fieldGeneracionPresupuesto_CodLinea.FieldName = "lin_cod"
        Me.fieldGeneracionPresupuesto_CodLinea.Name = "fieldGeneracionPresupuesto_CodLinea"
        Me.fieldGeneracionPresupuesto_CodLinea.Options.AllowEdit = False
        Me.fieldGeneracionPresupuesto_CodLinea.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_CodLinea.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_CodLinea.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        '
        'fieldGeneracionPresupuesto_Linea
        '
        Me.fieldGeneracionPresupuesto_Linea.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldGeneracionPresupuesto_Linea.Appearance.Cell.ForeColor = System.Drawing.Color.DarkRed
        Me.fieldGeneracionPresupuesto_Linea.Appearance.Cell.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Linea.Appearance.CellTotal.ForeColor = System.Drawing.Color.DarkRed
        Me.fieldGeneracionPresupuesto_Linea.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Linea.Appearance.Header.ForeColor = System.Drawing.Color.DarkRed
        Me.fieldGeneracionPresupuesto_Linea.Appearance.Header.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Linea.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldGeneracionPresupuesto_Linea.AreaIndex = 1
        Me.fieldGeneracionPresupuesto_Linea.Caption = "Línea"
        Me.fieldGeneracionPresupuesto_Linea.DisplayFolder = "Línea - productos - items"
        Me.fieldGeneracionPresupuesto_Linea.FieldName = "linea"
        Me.fieldGeneracionPresupuesto_Linea.Name = "fieldGeneracionPresupuesto_Linea"
        Me.fieldGeneracionPresupuesto_Linea.Options.AllowEdit = False
        Me.fieldGeneracionPresupuesto_Linea.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_Linea.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_Linea.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.fieldGeneracionPresupuesto_Linea.Width = 120
        '
        'fieldGeneracionPresupuesto_Region
        '
        Me.fieldGeneracionPresupuesto_Region.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldGeneracionPresupuesto_Region.Appearance.Cell.ForeColor = System.Drawing.Color.DarkGreen
        Me.fieldGeneracionPresupuesto_Region.Appearance.Cell.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Region.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.fieldGeneracionPresupuesto_Region.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Region.Appearance.CellTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.fieldGeneracionPresupuesto_Region.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Region.Appearance.Header.ForeColor = System.Drawing.Color.DarkGreen
        Me.fieldGeneracionPresupuesto_Region.Appearance.Header.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Region.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.fieldGeneracionPresupuesto_Region.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Region.Appearance.ValueTotal.ForeColor = System.Drawing.Color.DarkGreen
        Me.fieldGeneracionPresupuesto_Region.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Region.AreaIndex = 10
        Me.fieldGeneracionPresupuesto_Region.Caption = "Región"
        Me.fieldGeneracionPresupuesto_Region.DisplayFolder = "Regional"
        Me.fieldGeneracionPresupuesto_Region.FieldName = "region"
        Me.fieldGeneracionPresupuesto_Region.Name = "fieldGeneracionPresupuesto_Region"
        Me.fieldGeneracionPresupuesto_Region.Options.AllowEdit = False
        Me.fieldGeneracionPresupuesto_Region.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_Region.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldGeneracionPresupuesto_Region.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        '
        'fieldGeneracionPresupuesto_Valores
        '
        Me.fieldGeneracionPresupuesto_Valores.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldGeneracionPresupuesto_Valores.Appearance.CellTotal.ForeColor = System.Drawing.Color.Navy
        Me.fieldGeneracionPresupuesto_Valores.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Valores.Appearance.Header.ForeColor = System.Drawing.Color.Navy
        Me.fieldGeneracionPresupuesto_Valores.Appearance.Header.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Valores.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Navy
        Me.fieldGeneracionPresupuesto_Valores.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Valores.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Navy
        Me.fieldGeneracionPresupuesto_Valores.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldGeneracionPresupuesto_Valores.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldGeneracionPresupuesto_Valores.AreaIndex = 1
        Me.fieldGeneracionPresupuesto_Valores.Caption = "Presupuesto MTD($)"
        Me.fieldGeneracionPresupuesto_Valores.CellFormat.FormatString = "c0"
        Me.fieldGeneracionPresupuesto_Valores.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldGeneracionPresupuesto_Valores.DisplayFolder = "Medidas"
        Me.fieldGeneracionPresupuesto_Valores.FieldName = "valores"
        Me.fieldGeneracionPresupuesto_Valores.GrandTotalCellFormat.FormatString = "c0"
        Me.fieldGeneracionPresupuesto_Valores.GrandTotalCellFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.fieldGeneracionPresupuesto_Valores.Name = "fieldGeneracionPresupuesto_Valores"
        Me.fieldGeneracionPresupuesto_Valores.Options.AllowEdit = False
    End Sub

End Class
