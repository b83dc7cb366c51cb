Partial Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart17()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPharma360))
        Dim SuperToolTip15 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem31 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem31 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem15 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem32 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip16 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem33 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem32 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip17 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem34 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem33 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem16 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem35 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip18 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem36 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem34 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem17 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem37 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip19 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem38 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem35 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem18 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem39 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip20 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem40 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem36 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem19 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem41 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip21 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem42 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem37 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem20 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem43 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip22 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem44 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem38 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem21 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem45 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Habilitar / Deshabilitar    "
        Me.BarButtonItem3.Id = 23
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarEditItem6
        '
        Me.BarEditItem6.Caption = "Calculadora"
        Me.BarEditItem6.Edit = Me.RepositoryItemCalcEdit1
        Me.BarEditItem6.EditWidth = 70
        Me.BarEditItem6.Id = 24
        Me.BarEditItem6.Name = "BarEditItem6"
        '
        'BarEditItem5
        '
        Me.BarEditItem5.Caption = "Fecha"
        Me.BarEditItem5.Edit = Nothing
        Me.BarEditItem5.EditWidth = 130
        Me.BarEditItem5.Id = 18
        Me.BarEditItem5.Name = "BarEditItem5"
        '
        'XtraTab_MenuPrincipal
        '
        Me.XtraTab_MenuPrincipal.Appearance.BackColor = System.Drawing.Color.LightSalmon
        Me.XtraTab_MenuPrincipal.Appearance.ForeColor = System.Drawing.Color.Transparent
        Me.XtraTab_MenuPrincipal.Appearance.Options.UseBackColor = True
        Me.XtraTab_MenuPrincipal.Appearance.Options.UseForeColor = True
        Me.XtraTab_MenuPrincipal.AppearancePage.HeaderActive.BorderColor = System.Drawing.Color.Red
        Me.XtraTab_MenuPrincipal.AppearancePage.HeaderActive.ForeColor = System.Drawing.Color.Navy
        Me.XtraTab_MenuPrincipal.AppearancePage.HeaderActive.Options.UseBorderColor = True
        Me.XtraTab_MenuPrincipal.AppearancePage.HeaderActive.Options.UseForeColor = True
        Me.XtraTab_MenuPrincipal.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.XtraTab_MenuPrincipal.BorderStylePage = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.XtraTab_MenuPrincipal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTab_MenuPrincipal.HeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Left
        Me.XtraTab_MenuPrincipal.HeaderOrientation = DevExpress.XtraTab.TabOrientation.Vertical
        Me.XtraTab_MenuPrincipal.Location = New System.Drawing.Point(0, 27)
        Me.XtraTab_MenuPrincipal.Name = "XtraTab_MenuPrincipal"
        Me.XtraTab_MenuPrincipal.SelectedTabPage = Me.tp_Procesamiento
        Me.XtraTab_MenuPrincipal.ShowTabHeader = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTab_MenuPrincipal.Size = New System.Drawing.Size(1687, 794)
        Me.XtraTab_MenuPrincipal.TabIndex = 0
        Me.XtraTab_MenuPrincipal.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tp_Procesamiento, Me.tp_VentaRotacion_Historica, Me.tp_DDD, Me.tp_RX, Me.tp_Planning, Me.tp_Incentivos, Me.tp_Reportes, Me.tp_ConfiguracionSistema})
        Me.XtraTab_MenuPrincipal.Transition.AllowTransition = DevExpress.Utils.DefaultBoolean.[True]
        '
        'tp_Procesamiento
        '
        Me.tp_Procesamiento.Controls.Add(Me.TabCargasySimulacionTemporal)
        Me.tp_Procesamiento.ImageOptions.Image = CType(resources.GetObject("tp_Procesamiento.ImageOptions.Image"), System.Drawing.Image)
        Me.tp_Procesamiento.Name = "tp_Procesamiento"
        Me.tp_Procesamiento.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tp_Procesamiento.Size = New System.Drawing.Size(1636, 782)
        ToolTipTitleItem31.Text = "Resultados Procesamiento Rotación."
        ToolTipItem31.LeftIndent = 6
        ToolTipItem31.Text = "Ver los resultados del Procesamiento Rotación."
        ToolTipTitleItem32.LeftIndent = 6
        ToolTipTitleItem32.Text = "Aquí se encuentran los resultados preliminares del proceso de venta a la calle d" &
    "e los  distribuidores comparados con el plan Laboratorio para determinar cumplim" &
    "ientos por muchos criterios de búsqueda."
        SuperToolTip15.Items.Add(ToolTipTitleItem31)
        SuperToolTip15.Items.Add(ToolTipItem31)
        SuperToolTip15.Items.Add(ToolTipSeparatorItem15)
        SuperToolTip15.Items.Add(ToolTipTitleItem32)
        Me.tp_Procesamiento.SuperTip = SuperToolTip15
        Me.tp_Procesamiento.Text = "P360°"
        '
        'TabCargasySimulacionTemporal
        '
        Me.TabCargasySimulacionTemporal.AppearancePage.HeaderActive.BackColor = System.Drawing.Color.LavenderBlush
        Me.TabCargasySimulacionTemporal.AppearancePage.HeaderActive.ForeColor = System.Drawing.Color.Navy
        Me.TabCargasySimulacionTemporal.AppearancePage.HeaderActive.Options.UseBackColor = True
        Me.TabCargasySimulacionTemporal.AppearancePage.HeaderActive.Options.UseForeColor = True
        Me.TabCargasySimulacionTemporal.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.TabCargasySimulacionTemporal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabCargasySimulacionTemporal.Location = New System.Drawing.Point(0, 0)
        Me.TabCargasySimulacionTemporal.Name = "TabCargasySimulacionTemporal"
        Me.TabCargasySimulacionTemporal.SelectedTabPage = Me.xtp_FiltrosGeneralesCubosInformacion
        Me.TabCargasySimulacionTemporal.Size = New System.Drawing.Size(1636, 782)
        Me.TabCargasySimulacionTemporal.TabIndex = 0
        Me.TabCargasySimulacionTemporal.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xtp_FiltrosGeneralesCubosInformacion, Me.xtp_CentralProcesamientoInformacion, Me.xtp_InformacionGeneralFechasProcesos})
        '
        'xtp_FiltrosGeneralesCubosInformacion
        '
        Me.xtp_FiltrosGeneralesCubosInformacion.Controls.Add(Me.btnEjecutarfiltroCubos)
        Me.xtp_FiltrosGeneralesCubosInformacion.Controls.Add(Me.UserControlFiltrosGeneralesPrincipal)
        Me.xtp_FiltrosGeneralesCubosInformacion.Name = "xtp_FiltrosGeneralesCubosInformacion"
        Me.xtp_FiltrosGeneralesCubosInformacion.Size = New System.Drawing.Size(1624, 750)
        Me.xtp_FiltrosGeneralesCubosInformacion.Text = "Filtros Generales Cubos de Información y Dashboards P360°"
        '
        'btnEjecutarfiltroCubos
        '
        Me.btnEjecutarfiltroCubos.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnEjecutarfiltroCubos.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnEjecutarfiltroCubos.Appearance.Options.UseBackColor = True
        Me.btnEjecutarfiltroCubos.Appearance.Options.UseBorderColor = True
        Me.btnEjecutarfiltroCubos.AppearanceDisabled.BorderColor = System.Drawing.Color.Aqua
        Me.btnEjecutarfiltroCubos.AppearanceDisabled.Options.UseBorderColor = True
        Me.btnEjecutarfiltroCubos.AppearanceHovered.BorderColor = System.Drawing.Color.Red
        Me.btnEjecutarfiltroCubos.AppearanceHovered.Options.UseBorderColor = True
        Me.btnEjecutarfiltroCubos.AppearancePressed.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnEjecutarfiltroCubos.AppearancePressed.Options.UseBorderColor = True
        Me.btnEjecutarfiltroCubos.ImageOptions.Image = CType(resources.GetObject("btnEjecutarfiltroCubos.ImageOptions.Image"), System.Drawing.Image)
        Me.btnEjecutarfiltroCubos.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnEjecutarfiltroCubos.Location = New System.Drawing.Point(1125, 463)
        Me.btnEjecutarfiltroCubos.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Style3D
        Me.btnEjecutarfiltroCubos.Name = "btnEjecutarfiltroCubos"
        Me.btnEjecutarfiltroCubos.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnEjecutarfiltroCubos.Size = New System.Drawing.Size(173, 68)
        ToolTipTitleItem33.ImageOptions.Image = CType(resources.GetObject("resource.Image"), System.Drawing.Image)
        ToolTipTitleItem33.Text = "Ejecución de información"
        ToolTipItem32.LeftIndent = 6
        ToolTipItem32.Text = "Ejecución de dashboards y pívots que permiten analizar la información en la plata" &
    "forma P360°, se visualizara la información seleccionada."
        SuperToolTip16.Items.Add(ToolTipTitleItem33)
        SuperToolTip16.Items.Add(ToolTipItem32)
        Me.btnEjecutarfiltroCubos.SuperTip = SuperToolTip16
        Me.btnEjecutarfiltroCubos.TabIndex = 104
        '
        'UserControlFiltrosGeneralesPrincipal
        '
        Me.UserControlFiltrosGeneralesPrincipal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserControlFiltrosGeneralesPrincipal.Location = New System.Drawing.Point(0, 0)
        Me.UserControlFiltrosGeneralesPrincipal.Margin = New System.Windows.Forms.Padding(4)
        Me.UserControlFiltrosGeneralesPrincipal.myAgruparCuboGerencial = False
        Me.UserControlFiltrosGeneralesPrincipal.mynombreDashboardaConsultar = Nothing
        Me.UserControlFiltrosGeneralesPrincipal.myOpcionComparacion = ""
        Me.UserControlFiltrosGeneralesPrincipal.myProcesoaEjecutar = Nothing
        Me.UserControlFiltrosGeneralesPrincipal.myTablaFiltros = Nothing
        Me.UserControlFiltrosGeneralesPrincipal.mytipoPlanaConsultar = Nothing
        Me.UserControlFiltrosGeneralesPrincipal.Name = "UserControlFiltrosGeneralesPrincipal"
        Me.UserControlFiltrosGeneralesPrincipal.Size = New System.Drawing.Size(1624, 750)
        Me.UserControlFiltrosGeneralesPrincipal.TabIndex = 107
        '
        'xtp_CentralProcesamientoInformacion
        '
        Me.xtp_CentralProcesamientoInformacion.Controls.Add(Me.GroupBox4)
        Me.xtp_CentralProcesamientoInformacion.Name = "xtp_CentralProcesamientoInformacion"
        Me.xtp_CentralProcesamientoInformacion.Size = New System.Drawing.Size(1624, 750)
        ToolTipTitleItem34.Text = "Central de Procesamiento de Información"
        ToolTipItem33.LeftIndent = 6
        ToolTipItem33.Text = "En esta sección se ejecutarán los procesos de ejecución tanto del componente VENT" &
    "AS,ROTACION, MERCADO, PRESCRIPCIONES e INCENTIVOS"
        ToolTipTitleItem35.LeftIndent = 6
        ToolTipTitleItem35.Text = "Opciones para procesamiento de información, validaciones configuraciones y cargas"
        SuperToolTip17.Items.Add(ToolTipTitleItem34)
        SuperToolTip17.Items.Add(ToolTipItem33)
        SuperToolTip17.Items.Add(ToolTipSeparatorItem16)
        SuperToolTip17.Items.Add(ToolTipTitleItem35)
        Me.xtp_CentralProcesamientoInformacion.SuperTip = SuperToolTip17
        Me.xtp_CentralProcesamientoInformacion.Text = "Central de Procesamiento de Información  P360°"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox4.Controls.Add(Me.btnVisualizarGridData)
        Me.GroupBox4.Controls.Add(Me.GroupBox1)
        Me.GroupBox4.Controls.Add(Me.GroupBoxRedistribucionRotacion)
        Me.GroupBox4.Controls.Add(Me.GroupBoxProcesamientoRotacion)
        Me.GroupBox4.Controls.Add(Me.GroupBoxValidacionIntegralInformacion)
        Me.GroupBox4.Controls.Add(Me.GroupBox_ProcesaIncentivos_tp_Procesamiento)
        Me.GroupBox4.Controls.Add(Me.GroupBox_ProcesaDDD_tp_Procesamiento)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.GroupBox_ProcesaRX_tp_Procesamiento)
        Me.GroupBox4.Controls.Add(Me.GroupBox_CargasMasivas_tp_Procesamiento)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.GroupBox4.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(1624, 750)
        Me.GroupBox4.TabIndex = 40
        Me.GroupBox4.TabStop = False
        '
        'btnVisualizarGridData
        '
        Me.btnVisualizarGridData.ImageOptions.Image = CType(resources.GetObject("btnVisualizarGridData.ImageOptions.Image"), System.Drawing.Image)
        Me.btnVisualizarGridData.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.BottomCenter
        Me.btnVisualizarGridData.Location = New System.Drawing.Point(15, 57)
        Me.btnVisualizarGridData.Margin = New System.Windows.Forms.Padding(2)
        Me.btnVisualizarGridData.Name = "btnVisualizarGridData"
        Me.btnVisualizarGridData.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnVisualizarGridData.Size = New System.Drawing.Size(33, 33)
        SuperToolTip18.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem36.ImageOptions.Image = CType(resources.GetObject("resource.Image1"), System.Drawing.Image)
        ToolTipTitleItem36.Text = "Visualizar y configurar información."
        ToolTipItem34.LeftIndent = 6
        ToolTipItem34.Text = resources.GetString("ToolTipItem2.Text")
        ToolTipTitleItem37.LeftIndent = 6
        ToolTipTitleItem37.Text = "Visualizar y configurar información."
        SuperToolTip18.Items.Add(ToolTipTitleItem36)
        SuperToolTip18.Items.Add(ToolTipItem34)
        SuperToolTip18.Items.Add(ToolTipSeparatorItem17)
        SuperToolTip18.Items.Add(ToolTipTitleItem37)
        Me.btnVisualizarGridData.SuperTip = SuperToolTip18
        Me.btnVisualizarGridData.TabIndex = 68
        Me.btnVisualizarGridData.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnHeredarColaboradores)
        Me.GroupBox1.Controls.Add(Me.btnBricksxrep)
        Me.GroupBox1.Controls.Add(Me.btnAdministrarPesosComisiones)
        Me.GroupBox1.Controls.Add(Me.btnAdministrarPesosPorcentuales)
        Me.GroupBox1.Controls.Add(Me.btnAdministrarPlanesapoyo)
        Me.GroupBox1.Controls.Add(Me.btnAdminFVentas)
        Me.GroupBox1.Controls.Add(Me.btnAdminPoblacxRepresentantes)
        Me.GroupBox1.Controls.Add(Me.btnAdminPlanes)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(916, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(409, 214)
        Me.GroupBox1.TabIndex = 82
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Administración y configuraciones Generales"
        '
        'btnHeredarColaboradores
        '
        Me.btnHeredarColaboradores.BackColor = System.Drawing.Color.LightBlue
        Me.btnHeredarColaboradores.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHeredarColaboradores.ForeColor = System.Drawing.Color.Black
        Me.btnHeredarColaboradores.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnHeredarColaboradores.Location = New System.Drawing.Point(213, 163)
        Me.btnHeredarColaboradores.Name = "btnHeredarColaboradores"
        Me.btnHeredarColaboradores.Size = New System.Drawing.Size(185, 45)
        Me.btnHeredarColaboradores.TabIndex = 84
        Me.btnHeredarColaboradores.Text = "Heredar Colaboradores"
        Me.btnHeredarColaboradores.UseVisualStyleBackColor = False
        '
        'btnBricksxrep
        '
        Me.btnBricksxrep.BackColor = System.Drawing.Color.LightBlue
        Me.btnBricksxrep.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBricksxrep.ForeColor = System.Drawing.Color.Black
        Me.btnBricksxrep.Location = New System.Drawing.Point(12, 163)
        Me.btnBricksxrep.Name = "btnBricksxrep"
        Me.btnBricksxrep.Size = New System.Drawing.Size(185, 45)
        Me.btnBricksxrep.TabIndex = 81
        Me.btnBricksxrep.Text = "Bloques territoriales mercado Fuerza Ventas" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.btnBricksxrep.UseVisualStyleBackColor = False
        '
        'btnAdministrarPesosComisiones
        '
        Me.btnAdministrarPesosComisiones.BackColor = System.Drawing.Color.LightBlue
        Me.btnAdministrarPesosComisiones.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdministrarPesosComisiones.ForeColor = System.Drawing.Color.Black
        Me.btnAdministrarPesosComisiones.Location = New System.Drawing.Point(213, 69)
        Me.btnAdministrarPesosComisiones.Name = "btnAdministrarPesosComisiones"
        Me.btnAdministrarPesosComisiones.Size = New System.Drawing.Size(185, 45)
        Me.btnAdministrarPesosComisiones.TabIndex = 82
        Me.btnAdministrarPesosComisiones.Text = "Asignación pesos comisiones   APMs/Población"
        Me.btnAdministrarPesosComisiones.UseVisualStyleBackColor = False
        '
        'btnAdministrarPesosPorcentuales
        '
        Me.btnAdministrarPesosPorcentuales.BackColor = System.Drawing.Color.LightBlue
        Me.btnAdministrarPesosPorcentuales.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdministrarPesosPorcentuales.ForeColor = System.Drawing.Color.Black
        Me.btnAdministrarPesosPorcentuales.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btnAdministrarPesosPorcentuales.Location = New System.Drawing.Point(12, 69)
        Me.btnAdministrarPesosPorcentuales.Name = "btnAdministrarPesosPorcentuales"
        Me.btnAdministrarPesosPorcentuales.Size = New System.Drawing.Size(185, 45)
        Me.btnAdministrarPesosPorcentuales.TabIndex = 57
        Me.btnAdministrarPesosPorcentuales.Text = "Asignación pesos  APMs/Población/Item"
        Me.btnAdministrarPesosPorcentuales.UseVisualStyleBackColor = False
        '
        'btnAdministrarPlanesapoyo
        '
        Me.btnAdministrarPlanesapoyo.BackColor = System.Drawing.Color.LightBlue
        Me.btnAdministrarPlanesapoyo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdministrarPlanesapoyo.ForeColor = System.Drawing.Color.Black
        Me.btnAdministrarPlanesapoyo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAdministrarPlanesapoyo.Location = New System.Drawing.Point(12, 116)
        Me.btnAdministrarPlanesapoyo.Name = "btnAdministrarPlanesapoyo"
        Me.btnAdministrarPlanesapoyo.Size = New System.Drawing.Size(185, 45)
        Me.btnAdministrarPlanesapoyo.TabIndex = 58
        Me.btnAdministrarPlanesapoyo.Text = "Planes comerciales de apoyo"
        Me.btnAdministrarPlanesapoyo.UseVisualStyleBackColor = False
        '
        'btnAdminFVentas
        '
        Me.btnAdminFVentas.BackColor = System.Drawing.Color.LightBlue
        Me.btnAdminFVentas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdminFVentas.ForeColor = System.Drawing.Color.Black
        Me.btnAdminFVentas.Location = New System.Drawing.Point(12, 22)
        Me.btnAdminFVentas.Name = "btnAdminFVentas"
        Me.btnAdminFVentas.Size = New System.Drawing.Size(185, 45)
        Me.btnAdminFVentas.TabIndex = 43
        Me.btnAdminFVentas.Text = "Segmentos competitivos de Fuerza Ventas"
        Me.btnAdminFVentas.UseVisualStyleBackColor = False
        '
        'btnAdminPoblacxRepresentantes
        '
        Me.btnAdminPoblacxRepresentantes.BackColor = System.Drawing.Color.LightBlue
        Me.btnAdminPoblacxRepresentantes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdminPoblacxRepresentantes.ForeColor = System.Drawing.Color.Black
        Me.btnAdminPoblacxRepresentantes.Location = New System.Drawing.Point(213, 22)
        Me.btnAdminPoblacxRepresentantes.Name = "btnAdminPoblacxRepresentantes"
        Me.btnAdminPoblacxRepresentantes.Size = New System.Drawing.Size(185, 45)
        Me.btnAdminPoblacxRepresentantes.TabIndex = 45
        Me.btnAdminPoblacxRepresentantes.Text = "Regiones de Visita de Fuerza Ventas"
        Me.btnAdminPoblacxRepresentantes.UseVisualStyleBackColor = False
        '
        'btnAdminPlanes
        '
        Me.btnAdminPlanes.BackColor = System.Drawing.Color.LightBlue
        Me.btnAdminPlanes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdminPlanes.ForeColor = System.Drawing.Color.Black
        Me.btnAdminPlanes.Location = New System.Drawing.Point(213, 116)
        Me.btnAdminPlanes.Name = "btnAdminPlanes"
        Me.btnAdminPlanes.Size = New System.Drawing.Size(185, 45)
        Me.btnAdminPlanes.TabIndex = 35
        Me.btnAdminPlanes.Text = "Planes  de exclusión"
        Me.btnAdminPlanes.UseVisualStyleBackColor = False
        '
        'GroupBoxRedistribucionRotacion
        '
        Me.GroupBoxRedistribucionRotacion.Controls.Add(Me.btnReDistribuirVentas)
        Me.GroupBoxRedistribucionRotacion.Controls.Add(Me.RadioGroupTipoVentas)
        Me.GroupBoxRedistribucionRotacion.Controls.Add(Me.Label44)
        Me.GroupBoxRedistribucionRotacion.Controls.Add(Me.cmbVersionDataSellIn_Redistribucion)
        Me.GroupBoxRedistribucionRotacion.Controls.Add(Me.cmbVersionDataSellOut_Redistribucion)
        Me.GroupBoxRedistribucionRotacion.Controls.Add(Me.Label38)
        Me.GroupBoxRedistribucionRotacion.Controls.Add(Me.Label39)
        Me.GroupBoxRedistribucionRotacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBoxRedistribucionRotacion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.GroupBoxRedistribucionRotacion.Location = New System.Drawing.Point(916, 234)
        Me.GroupBoxRedistribucionRotacion.Name = "GroupBoxRedistribucionRotacion"
        Me.GroupBoxRedistribucionRotacion.Size = New System.Drawing.Size(409, 186)
        Me.GroupBoxRedistribucionRotacion.TabIndex = 72
        Me.GroupBoxRedistribucionRotacion.TabStop = False
        Me.GroupBoxRedistribucionRotacion.Text = "Redistribución Ventas basado en Rotación"
        '
        'btnReDistribuirVentas
        '
        Me.btnReDistribuirVentas.ImageOptions.Image = CType(resources.GetObject("btnReDistribuirVentas.ImageOptions.Image"), System.Drawing.Image)
        Me.btnReDistribuirVentas.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.BottomCenter
        Me.btnReDistribuirVentas.Location = New System.Drawing.Point(151, 108)
        Me.btnReDistribuirVentas.Margin = New System.Windows.Forms.Padding(2)
        Me.btnReDistribuirVentas.Name = "btnReDistribuirVentas"
        Me.btnReDistribuirVentas.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnReDistribuirVentas.Size = New System.Drawing.Size(118, 85)
        SuperToolTip19.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem38.ImageOptions.Image = CType(resources.GetObject("resource.Image2"), System.Drawing.Image)
        ToolTipTitleItem38.Text = "Redistribución Ventas (SellIN) basado en Rotación (SellOUT)"
        ToolTipItem35.LeftIndent = 6
        ToolTipItem35.Text = "Permite la redistribución de las Ventas (SellIN) basado en los pesos regionales p" &
    "orcentuales de Rotación (SellOUT) de los grandes distribuidores. "
        ToolTipTitleItem39.LeftIndent = 6
        ToolTipTitleItem39.Text = "Redistribución Ventas"
        SuperToolTip19.Items.Add(ToolTipTitleItem38)
        SuperToolTip19.Items.Add(ToolTipItem35)
        SuperToolTip19.Items.Add(ToolTipSeparatorItem18)
        SuperToolTip19.Items.Add(ToolTipTitleItem39)
        Me.btnReDistribuirVentas.SuperTip = SuperToolTip19
        Me.btnReDistribuirVentas.TabIndex = 66
        '
        'RadioGroupTipoVentas
        '
        Me.RadioGroupTipoVentas.Location = New System.Drawing.Point(229, 38)
        Me.RadioGroupTipoVentas.Name = "RadioGroupTipoVentas"
        Me.RadioGroupTipoVentas.Properties.Columns = 2
        Me.RadioGroupTipoVentas.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.RadioGroupTipoVentas.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("DIARIAS", "Diarias"), New DevExpress.XtraEditors.Controls.RadioGroupItem("MENUALES", "Mensuales")})
        Me.RadioGroupTipoVentas.Size = New System.Drawing.Size(152, 23)
        Me.RadioGroupTipoVentas.TabIndex = 65
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label44.Location = New System.Drawing.Point(23, 16)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(291, 30)
        Me.Label44.TabIndex = 64
        Me.Label44.Text = "Redistribuye las ventas usando los porcentajes de pesos de las poblaciones report" &
    "adas en ROTACIÓN"
        '
        'cmbVersionDataSellIn_Redistribucion
        '
        Me.cmbVersionDataSellIn_Redistribucion.AccessibleDescription = "Combo Exclusion Items"
        Me.cmbVersionDataSellIn_Redistribucion.AccessibleName = "Combo Exclusion Items"
        Me.cmbVersionDataSellIn_Redistribucion.ItemHeight = 15
        Me.cmbVersionDataSellIn_Redistribucion.Location = New System.Drawing.Point(235, 81)
        Me.cmbVersionDataSellIn_Redistribucion.Name = "cmbVersionDataSellIn_Redistribucion"
        Me.cmbVersionDataSellIn_Redistribucion.Size = New System.Drawing.Size(141, 23)
        Me.cmbVersionDataSellIn_Redistribucion.TabIndex = 60
        '
        'cmbVersionDataSellOut_Redistribucion
        '
        Me.cmbVersionDataSellOut_Redistribucion.AccessibleDescription = "Combo Exclusion Items"
        Me.cmbVersionDataSellOut_Redistribucion.AccessibleName = "Combo Exclusion Items"
        Me.cmbVersionDataSellOut_Redistribucion.ItemHeight = 15
        Me.cmbVersionDataSellOut_Redistribucion.Location = New System.Drawing.Point(26, 81)
        Me.cmbVersionDataSellOut_Redistribucion.Name = "cmbVersionDataSellOut_Redistribucion"
        Me.cmbVersionDataSellOut_Redistribucion.Size = New System.Drawing.Size(157, 23)
        Me.cmbVersionDataSellOut_Redistribucion.TabIndex = 58
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label38.Location = New System.Drawing.Point(26, 58)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(157, 25)
        Me.Label38.TabIndex = 59
        Me.Label38.Text = "Información Base rotación:"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label39.Location = New System.Drawing.Point(243, 58)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(124, 25)
        Me.Label39.TabIndex = 61
        Me.Label39.Text = "Ventas a Redistribuir:"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBoxProcesamientoRotacion
        '
        Me.GroupBoxProcesamientoRotacion.Controls.Add(Me.btnProcesarRotacion)
        Me.GroupBoxProcesamientoRotacion.Controls.Add(Me.btnRefrescarInformacionRotacion)
        Me.GroupBoxProcesamientoRotacion.Controls.Add(Me.Label1)
        Me.GroupBoxProcesamientoRotacion.Controls.Add(Me.cmbVersionData_SellOut)
        Me.GroupBoxProcesamientoRotacion.Controls.Add(Me.cmbVersionRegionesVisitaFuerzaVentas_SellOut)
        Me.GroupBoxProcesamientoRotacion.Controls.Add(Me.cmbVersionPlanesExclusion_SellOut)
        Me.GroupBoxProcesamientoRotacion.Controls.Add(Me.Label7)
        Me.GroupBoxProcesamientoRotacion.Controls.Add(Me.cmbVersionSegmentosCompetitivosFuerzaVentas_SellOut)
        Me.GroupBoxProcesamientoRotacion.Controls.Add(Me.Label5)
        Me.GroupBoxProcesamientoRotacion.Controls.Add(Me.Label6)
        Me.GroupBoxProcesamientoRotacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxProcesamientoRotacion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.GroupBoxProcesamientoRotacion.Location = New System.Drawing.Point(54, 15)
        Me.GroupBoxProcesamientoRotacion.Name = "GroupBoxProcesamientoRotacion"
        Me.GroupBoxProcesamientoRotacion.Size = New System.Drawing.Size(856, 177)
        Me.GroupBoxProcesamientoRotacion.TabIndex = 71
        Me.GroupBoxProcesamientoRotacion.TabStop = False
        Me.GroupBoxProcesamientoRotacion.Text = "Procesamiento información Rotación (SellOut)"
        '
        'btnProcesarRotacion
        '
        Me.btnProcesarRotacion.Enabled = False
        Me.btnProcesarRotacion.ImageOptions.Image = CType(resources.GetObject("btnProcesarRotacion.ImageOptions.Image"), System.Drawing.Image)
        Me.btnProcesarRotacion.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.BottomCenter
        Me.btnProcesarRotacion.Location = New System.Drawing.Point(748, 55)
        Me.btnProcesarRotacion.Margin = New System.Windows.Forms.Padding(2)
        Me.btnProcesarRotacion.Name = "btnProcesarRotacion"
        Me.btnProcesarRotacion.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnProcesarRotacion.Size = New System.Drawing.Size(74, 69)
        SuperToolTip20.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem40.ImageOptions.Image = CType(resources.GetObject("resource.Image3"), System.Drawing.Image)
        ToolTipTitleItem40.Text = "Procesamiento final rotación(SellOut)"
        ToolTipItem36.LeftIndent = 6
        ToolTipTitleItem41.LeftIndent = 6
        ToolTipTitleItem41.Text = "Procesamiento final rotación(SellOut)"
        SuperToolTip20.Items.Add(ToolTipTitleItem40)
        SuperToolTip20.Items.Add(ToolTipItem36)
        SuperToolTip20.Items.Add(ToolTipSeparatorItem19)
        SuperToolTip20.Items.Add(ToolTipTitleItem41)
        Me.btnProcesarRotacion.SuperTip = SuperToolTip20
        Me.btnProcesarRotacion.TabIndex = 67
        '
        'btnRefrescarInformacionRotacion
        '
        Me.btnRefrescarInformacionRotacion.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnRefrescarInformacionRotacion.Image = CType(resources.GetObject("btnRefrescarInformacionRotacion.Image"), System.Drawing.Image)
        Me.btnRefrescarInformacionRotacion.Location = New System.Drawing.Point(641, 74)
        Me.btnRefrescarInformacionRotacion.Name = "btnRefrescarInformacionRotacion"
        Me.btnRefrescarInformacionRotacion.Size = New System.Drawing.Size(37, 33)
        Me.btnRefrescarInformacionRotacion.TabIndex = 56
        Me.btnRefrescarInformacionRotacion.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(75, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(265, 24)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "Fecha información Sellout:"
        '
        'cmbVersionData_SellOut
        '
        Me.cmbVersionData_SellOut.AccessibleDescription = "Combo Exclusion Items"
        Me.cmbVersionData_SellOut.AccessibleName = "Combo Exclusion Items"
        Me.cmbVersionData_SellOut.ItemHeight = 15
        Me.cmbVersionData_SellOut.Location = New System.Drawing.Point(365, 32)
        Me.cmbVersionData_SellOut.Name = "cmbVersionData_SellOut"
        Me.cmbVersionData_SellOut.Size = New System.Drawing.Size(210, 23)
        Me.cmbVersionData_SellOut.TabIndex = 31
        '
        'cmbVersionRegionesVisitaFuerzaVentas_SellOut
        '
        Me.cmbVersionRegionesVisitaFuerzaVentas_SellOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmbVersionRegionesVisitaFuerzaVentas_SellOut.FormattingEnabled = True
        Me.cmbVersionRegionesVisitaFuerzaVentas_SellOut.Location = New System.Drawing.Point(365, 94)
        Me.cmbVersionRegionesVisitaFuerzaVentas_SellOut.Name = "cmbVersionRegionesVisitaFuerzaVentas_SellOut"
        Me.cmbVersionRegionesVisitaFuerzaVentas_SellOut.Size = New System.Drawing.Size(210, 23)
        Me.cmbVersionRegionesVisitaFuerzaVentas_SellOut.TabIndex = 37
        '
        'cmbVersionPlanesExclusion_SellOut
        '
        Me.cmbVersionPlanesExclusion_SellOut.AccessibleDescription = "Combo Exclusion Items"
        Me.cmbVersionPlanesExclusion_SellOut.AccessibleName = "Combo Exclusion Items"
        Me.cmbVersionPlanesExclusion_SellOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmbVersionPlanesExclusion_SellOut.ItemHeight = 15
        Me.cmbVersionPlanesExclusion_SellOut.Location = New System.Drawing.Point(365, 125)
        Me.cmbVersionPlanesExclusion_SellOut.Name = "cmbVersionPlanesExclusion_SellOut"
        Me.cmbVersionPlanesExclusion_SellOut.Size = New System.Drawing.Size(210, 23)
        Me.cmbVersionPlanesExclusion_SellOut.TabIndex = 27
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label7.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(75, 124)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(265, 24)
        Me.Label7.TabIndex = 40
        Me.Label7.Text = "Plan de exclusión:"
        '
        'cmbVersionSegmentosCompetitivosFuerzaVentas_SellOut
        '
        Me.cmbVersionSegmentosCompetitivosFuerzaVentas_SellOut.FormattingEnabled = True
        Me.cmbVersionSegmentosCompetitivosFuerzaVentas_SellOut.Location = New System.Drawing.Point(365, 63)
        Me.cmbVersionSegmentosCompetitivosFuerzaVentas_SellOut.Name = "cmbVersionSegmentosCompetitivosFuerzaVentas_SellOut"
        Me.cmbVersionSegmentosCompetitivosFuerzaVentas_SellOut.Size = New System.Drawing.Size(210, 23)
        Me.cmbVersionSegmentosCompetitivosFuerzaVentas_SellOut.TabIndex = 33
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label5.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(75, 62)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(265, 24)
        Me.Label5.TabIndex = 38
        Me.Label5.Text = "Versión segmentos competitivos:"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label6.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(75, 93)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(265, 24)
        Me.Label6.TabIndex = 39
        Me.Label6.Text = "Versión distributivo población:"
        '
        'GroupBoxValidacionIntegralInformacion
        '
        Me.GroupBoxValidacionIntegralInformacion.Controls.Add(Me.btnValidacionintegral)
        Me.GroupBoxValidacionIntegralInformacion.Controls.Add(Me.chk_sincronizacion)
        Me.GroupBoxValidacionIntegralInformacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBoxValidacionIntegralInformacion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.GroupBoxValidacionIntegralInformacion.Location = New System.Drawing.Point(916, 537)
        Me.GroupBoxValidacionIntegralInformacion.Name = "GroupBoxValidacionIntegralInformacion"
        Me.GroupBoxValidacionIntegralInformacion.Size = New System.Drawing.Size(409, 163)
        Me.GroupBoxValidacionIntegralInformacion.TabIndex = 70
        Me.GroupBoxValidacionIntegralInformacion.TabStop = False
        Me.GroupBoxValidacionIntegralInformacion.Text = "Validación Integral Información"
        '
        'btnValidacionintegral
        '
        Me.btnValidacionintegral.Enabled = False
        Me.btnValidacionintegral.ImageOptions.Image = CType(resources.GetObject("btnValidacionintegral.ImageOptions.Image"), System.Drawing.Image)
        Me.btnValidacionintegral.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.BottomCenter
        Me.btnValidacionintegral.Location = New System.Drawing.Point(151, 50)
        Me.btnValidacionintegral.Margin = New System.Windows.Forms.Padding(2)
        Me.btnValidacionintegral.Name = "btnValidacionintegral"
        Me.btnValidacionintegral.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnValidacionintegral.Size = New System.Drawing.Size(118, 85)
        SuperToolTip21.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem42.ImageOptions.Image = CType(resources.GetObject("resource.Image4"), System.Drawing.Image)
        ToolTipTitleItem42.Text = "Validación integral P360°"
        ToolTipItem37.LeftIndent = 6
        ToolTipTitleItem43.LeftIndent = 6
        ToolTipTitleItem43.Text = "Validación integral P360°"
        SuperToolTip21.Items.Add(ToolTipTitleItem42)
        SuperToolTip21.Items.Add(ToolTipItem37)
        SuperToolTip21.Items.Add(ToolTipSeparatorItem20)
        SuperToolTip21.Items.Add(ToolTipTitleItem43)
        Me.btnValidacionintegral.SuperTip = SuperToolTip21
        Me.btnValidacionintegral.TabIndex = 74
        '
        'chk_sincronizacion
        '
        Me.chk_sincronizacion.AccessibleName = "Reporte de resultado de ejecución de comisiones mensuales"
        Me.chk_sincronizacion.AutoSize = True
        Me.chk_sincronizacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_sincronizacion.ForeColor = System.Drawing.Color.MediumBlue
        Me.chk_sincronizacion.Location = New System.Drawing.Point(151, 28)
        Me.chk_sincronizacion.Name = "chk_sincronizacion"
        Me.chk_sincronizacion.Size = New System.Drawing.Size(105, 19)
        Me.chk_sincronizacion.TabIndex = 58
        Me.chk_sincronizacion.Text = "sincronización"
        Me.chk_sincronizacion.UseVisualStyleBackColor = True
        '
        'GroupBox_ProcesaIncentivos_tp_Procesamiento
        '
        Me.GroupBox_ProcesaIncentivos_tp_Procesamiento.Controls.Add(Me.lblAlertaLicenciaP360)
        Me.GroupBox_ProcesaIncentivos_tp_Procesamiento.Controls.Add(Me.btnProcesaIncentivos)
        Me.GroupBox_ProcesaIncentivos_tp_Procesamiento.Controls.Add(Me.Label50)
        Me.GroupBox_ProcesaIncentivos_tp_Procesamiento.Controls.Add(Me.cmbVersionModelo_Comisiones)
        Me.GroupBox_ProcesaIncentivos_tp_Procesamiento.Controls.Add(Me.Label47)
        Me.GroupBox_ProcesaIncentivos_tp_Procesamiento.Controls.Add(Me.cmbVersionPlanesExclusion_Comisiones)
        Me.GroupBox_ProcesaIncentivos_tp_Procesamiento.Controls.Add(Me.btnCalcularInformacionIncentivos)
        Me.GroupBox_ProcesaIncentivos_tp_Procesamiento.Controls.Add(Me.Label4)
        Me.GroupBox_ProcesaIncentivos_tp_Procesamiento.Controls.Add(Me.Label18)
        Me.GroupBox_ProcesaIncentivos_tp_Procesamiento.Controls.Add(Me.cmbTipoProcesoModelo_Comisiones)
        Me.GroupBox_ProcesaIncentivos_tp_Procesamiento.Controls.Add(Me.cmbVersionData_Comisiones)
        Me.GroupBox_ProcesaIncentivos_tp_Procesamiento.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox_ProcesaIncentivos_tp_Procesamiento.ForeColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.GroupBox_ProcesaIncentivos_tp_Procesamiento.Location = New System.Drawing.Point(54, 537)
        Me.GroupBox_ProcesaIncentivos_tp_Procesamiento.Name = "GroupBox_ProcesaIncentivos_tp_Procesamiento"
        Me.GroupBox_ProcesaIncentivos_tp_Procesamiento.Size = New System.Drawing.Size(856, 169)
        Me.GroupBox_ProcesaIncentivos_tp_Procesamiento.TabIndex = 54
        Me.GroupBox_ProcesaIncentivos_tp_Procesamiento.TabStop = False
        Me.GroupBox_ProcesaIncentivos_tp_Procesamiento.Text = "Procesamiento modelos Comisiones"
        '
        'lblAlertaLicenciaP360
        '
        Me.lblAlertaLicenciaP360.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAlertaLicenciaP360.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblAlertaLicenciaP360.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblAlertaLicenciaP360.Appearance.Options.UseBackColor = True
        Me.lblAlertaLicenciaP360.Appearance.Options.UseFont = True
        Me.lblAlertaLicenciaP360.Appearance.Options.UseForeColor = True
        Me.lblAlertaLicenciaP360.Appearance.Options.UseTextOptions = True
        Me.lblAlertaLicenciaP360.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblAlertaLicenciaP360.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblAlertaLicenciaP360.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.lblAlertaLicenciaP360.LineVisible = True
        Me.lblAlertaLicenciaP360.Location = New System.Drawing.Point(0, 151)
        Me.lblAlertaLicenciaP360.Name = "lblAlertaLicenciaP360"
        Me.lblAlertaLicenciaP360.Size = New System.Drawing.Size(1271, 15)
        Me.lblAlertaLicenciaP360.TabIndex = 69
        Me.lblAlertaLicenciaP360.Text = "Información importante. la licencia de la plataforma P360° está vigente por N día" &
    "s."
        Me.lblAlertaLicenciaP360.Visible = False
        '
        'btnProcesaIncentivos
        '
        Me.btnProcesaIncentivos.Enabled = False
        Me.btnProcesaIncentivos.ImageOptions.Image = CType(resources.GetObject("btnProcesaIncentivos.ImageOptions.Image"), System.Drawing.Image)
        Me.btnProcesaIncentivos.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.BottomCenter
        Me.btnProcesaIncentivos.Location = New System.Drawing.Point(748, 56)
        Me.btnProcesaIncentivos.Margin = New System.Windows.Forms.Padding(2)
        Me.btnProcesaIncentivos.Name = "btnProcesaIncentivos"
        Me.btnProcesaIncentivos.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnProcesaIncentivos.Size = New System.Drawing.Size(74, 69)
        SuperToolTip22.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem44.ImageOptions.Image = CType(resources.GetObject("resource.Image5"), System.Drawing.Image)
        ToolTipTitleItem44.Text = "Procesamiento modelos comisiones"
        ToolTipItem38.LeftIndent = 6
        ToolTipItem38.Text = "Permite realizar el cálculo y procesamiento automático de los modelos de comision" &
    "es y pago de incentivos de la fuerza de ventas, basado en los rubros de SellIN/S" &
    "ellOUT/Mercado/Prescripciones"
        ToolTipTitleItem45.LeftIndent = 6
        ToolTipTitleItem45.Text = "Procesamiento modelos comisiones"
        SuperToolTip22.Items.Add(ToolTipTitleItem44)
        SuperToolTip22.Items.Add(ToolTipItem38)
        SuperToolTip22.Items.Add(ToolTipSeparatorItem21)
        SuperToolTip22.Items.Add(ToolTipTitleItem45)
        Me.btnProcesaIncentivos.SuperTip = SuperToolTip22
        Me.btnProcesaIncentivos.TabIndex = 73
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label50.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label50.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label50.Location = New System.Drawing.Point(75, 60)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(265, 24)
        Me.Label50.TabIndex = 72
        Me.Label50.Text = "Versión modelo comisiones:"
        '
        'cmbVersionModelo_Comisiones
        '
        Me.cmbVersionModelo_Comisiones.AccessibleDescription = "Combo Exclusion Items"
        Me.cmbVersionModelo_Comisiones.AccessibleName = "Combo Exclusion Items"
        Me.cmbVersionModelo_Comisiones.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmbVersionModelo_Comisiones.ItemHeight = 15
        Me.cmbVersionModelo_Comisiones.Location = New System.Drawing.Point(365, 61)
        Me.cmbVersionModelo_Comisiones.Name = "cmbVersionModelo_Comisiones"
        Me.cmbVersionModelo_Comisiones.Size = New System.Drawing.Size(210, 23)
        Me.cmbVersionModelo_Comisiones.TabIndex = 71
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label47.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label47.Location = New System.Drawing.Point(75, 92)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(265, 24)
        Me.Label47.TabIndex = 70
        Me.Label47.Text = "Plan de exclusión:"
        '
        'cmbVersionPlanesExclusion_Comisiones
        '
        Me.cmbVersionPlanesExclusion_Comisiones.AccessibleDescription = "Combo Exclusion Items"
        Me.cmbVersionPlanesExclusion_Comisiones.AccessibleName = "Combo Exclusion Items"
        Me.cmbVersionPlanesExclusion_Comisiones.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmbVersionPlanesExclusion_Comisiones.ItemHeight = 15
        Me.cmbVersionPlanesExclusion_Comisiones.Location = New System.Drawing.Point(365, 93)
        Me.cmbVersionPlanesExclusion_Comisiones.Name = "cmbVersionPlanesExclusion_Comisiones"
        Me.cmbVersionPlanesExclusion_Comisiones.Size = New System.Drawing.Size(210, 23)
        Me.cmbVersionPlanesExclusion_Comisiones.TabIndex = 69
        '
        'btnCalcularInformacionIncentivos
        '
        Me.btnCalcularInformacionIncentivos.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnCalcularInformacionIncentivos.Image = CType(resources.GetObject("btnCalcularInformacionIncentivos.Image"), System.Drawing.Image)
        Me.btnCalcularInformacionIncentivos.Location = New System.Drawing.Point(641, 74)
        Me.btnCalcularInformacionIncentivos.Name = "btnCalcularInformacionIncentivos"
        Me.btnCalcularInformacionIncentivos.Size = New System.Drawing.Size(37, 33)
        Me.btnCalcularInformacionIncentivos.TabIndex = 68
        Me.btnCalcularInformacionIncentivos.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label4.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(75, 124)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(265, 24)
        Me.Label4.TabIndex = 67
        Me.Label4.Text = "Tipo de proceso:"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label18.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(75, 28)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(265, 24)
        Me.Label18.TabIndex = 66
        Me.Label18.Text = "Fecha a procesar"
        '
        'cmbTipoProcesoModelo_Comisiones
        '
        Me.cmbTipoProcesoModelo_Comisiones.AccessibleDescription = "Combo Exclusion Items"
        Me.cmbTipoProcesoModelo_Comisiones.AccessibleName = "Combo Exclusion Items"
        Me.cmbTipoProcesoModelo_Comisiones.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmbTipoProcesoModelo_Comisiones.ItemHeight = 15
    End Sub

End Class
