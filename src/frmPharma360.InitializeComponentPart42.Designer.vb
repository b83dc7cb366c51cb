Partial Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart42()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPharma360))
        Dim ButtonImageOptions1 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem18 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem3 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem19 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem4 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression4 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Me.GroupControlGrabarInformacionForecastAccuracy.Controls.Add(Me.Label14)
        Me.GroupControlGrabarInformacionForecastAccuracy.Controls.Add(Me.Label10)
        Me.GroupControlGrabarInformacionForecastAccuracy.Controls.Add(Me.Label9)
        Me.GroupControlGrabarInformacionForecastAccuracy.Controls.Add(Me.btnVersionGrabaForecast)
        Me.GroupControlGrabarInformacionForecastAccuracy.Controls.Add(Me.RadioGroup_Forecast_FullAccuracy)
        Me.GroupControlGrabarInformacionForecastAccuracy.Controls.Add(Me.TextEdit_Forecast_intervalo_confianza)
        ButtonImageOptions1.Image = CType(resources.GetObject("ButtonImageOptions1.Image"), System.Drawing.Image)
        Me.GroupControlGrabarInformacionForecastAccuracy.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("ocultar", False, ButtonImageOptions1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.GroupControlGrabarInformacionForecastAccuracy.Location = New System.Drawing.Point(1059, 14)
        Me.GroupControlGrabarInformacionForecastAccuracy.Name = "GroupControlGrabarInformacionForecastAccuracy"
        Me.GroupControlGrabarInformacionForecastAccuracy.Size = New System.Drawing.Size(481, 180)
        Me.GroupControlGrabarInformacionForecastAccuracy.TabIndex = 129
        Me.GroupControlGrabarInformacionForecastAccuracy.Text = "Generar y grabar el modelo de forecast accuracy"
        Me.GroupControlGrabarInformacionForecastAccuracy.Visible = False
        '
        'TextBox_Forecast_Version
        '
        Me.TextBox_Forecast_Version.Location = New System.Drawing.Point(50, 123)
        Me.TextBox_Forecast_Version.MenuManager = Me.RibbonControl1
        Me.TextBox_Forecast_Version.Name = "TextBox_Forecast_Version"
        Me.TextBox_Forecast_Version.Properties.NullText = "Ingrese la versión del pronóstico"
        Me.TextBox_Forecast_Version.Size = New System.Drawing.Size(214, 20)
        Me.TextBox_Forecast_Version.TabIndex = 134
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.Location = New System.Drawing.Point(286, 41)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(48, 13)
        Me.Label14.TabIndex = 133
        Me.Label14.Text = "I.C (%)"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label10.Location = New System.Drawing.Point(50, 106)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(51, 13)
        Me.Label10.TabIndex = 131
        Me.Label10.Text = "Nombre"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label9.Location = New System.Drawing.Point(51, 38)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(119, 13)
        Me.Label9.TabIndex = 130
        Me.Label9.Text = "Método Forecasting"
        '
        'btnVersionGrabaForecast
        '
        Me.btnVersionGrabaForecast.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnVersionGrabaForecast.ImageOptions.SvgImage = CType(resources.GetObject("btnVersionGrabaForecast.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnVersionGrabaForecast.Location = New System.Drawing.Point(289, 100)
        Me.btnVersionGrabaForecast.Name = "btnVersionGrabaForecast"
        Me.btnVersionGrabaForecast.Size = New System.Drawing.Size(75, 66)
        SuperToolTip3.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem3.ImageOptions.Image = CType(resources.GetObject("resource.Image12"), System.Drawing.Image)
        ToolTipTitleItem3.Text = "<b>Generación de Versión de Forecast Accuracy (Sugerido)</b>"
        ToolTipItem18.LeftIndent = 6
        ToolTipItem18.Text = resources.GetString("ToolTipItem18.Text")
        ToolTipTitleItem4.LeftIndent = 6
        ToolTipTitleItem4.Text = "<b>Generación de Versión de Forecast Accuracy (Sugerido)</b>"
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem18)
        SuperToolTip3.Items.Add(ToolTipSeparatorItem3)
        SuperToolTip3.Items.Add(ToolTipTitleItem4)
        Me.btnVersionGrabaForecast.SuperTip = SuperToolTip3
        Me.btnVersionGrabaForecast.TabIndex = 125
        '
        'RadioGroup_Forecast_FullAccuracy
        '
        Me.RadioGroup_Forecast_FullAccuracy.EditValue = CType(0, Byte)
        Me.RadioGroup_Forecast_FullAccuracy.Location = New System.Drawing.Point(50, 55)
        Me.RadioGroup_Forecast_FullAccuracy.MenuManager = Me.RibbonControl1
        Me.RadioGroup_Forecast_FullAccuracy.Name = "RadioGroup_Forecast_FullAccuracy"
        Me.RadioGroup_Forecast_FullAccuracy.Properties.Columns = 2
        Me.RadioGroup_Forecast_FullAccuracy.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "Full accuracy", True, CType(1, Byte)), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Byte), "Not Full Accuracy", True, CType(0, Byte))})
        Me.RadioGroup_Forecast_FullAccuracy.Size = New System.Drawing.Size(214, 25)
        Me.RadioGroup_Forecast_FullAccuracy.TabIndex = 128
        '
        'TextEdit_Forecast_intervalo_confianza
        '
        Me.TextEdit_Forecast_intervalo_confianza.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TextEdit_Forecast_intervalo_confianza.Location = New System.Drawing.Point(286, 58)
        Me.TextEdit_Forecast_intervalo_confianza.MenuManager = Me.RibbonControl1
        Me.TextEdit_Forecast_intervalo_confianza.Name = "TextEdit_Forecast_intervalo_confianza"
        Me.TextEdit_Forecast_intervalo_confianza.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit_Forecast_intervalo_confianza.Properties.Appearance.Options.UseFont = True
        Me.TextEdit_Forecast_intervalo_confianza.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TextEdit_Forecast_intervalo_confianza.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.TextEdit_Forecast_intervalo_confianza.Size = New System.Drawing.Size(78, 22)
        Me.TextEdit_Forecast_intervalo_confianza.TabIndex = 129
        '
        'GroupBoxDistribucionPlan_MetodosProyeccion
        '
        Me.GroupBoxDistribucionPlan_MetodosProyeccion.Controls.Add(Me.btnProyectarPresupuestoyForecasting)
        Me.GroupBoxDistribucionPlan_MetodosProyeccion.Controls.Add(Me.RadioGroup_ForecastingDesagregacion)
        Me.GroupBoxDistribucionPlan_MetodosProyeccion.Controls.Add(Me.RadioGroup_ForecastingMetodo)
        Me.GroupBoxDistribucionPlan_MetodosProyeccion.Controls.Add(Me.RadioGroup_ForecastingPeriodo)
        Me.GroupBoxDistribucionPlan_MetodosProyeccion.Controls.Add(Me.Label12)
        Me.GroupBoxDistribucionPlan_MetodosProyeccion.Controls.Add(Me.Label11)
        Me.GroupBoxDistribucionPlan_MetodosProyeccion.Controls.Add(Me.Label8)
        Me.GroupBoxDistribucionPlan_MetodosProyeccion.Controls.Add(Me.Label3)
        Me.GroupBoxDistribucionPlan_MetodosProyeccion.Controls.Add(Me.cmbVersion_ForecastingCorteAuditoriaMercado)
        Me.GroupBoxDistribucionPlan_MetodosProyeccion.Location = New System.Drawing.Point(394, 14)
        Me.GroupBoxDistribucionPlan_MetodosProyeccion.Name = "GroupBoxDistribucionPlan_MetodosProyeccion"
        Me.GroupBoxDistribucionPlan_MetodosProyeccion.Padding = New System.Windows.Forms.Padding(1)
        Me.GroupBoxDistribucionPlan_MetodosProyeccion.Size = New System.Drawing.Size(647, 180)
        Me.GroupBoxDistribucionPlan_MetodosProyeccion.TabIndex = 84
        Me.GroupBoxDistribucionPlan_MetodosProyeccion.TabStop = False
        Me.GroupBoxDistribucionPlan_MetodosProyeccion.Text = "Métodos Proyección del presupuesto"
        '
        'btnProyectarPresupuestoyForecasting
        '
        Me.btnProyectarPresupuestoyForecasting.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnProyectarPresupuestoyForecasting.ImageOptions.SvgImage = CType(resources.GetObject("btnProyectarPresupuestoyForecasting.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnProyectarPresupuestoyForecasting.Location = New System.Drawing.Point(198, 111)
        Me.btnProyectarPresupuestoyForecasting.Name = "btnProyectarPresupuestoyForecasting"
        Me.btnProyectarPresupuestoyForecasting.Size = New System.Drawing.Size(71, 64)
        SuperToolTip4.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem5.ImageOptions.Image = CType(resources.GetObject("resource.Image13"), System.Drawing.Image)
        ToolTipTitleItem5.Text = "<b>Generar Presupuesto/Forecast Basado en el Método de Forecasting Seleccionado<" & _
    "/b>"
        ToolTipItem19.LeftIndent = 6
        ToolTipItem19.Text = resources.GetString("ToolTipItem19.Text")
        ToolTipTitleItem6.LeftIndent = 6
        ToolTipTitleItem6.Text = "<b>Generar Presupuesto/Forecast Basado en el Método de Forecasting Seleccionado<" & _
    "/b>"
        SuperToolTip4.Items.Add(ToolTipTitleItem5)
        SuperToolTip4.Items.Add(ToolTipItem19)
        SuperToolTip4.Items.Add(ToolTipSeparatorItem4)
        SuperToolTip4.Items.Add(ToolTipTitleItem6)
        Me.btnProyectarPresupuestoyForecasting.SuperTip = SuperToolTip4
        Me.btnProyectarPresupuestoyForecasting.TabIndex = 130
        '
        'RadioGroup_ForecastingDesagregacion
        '
        Me.RadioGroup_ForecastingDesagregacion.EditValue = "Segmento"
        Me.RadioGroup_ForecastingDesagregacion.Location = New System.Drawing.Point(451, 33)
        Me.RadioGroup_ForecastingDesagregacion.MenuManager = Me.RibbonControl1
        Me.RadioGroup_ForecastingDesagregacion.Name = "RadioGroup_ForecastingDesagregacion"
        Me.RadioGroup_ForecastingDesagregacion.Properties.Columns = 3
        Me.RadioGroup_ForecastingDesagregacion.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("Segmento", "Segmento", True, "Segmento"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Linea", "Linea", True, "Linea")})
        Me.RadioGroup_ForecastingDesagregacion.Size = New System.Drawing.Size(171, 25)
        Me.RadioGroup_ForecastingDesagregacion.TabIndex = 101
        '
        'RadioGroup_ForecastingMetodo
        '
        Me.RadioGroup_ForecastingMetodo.EditValue = "IE"
        Me.RadioGroup_ForecastingMetodo.Location = New System.Drawing.Point(14, 33)
        Me.RadioGroup_ForecastingMetodo.MenuManager = Me.RibbonControl1
        Me.RadioGroup_ForecastingMetodo.Name = "RadioGroup_ForecastingMetodo"
        Me.RadioGroup_ForecastingMetodo.Properties.Columns = 3
        Me.RadioGroup_ForecastingMetodo.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("IE", "I evolución", True, "IE"), New DevExpress.XtraEditors.Controls.RadioGroupItem("CREC_LAB", "+/- Crec LAB", True, "CREC_LAB"), New DevExpress.XtraEditors.Controls.RadioGroupItem("CREC_MDO", "+/- Crec MDO", True, "CREC_MDO")})
        Me.RadioGroup_ForecastingMetodo.Size = New System.Drawing.Size(414, 25)
        Me.RadioGroup_ForecastingMetodo.TabIndex = 100
        '
        'RadioGroup_ForecastingPeriodo
        '
        Me.RadioGroup_ForecastingPeriodo.EditValue = "MATvsMATant"
        Me.RadioGroup_ForecastingPeriodo.Location = New System.Drawing.Point(14, 81)
        Me.RadioGroup_ForecastingPeriodo.MenuManager = Me.RibbonControl1
        Me.RadioGroup_ForecastingPeriodo.Name = "RadioGroup_ForecastingPeriodo"
        Me.RadioGroup_ForecastingPeriodo.Properties.Columns = 4
        Me.RadioGroup_ForecastingPeriodo.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("MATvsMATant", "MAT vs MAT(ant)", True, "MATvsMATant"), New DevExpress.XtraEditors.Controls.RadioGroupItem("TRIvsTRIant", "TRI vs TRI(ant)", True, "TRIvsTRIant"), New DevExpress.XtraEditors.Controls.RadioGroupItem("MESvsMESant", "MES vs MES(ant)", True, "MESvsMESant"), New DevExpress.XtraEditors.Controls.RadioGroupItem("MESvsYTD", "MES vs YTD", True, "MESvsYTD")})
        Me.RadioGroup_ForecastingPeriodo.Size = New System.Drawing.Size(608, 25)
        Me.RadioGroup_ForecastingPeriodo.TabIndex = 99
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label12.Location = New System.Drawing.Point(488, 17)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(91, 13)
        Me.Label12.TabIndex = 98
        Me.Label12.Text = "Desagregación"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label11.Location = New System.Drawing.Point(287, 65)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 13)
        Me.Label11.TabIndex = 97
        Me.Label11.Text = "Periodos"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label8.Location = New System.Drawing.Point(162, 17)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(119, 13)
        Me.Label8.TabIndex = 96
        Me.Label8.Text = "Método Forecasting"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label3.Location = New System.Drawing.Point(11, 127)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(126, 13)
        Me.Label3.TabIndex = 95
        Me.Label3.Text = "Corte Audit. Mercado"
        '
        'cmbVersion_ForecastingCorteAuditoriaMercado
        '
        Me.cmbVersion_ForecastingCorteAuditoriaMercado.AccessibleDescription = "Combo Exclusion Items"
        Me.cmbVersion_ForecastingCorteAuditoriaMercado.AccessibleName = "Combo Exclusion Items"
        Me.cmbVersion_ForecastingCorteAuditoriaMercado.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmbVersion_ForecastingCorteAuditoriaMercado.ItemHeight = 15
        Me.cmbVersion_ForecastingCorteAuditoriaMercado.Items.AddRange(New Object() {"01-05-2024"})
        Me.cmbVersion_ForecastingCorteAuditoriaMercado.Location = New System.Drawing.Point(14, 143)
        Me.cmbVersion_ForecastingCorteAuditoriaMercado.Name = "cmbVersion_ForecastingCorteAuditoriaMercado"
        Me.cmbVersion_ForecastingCorteAuditoriaMercado.Size = New System.Drawing.Size(123, 23)
        Me.cmbVersion_ForecastingCorteAuditoriaMercado.TabIndex = 94
        '
        'btnRefrescaPlanNoDistribuido
        '
        Me.btnRefrescaPlanNoDistribuido.Image = CType(resources.GetObject("btnRefrescaPlanNoDistribuido.Image"), System.Drawing.Image)
        Me.btnRefrescaPlanNoDistribuido.Location = New System.Drawing.Point(220, 8)
        Me.btnRefrescaPlanNoDistribuido.Name = "btnRefrescaPlanNoDistribuido"
        Me.btnRefrescaPlanNoDistribuido.Size = New System.Drawing.Size(37, 33)
        Me.btnRefrescaPlanNoDistribuido.TabIndex = 80
        Me.btnRefrescaPlanNoDistribuido.UseVisualStyleBackColor = True
        '
        'GridControl_PresupuestoNoDistribuido
        '
        Me.GridControl_PresupuestoNoDistribuido.DataSource = Me.VAPPPLANVENTASSINDISTRIBUIRBindingSource
        Me.GridControl_PresupuestoNoDistribuido.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl_PresupuestoNoDistribuido.Location = New System.Drawing.Point(0, 0)
        Me.GridControl_PresupuestoNoDistribuido.MainView = Me.GridView_PresupuestoNoDistribuido
        Me.GridControl_PresupuestoNoDistribuido.Name = "GridControl_PresupuestoNoDistribuido"
        Me.GridControl_PresupuestoNoDistribuido.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemGridLookUpEdit8, Me.RepositoryItemCheckEdit1})
        Me.GridControl_PresupuestoNoDistribuido.Size = New System.Drawing.Size(1628, 547)
        Me.GridControl_PresupuestoNoDistribuido.TabIndex = 81
        Me.GridControl_PresupuestoNoDistribuido.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView_PresupuestoNoDistribuido})
        '
        'VAPPPLANVENTASSINDISTRIBUIRBindingSource
        '
        Me.VAPPPLANVENTASSINDISTRIBUIRBindingSource.DataMember = "V_APP_PLAN_VENTAS_SIN_DISTRIBUIR"
        Me.VAPPPLANVENTASSINDISTRIBUIRBindingSource.DataSource = Me.DS_V_APP_PLAN_VENTAS_SIN_DISTRIBUIR
        '
        'DS_V_APP_PLAN_VENTAS_SIN_DISTRIBUIR
        '
        Me.DS_V_APP_PLAN_VENTAS_SIN_DISTRIBUIR.DataSetName = "DS_V_APP_PLAN_VENTAS_SIN_DISTRIBUIR"
        Me.DS_V_APP_PLAN_VENTAS_SIN_DISTRIBUIR.EnforceConstraints = False
        Me.DS_V_APP_PLAN_VENTAS_SIN_DISTRIBUIR.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView_PresupuestoNoDistribuido
        '
        Me.GridView_PresupuestoNoDistribuido.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridView_PresupuestoNoDistribuido.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridView_PresupuestoNoDistribuido.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridView_PresupuestoNoDistribuido.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Black
        Me.GridView_PresupuestoNoDistribuido.Appearance.ColumnFilterButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridView_PresupuestoNoDistribuido.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView_PresupuestoNoDistribuido.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridView_PresupuestoNoDistribuido.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView_PresupuestoNoDistribuido.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Black
        Me.GridView_PresupuestoNoDistribuido.Appearance.ColumnFilterButtonActive.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridView_PresupuestoNoDistribuido.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.Empty.BackColor = System.Drawing.Color.White
        Me.GridView_PresupuestoNoDistribuido.Appearance.Empty.Options.UseBackColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridView_PresupuestoNoDistribuido.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView_PresupuestoNoDistribuido.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridView_PresupuestoNoDistribuido.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridView_PresupuestoNoDistribuido.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridView_PresupuestoNoDistribuido.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView_PresupuestoNoDistribuido.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridView_PresupuestoNoDistribuido.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.GridView_PresupuestoNoDistribuido.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView_PresupuestoNoDistribuido.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.GridView_PresupuestoNoDistribuido.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.FocusedCell.BackColor = System.Drawing.Color.White
        Me.GridView_PresupuestoNoDistribuido.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridView_PresupuestoNoDistribuido.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.GridView_PresupuestoNoDistribuido.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView_PresupuestoNoDistribuido.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridView_PresupuestoNoDistribuido.Appearance.FooterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridView_PresupuestoNoDistribuido.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridView_PresupuestoNoDistribuido.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView_PresupuestoNoDistribuido.Appearance.FooterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridView_PresupuestoNoDistribuido.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GridView_PresupuestoNoDistribuido.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GridView_PresupuestoNoDistribuido.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView_PresupuestoNoDistribuido.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GridView_PresupuestoNoDistribuido.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GridView_PresupuestoNoDistribuido.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView_PresupuestoNoDistribuido.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.GridView_PresupuestoNoDistribuido.Appearance.GroupPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridView_PresupuestoNoDistribuido.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.GroupRow.BackColor = System.Drawing.Color.Honeydew
        Me.GridView_PresupuestoNoDistribuido.Appearance.GroupRow.BorderColor = System.Drawing.Color.Honeydew
        Me.GridView_PresupuestoNoDistribuido.Appearance.GroupRow.ForeColor = System.Drawing.Color.Maroon
        Me.GridView_PresupuestoNoDistribuido.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.GroupRow.Options.UseBorderColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.GroupRow.Options.UseFont = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridView_PresupuestoNoDistribuido.Appearance.HeaderPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridView_PresupuestoNoDistribuido.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridView_PresupuestoNoDistribuido.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView_PresupuestoNoDistribuido.Appearance.HeaderPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridView_PresupuestoNoDistribuido.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(106, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridView_PresupuestoNoDistribuido.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridView_PresupuestoNoDistribuido.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.GridView_PresupuestoNoDistribuido.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GridView_PresupuestoNoDistribuido.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView_PresupuestoNoDistribuido.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView_PresupuestoNoDistribuido.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.GridView_PresupuestoNoDistribuido.Appearance.Preview.Options.UseBackColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.Preview.Options.UseForeColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView_PresupuestoNoDistribuido.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView_PresupuestoNoDistribuido.Appearance.Row.Options.UseBackColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.Row.Options.UseForeColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView_PresupuestoNoDistribuido.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(69, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.GridView_PresupuestoNoDistribuido.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView_PresupuestoNoDistribuido.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView_PresupuestoNoDistribuido.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.GridView_PresupuestoNoDistribuido.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView_PresupuestoNoDistribuido.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPLAN, Me.colANIO2, Me.colMES1, Me.colITM_COD, Me.colLINEA, Me.colPRODUCTO1, Me.colITEM1, Me.colQTY, Me.colUSD, Me.colPresupuestoCosto, Me.colNUR, Me.colQTYajustado, Me.colUSDAJUSTADO, Me.colMetodoAjuste, Me.colAjuste})
        Me.GridView_PresupuestoNoDistribuido.CustomizationFormBounds = New System.Drawing.Rectangle(945, 505, 216, 199)
        GridFormatRule1.ApplyToRow = True
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleExpression4.Appearance.ForeColor = System.Drawing.Color.Red
        FormatConditionRuleExpression4.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression4.Expression = "[porcentaje_unidades] == 0"
        GridFormatRule1.Rule = FormatConditionRuleExpression4
        Me.GridView_PresupuestoNoDistribuido.FormatRules.Add(GridFormatRule1)
        Me.GridView_PresupuestoNoDistribuido.GridControl = Me.GridControl_PresupuestoNoDistribuido
        Me.GridView_PresupuestoNoDistribuido.GroupCount = 4
        Me.GridView_PresupuestoNoDistribuido.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "QTY", Nothing, "Total (U)={0:n0}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "QTY", Me.colQTY, "Total (U)={0:n0}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "USD", Nothing, " <--> Total ($)={0:c0}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "USD", Me.colUSD, "Total ($)={0:c0}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "QTY_AJUSTADO", Nothing, " <--> [Total (U Proyectadas ↑))={0:n0}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "QTY_AJUSTADO", Me.colQTYajustado, "Total (U ↑)={0:n0}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "USD_AJUSTADO", Nothing, "Total ($ Proyectados ↑))={0:n0}]"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "USD_AJUSTADO", Me.colUSDAJUSTADO, "Total ($ ↑)={0:n0}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PRESUPUESTO_COSTO_VENTAS", Me.colPresupuestoCosto, "Total ($)={0:c0}")})
        Me.GridView_PresupuestoNoDistribuido.Name = "GridView_PresupuestoNoDistribuido"
        Me.GridView_PresupuestoNoDistribuido.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridView_PresupuestoNoDistribuido.OptionsPrint.ExpandAllDetails = True
        Me.GridView_PresupuestoNoDistribuido.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView_PresupuestoNoDistribuido.OptionsView.EnableAppearanceOddRow = True
        Me.GridView_PresupuestoNoDistribuido.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPLAN, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colLINEA, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPRODUCTO1, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colITEM1, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colMetodoAjuste, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colMES1, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colPLAN
        '
        Me.colPLAN.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.colPLAN.AppearanceCell.Options.UseFont = True
        Me.colPLAN.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.colPLAN.AppearanceHeader.Options.UseFont = True
        Me.colPLAN.Caption = "Presupuesto"
        Me.colPLAN.FieldName = "PLAN"
        Me.colPLAN.Name = "colPLAN"
        Me.colPLAN.OptionsColumn.ReadOnly = True
        Me.colPLAN.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colPLAN.Width = 195
        '
        'colANIO2
        '
        Me.colANIO2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.colANIO2.AppearanceCell.Options.UseFont = True
        Me.colANIO2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.colANIO2.AppearanceHeader.Options.UseFont = True
        Me.colANIO2.Caption = "Año"
        Me.colANIO2.FieldName = "ANIO"
        Me.colANIO2.Name = "colANIO2"
        Me.colANIO2.OptionsColumn.ReadOnly = True
        Me.colANIO2.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        '
        'colMES1
        '
        Me.colMES1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.colMES1.AppearanceCell.Options.UseFont = True
        Me.colMES1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.colMES1.AppearanceHeader.Options.UseFont = True
        Me.colMES1.Caption = "Mes"
        Me.colMES1.FieldName = "MES"
        Me.colMES1.FieldNameSortGroup = "FECHA_ORD"
        Me.colMES1.Name = "colMES1"
        Me.colMES1.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colMES1.OptionsColumn.ReadOnly = True
        Me.colMES1.OptionsFilter.FilterBySortField = DevExpress.Utils.DefaultBoolean.[True]
        Me.colMES1.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colMES1.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Me.colMES1.Visible = True
        Me.colMES1.VisibleIndex = 0
        Me.colMES1.Width = 131
        '
        'colITM_COD
        '
        Me.colITM_COD.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.colITM_COD.AppearanceCell.Options.UseFont = True
        Me.colITM_COD.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.colITM_COD.AppearanceHeader.Options.UseFont = True
        Me.colITM_COD.Caption = "Cod item"
        Me.colITM_COD.FieldName = "ITM_COD"
        Me.colITM_COD.Name = "colITM_COD"
        Me.colITM_COD.OptionsColumn.ReadOnly = True
        Me.colITM_COD.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colITM_COD.Width = 69
        '
        'colLINEA
        '
        Me.colLINEA.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.colLINEA.AppearanceCell.Options.UseFont = True
        Me.colLINEA.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.colLINEA.AppearanceHeader.Options.UseFont = True
        Me.colLINEA.Caption = "Linea"
        Me.colLINEA.FieldName = "LINEA"
        Me.colLINEA.Name = "colLINEA"
        Me.colLINEA.OptionsColumn.ReadOnly = True
        Me.colLINEA.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colLINEA.Width = 64
        '
        'colPRODUCTO1
        '
        Me.colPRODUCTO1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.colPRODUCTO1.AppearanceCell.Options.UseFont = True
        Me.colPRODUCTO1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.colPRODUCTO1.AppearanceHeader.Options.UseFont = True
        Me.colPRODUCTO1.Caption = "Producto"
        Me.colPRODUCTO1.FieldName = "PRODUCTO"
        Me.colPRODUCTO1.Name = "colPRODUCTO1"
        Me.colPRODUCTO1.OptionsColumn.ReadOnly = True
        Me.colPRODUCTO1.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colPRODUCTO1.Width = 246
        '
        'colITEM1
        '
        Me.colITEM1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.colITEM1.AppearanceCell.Options.UseFont = True
        Me.colITEM1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.colITEM1.AppearanceHeader.Options.UseFont = True
        Me.colITEM1.Caption = "Item"
        Me.colITEM1.FieldName = "ITEM"
        Me.colITEM1.Name = "colITEM1"
        Me.colITEM1.OptionsColumn.ReadOnly = True
        Me.colITEM1.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colITEM1.Width = 151
        '
        'colQTY
        '
        Me.colQTY.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.colQTY.AppearanceCell.Options.UseFont = True
        Me.colQTY.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.colQTY.AppearanceHeader.Options.UseFont = True
        Me.colQTY.Caption = "Presupuesto (U)"
        Me.colQTY.DisplayFormat.FormatString = "n0"
        Me.colQTY.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colQTY.FieldName = "QTY"
        Me.colQTY.GroupFormat.FormatString = "n0"
        Me.colQTY.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colQTY.Name = "colQTY"
        Me.colQTY.OptionsColumn.ReadOnly = True
        Me.colQTY.Visible = True
        Me.colQTY.VisibleIndex = 1
        Me.colQTY.Width = 100
        '
        'colUSD
        '
        Me.colUSD.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.colUSD.AppearanceCell.Options.UseFont = True
        Me.colUSD.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.colUSD.AppearanceHeader.Options.UseFont = True
        Me.colUSD.Caption = "Presupuesto ($)"
        Me.colUSD.DisplayFormat.FormatString = "c2"
        Me.colUSD.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colUSD.FieldName = "USD"
        Me.colUSD.GroupFormat.FormatString = "c2"
        Me.colUSD.GroupFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colUSD.Name = "colUSD"
        Me.colUSD.OptionsColumn.ReadOnly = True
        Me.colUSD.Visible = True
        Me.colUSD.VisibleIndex = 2
        Me.colUSD.Width = 121
        '
        'colPresupuestoCosto
        '
        Me.colPresupuestoCosto.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.colPresupuestoCosto.AppearanceCell.Options.UseFont = True
        Me.colPresupuestoCosto.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.colPresupuestoCosto.AppearanceHeader.Options.UseFont = True
        Me.colPresupuestoCosto.Caption = "Presupuesto Costo ($)"
        Me.colPresupuestoCosto.DisplayFormat.FormatString = "c2"
        Me.colPresupuestoCosto.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colPresupuestoCosto.FieldName = "PRESUPUESTO_COSTO_VENTAS"
        Me.colPresupuestoCosto.GroupFormat.FormatString = "c2"
        Me.colPresupuestoCosto.GroupFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colPresupuestoCosto.Name = "colPresupuestoCosto"
        Me.colPresupuestoCosto.OptionsColumn.ReadOnly = True
        Me.colPresupuestoCosto.Visible = True
        Me.colPresupuestoCosto.VisibleIndex = 3
        Me.colPresupuestoCosto.Width = 144
        '
        'colNUR
        '
        Me.colNUR.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.colNUR.AppearanceCell.Options.UseFont = True
        Me.colNUR.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.colNUR.AppearanceHeader.Options.UseFont = True
        Me.colNUR.Caption = "NUR"
        Me.colNUR.DisplayFormat.FormatString = "c2"
        Me.colNUR.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colNUR.FieldName = "NUR"
        Me.colNUR.GroupFormat.FormatString = "c2"
        Me.colNUR.GroupFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colNUR.Name = "colNUR"
        Me.colNUR.OptionsColumn.ReadOnly = True
        Me.colNUR.Visible = True
        Me.colNUR.VisibleIndex = 4
        Me.colNUR.Width = 48
        '
        'colQTYajustado
        '
        Me.colQTYajustado.AppearanceCell.BackColor = System.Drawing.Color.AliceBlue
        Me.colQTYajustado.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.colQTYajustado.AppearanceCell.Options.UseBackColor = True
        Me.colQTYajustado.AppearanceCell.Options.UseFont = True
        Me.colQTYajustado.AppearanceHeader.BackColor = System.Drawing.Color.AliceBlue
        Me.colQTYajustado.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.colQTYajustado.AppearanceHeader.Options.UseBackColor = True
        Me.colQTYajustado.AppearanceHeader.Options.UseFont = True
        Me.colQTYajustado.Caption = "Presupuesto proyectado (U ↑)"
        Me.colQTYajustado.DisplayFormat.FormatString = "n0"
        Me.colQTYajustado.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colQTYajustado.FieldName = "QTY_AJUSTADO"
        Me.colQTYajustado.GroupFormat.FormatString = "n0"
        Me.colQTYajustado.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colQTYajustado.Name = "colQTYajustado"
        Me.colQTYajustado.OptionsColumn.ReadOnly = True
        Me.colQTYajustado.Visible = True
        Me.colQTYajustado.VisibleIndex = 5
        Me.colQTYajustado.Width = 203
        '
        'colUSDAJUSTADO
        '
        Me.colUSDAJUSTADO.AppearanceCell.BackColor = System.Drawing.Color.AliceBlue
        Me.colUSDAJUSTADO.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.colUSDAJUSTADO.AppearanceCell.ForeColor = System.Drawing.Color.DarkBlue
        Me.colUSDAJUSTADO.AppearanceCell.Options.UseBackColor = True
        Me.colUSDAJUSTADO.AppearanceCell.Options.UseFont = True
        Me.colUSDAJUSTADO.AppearanceCell.Options.UseForeColor = True
        Me.colUSDAJUSTADO.AppearanceHeader.BackColor = System.Drawing.Color.AliceBlue
        Me.colUSDAJUSTADO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.colUSDAJUSTADO.AppearanceHeader.Options.UseBackColor = True
        Me.colUSDAJUSTADO.AppearanceHeader.Options.UseFont = True
        Me.colUSDAJUSTADO.Caption = "Presupuesto proyectado ($ ↑)"
        Me.colUSDAJUSTADO.DisplayFormat.FormatString = "c2"
        Me.colUSDAJUSTADO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colUSDAJUSTADO.FieldName = "USD_AJUSTADO"
        Me.colUSDAJUSTADO.GroupFormat.FormatString = "c2"
        Me.colUSDAJUSTADO.GroupFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colUSDAJUSTADO.Name = "colUSDAJUSTADO"
        Me.colUSDAJUSTADO.OptionsColumn.ReadOnly = True
        Me.colUSDAJUSTADO.Visible = True
        Me.colUSDAJUSTADO.VisibleIndex = 6
        Me.colUSDAJUSTADO.Width = 174
        '
        'colMetodoAjuste
        '
        Me.colMetodoAjuste.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.colMetodoAjuste.AppearanceCell.Options.UseFont = True
        Me.colMetodoAjuste.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.colMetodoAjuste.AppearanceHeader.Options.UseFont = True
        Me.colMetodoAjuste.Caption = "Método proyección ↑"
        Me.colMetodoAjuste.FieldName = "METODO_AJUSTE"
        Me.colMetodoAjuste.Name = "colMetodoAjuste"
        Me.colMetodoAjuste.OptionsColumn.ReadOnly = True
        Me.colMetodoAjuste.Visible = True
        Me.colMetodoAjuste.VisibleIndex = 8
        Me.colMetodoAjuste.Width = 584
        '
        'colAjuste
        '
        Me.colAjuste.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.colAjuste.AppearanceCell.ForeColor = System.Drawing.Color.DarkBlue
        Me.colAjuste.AppearanceCell.Options.UseFont = True
        Me.colAjuste.AppearanceCell.Options.UseForeColor = True
        Me.colAjuste.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.colAjuste.AppearanceHeader.Options.UseFont = True
        Me.colAjuste.Caption = "¿Proyectado ↑ ?"
        Me.colAjuste.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colAjuste.FieldName = "AJUSTADO"
        Me.colAjuste.Name = "colAjuste"
        Me.colAjuste.OptionsColumn.ReadOnly = True
        Me.colAjuste.Visible = True
        Me.colAjuste.VisibleIndex = 7
        Me.colAjuste.Width = 103
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'RepositoryItemGridLookUpEdit8
        '
        Me.RepositoryItemGridLookUpEdit8.AutoHeight = False
        Me.RepositoryItemGridLookUpEdit8.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemGridLookUpEdit8.DataSource = Me.VITEMSBindingSource
        Me.RepositoryItemGridLookUpEdit8.DisplayMember = "ITEM"
        Me.RepositoryItemGridLookUpEdit8.Name = "RepositoryItemGridLookUpEdit8"
        Me.RepositoryItemGridLookUpEdit8.PopupView = Me.GridView22
        Me.RepositoryItemGridLookUpEdit8.ValueMember = "ITEM_COD"
        '
        'GridView22
        '
        Me.GridView22.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView22.Name = "GridView22"
        Me.GridView22.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView22.OptionsView.ShowGroupPanel = False
        '
        'xtp_GeneraDistribucion
        '
        Me.xtp_GeneraDistribucion.Controls.Add(Me.Label49)
        Me.xtp_GeneraDistribucion.Controls.Add(Me.btnimpAjusteSP_DistribuirPresupuesto)
        Me.xtp_GeneraDistribucion.Controls.Add(Me.btnRefrescaPlantillaDistribucion)
        Me.xtp_GeneraDistribucion.Controls.Add(Me.btnGrabarSP_DistribuirPresupuesto)
        Me.xtp_GeneraDistribucion.Controls.Add(Me.PivotGridControl_SP_DistribuirPresupuesto_Ajuste)
        Me.xtp_GeneraDistribucion.Name = "xtp_GeneraDistribucion"
        Me.xtp_GeneraDistribucion.Size = New System.Drawing.Size(1628, 754)
        Me.xtp_GeneraDistribucion.Text = "Ajuste y Generación ""Distribución Presupuesto(%)"""
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label49.Location = New System.Drawing.Point(902, 0)
        Me.Label49.Name = "Label49"
    End Sub
End Class
