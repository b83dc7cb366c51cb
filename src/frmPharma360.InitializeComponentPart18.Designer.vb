Partial Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart18()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPharma360))
        Dim SuperToolTip61 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem121 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem121 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem121 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem122 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip62 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem123 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem122 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem122 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem124 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip63 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem125 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem123 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem123 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem126 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip64 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem127 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem124 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem124 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem128 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim PivotGridGroup19 As DevExpress.XtraPivotGrid.PivotGridGroup = New DevExpress.XtraPivotGrid.PivotGridGroup()
        Dim PivotGridGroup20 As DevExpress.XtraPivotGrid.PivotGridGroup = New DevExpress.XtraPivotGrid.PivotGridGroup()
        Dim PivotGridGroup21 As DevExpress.XtraPivotGrid.PivotGridGroup = New DevExpress.XtraPivotGrid.PivotGridGroup()
        Dim PivotGridGroup22 As DevExpress.XtraPivotGrid.PivotGridGroup = New DevExpress.XtraPivotGrid.PivotGridGroup()
        Dim PivotGridGroup23 As DevExpress.XtraPivotGrid.PivotGridGroup = New DevExpress.XtraPivotGrid.PivotGridGroup()
        Dim PivotGridGroup24 As DevExpress.XtraPivotGrid.PivotGridGroup = New DevExpress.XtraPivotGrid.PivotGridGroup()
        Dim DataSourceColumnBinding39 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding40 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Me.cmbTipoProcesoModelo_Comisiones.Location = New System.Drawing.Point(365, 125)
        Me.cmbTipoProcesoModelo_Comisiones.Name = "cmbTipoProcesoModelo_Comisiones"
        Me.cmbTipoProcesoModelo_Comisiones.Size = New System.Drawing.Size(210, 23)
        Me.cmbTipoProcesoModelo_Comisiones.TabIndex = 65
        '
        'cmbVersionData_Comisiones
        '
        Me.cmbVersionData_Comisiones.AccessibleDescription = "Combo Exclusion Items"
        Me.cmbVersionData_Comisiones.AccessibleName = "Combo Exclusion Items"
        Me.cmbVersionData_Comisiones.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmbVersionData_Comisiones.ItemHeight = 15
        Me.cmbVersionData_Comisiones.Location = New System.Drawing.Point(365, 29)
        Me.cmbVersionData_Comisiones.Name = "cmbVersionData_Comisiones"
        Me.cmbVersionData_Comisiones.Size = New System.Drawing.Size(210, 23)
        Me.cmbVersionData_Comisiones.TabIndex = 64
        '
        'GroupBox_ProcesaDDD_tp_Procesamiento
        '
        Me.GroupBox_ProcesaDDD_tp_Procesamiento.Controls.Add(Me.btnProcesaInformacionDDD)
        Me.GroupBox_ProcesaDDD_tp_Procesamiento.Controls.Add(Me.btnRefrescarInformacionDDD)
        Me.GroupBox_ProcesaDDD_tp_Procesamiento.Controls.Add(Me.Label25)
        Me.GroupBox_ProcesaDDD_tp_Procesamiento.Controls.Add(Me.Label24)
        Me.GroupBox_ProcesaDDD_tp_Procesamiento.Controls.Add(Me.Label23)
        Me.GroupBox_ProcesaDDD_tp_Procesamiento.Controls.Add(Me.cmbVersionBloquesTerritoriales_Mercado)
        Me.GroupBox_ProcesaDDD_tp_Procesamiento.Controls.Add(Me.cmbVersionSegmentos_Mercado)
        Me.GroupBox_ProcesaDDD_tp_Procesamiento.Controls.Add(Me.cmbVersionData_Mercado)
        Me.GroupBox_ProcesaDDD_tp_Procesamiento.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox_ProcesaDDD_tp_Procesamiento.ForeColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.GroupBox_ProcesaDDD_tp_Procesamiento.Location = New System.Drawing.Point(54, 194)
        Me.GroupBox_ProcesaDDD_tp_Procesamiento.Name = "GroupBox_ProcesaDDD_tp_Procesamiento"
        Me.GroupBox_ProcesaDDD_tp_Procesamiento.Size = New System.Drawing.Size(856, 169)
        Me.GroupBox_ProcesaDDD_tp_Procesamiento.TabIndex = 51
        Me.GroupBox_ProcesaDDD_tp_Procesamiento.TabStop = False
        Me.GroupBox_ProcesaDDD_tp_Procesamiento.Text = "Procesamiento información Mercado de Ventas (Auditoría Mercado)"
        '
        'btnProcesaInformacionDDD
        '
        Me.btnProcesaInformacionDDD.Enabled = False
        Me.btnProcesaInformacionDDD.ImageOptions.Image = CType(resources.GetObject("btnProcesaInformacionDDD.ImageOptions.Image"), System.Drawing.Image)
        Me.btnProcesaInformacionDDD.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.BottomCenter
        Me.btnProcesaInformacionDDD.Location = New System.Drawing.Point(748, 58)
        Me.btnProcesaInformacionDDD.Margin = New System.Windows.Forms.Padding(2)
        Me.btnProcesaInformacionDDD.Name = "btnProcesaInformacionDDD"
        Me.btnProcesaInformacionDDD.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnProcesaInformacionDDD.Size = New System.Drawing.Size(74, 69)
        SuperToolTip61.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem121.ImageOptions.Image = CType(resources.GetObject("resource.Image6"), System.Drawing.Image)
        ToolTipTitleItem121.Text = "Procesamiento auditoria Mercado"
        ToolTipItem121.LeftIndent = 6
        ToolTipTitleItem122.LeftIndent = 6
        ToolTipTitleItem122.Text = "Procesamiento auditoria Mercado"
        SuperToolTip61.Items.Add(ToolTipTitleItem121)
        SuperToolTip61.Items.Add(ToolTipItem121)
        SuperToolTip61.Items.Add(ToolTipSeparatorItem121)
        SuperToolTip61.Items.Add(ToolTipTitleItem122)
        Me.btnProcesaInformacionDDD.SuperTip = SuperToolTip61
        Me.btnProcesaInformacionDDD.TabIndex = 68
        '
        'btnRefrescarInformacionDDD
        '
        Me.btnRefrescarInformacionDDD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnRefrescarInformacionDDD.Image = CType(resources.GetObject("btnRefrescarInformacionDDD.Image"), System.Drawing.Image)
        Me.btnRefrescarInformacionDDD.Location = New System.Drawing.Point(641, 76)
        Me.btnRefrescarInformacionDDD.Name = "btnRefrescarInformacionDDD"
        Me.btnRefrescarInformacionDDD.Size = New System.Drawing.Size(37, 32)
        Me.btnRefrescarInformacionDDD.TabIndex = 58
        Me.btnRefrescarInformacionDDD.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label25.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label25.Location = New System.Drawing.Point(75, 119)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(265, 24)
        Me.Label25.TabIndex = 57
        Me.Label25.Text = "Versión bloques territoriales:"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label24.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(75, 79)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(265, 24)
        Me.Label24.TabIndex = 56
        Me.Label24.Text = "Versión segmentos competitivos:"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label23.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(75, 39)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(265, 24)
        Me.Label23.TabIndex = 55
        Me.Label23.Text = "Fecha información Mercado:"
        '
        'cmbVersionBloquesTerritoriales_Mercado
        '
        Me.cmbVersionBloquesTerritoriales_Mercado.AccessibleDescription = "Combo Exclusion Items"
        Me.cmbVersionBloquesTerritoriales_Mercado.AccessibleName = "Combo Exclusion Items"
        Me.cmbVersionBloquesTerritoriales_Mercado.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmbVersionBloquesTerritoriales_Mercado.ItemHeight = 15
        Me.cmbVersionBloquesTerritoriales_Mercado.Location = New System.Drawing.Point(365, 120)
        Me.cmbVersionBloquesTerritoriales_Mercado.Name = "cmbVersionBloquesTerritoriales_Mercado"
        Me.cmbVersionBloquesTerritoriales_Mercado.Size = New System.Drawing.Size(210, 23)
        Me.cmbVersionBloquesTerritoriales_Mercado.TabIndex = 54
        '
        'cmbVersionSegmentos_Mercado
        '
        Me.cmbVersionSegmentos_Mercado.AccessibleDescription = "Combo Exclusion Items"
        Me.cmbVersionSegmentos_Mercado.AccessibleName = "Combo Exclusion Items"
        Me.cmbVersionSegmentos_Mercado.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmbVersionSegmentos_Mercado.ItemHeight = 15
        Me.cmbVersionSegmentos_Mercado.Location = New System.Drawing.Point(365, 80)
        Me.cmbVersionSegmentos_Mercado.Name = "cmbVersionSegmentos_Mercado"
        Me.cmbVersionSegmentos_Mercado.Size = New System.Drawing.Size(210, 23)
        Me.cmbVersionSegmentos_Mercado.TabIndex = 53
        '
        'cmbVersionData_Mercado
        '
        Me.cmbVersionData_Mercado.AccessibleDescription = "Combo Exclusion Items"
        Me.cmbVersionData_Mercado.AccessibleName = "Combo Exclusion Items"
        Me.cmbVersionData_Mercado.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmbVersionData_Mercado.ItemHeight = 15
        Me.cmbVersionData_Mercado.Location = New System.Drawing.Point(365, 40)
        Me.cmbVersionData_Mercado.Name = "cmbVersionData_Mercado"
        Me.cmbVersionData_Mercado.Size = New System.Drawing.Size(210, 23)
        Me.cmbVersionData_Mercado.TabIndex = 52
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(729, 498)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(0, 13)
        Me.Label16.TabIndex = 47
        '
        'GroupBox_ProcesaRX_tp_Procesamiento
        '
        Me.GroupBox_ProcesaRX_tp_Procesamiento.Controls.Add(Me.btnProcesaInformacionRX)
        Me.GroupBox_ProcesaRX_tp_Procesamiento.Controls.Add(Me.btnRefrescarInformacionRX)
        Me.GroupBox_ProcesaRX_tp_Procesamiento.Controls.Add(Me.Label26)
        Me.GroupBox_ProcesaRX_tp_Procesamiento.Controls.Add(Me.Label27)
        Me.GroupBox_ProcesaRX_tp_Procesamiento.Controls.Add(Me.Label28)
        Me.GroupBox_ProcesaRX_tp_Procesamiento.Controls.Add(Me.cmbVersionFicheroMedico_RX)
        Me.GroupBox_ProcesaRX_tp_Procesamiento.Controls.Add(Me.cmbVersionSegmentos_RX)
        Me.GroupBox_ProcesaRX_tp_Procesamiento.Controls.Add(Me.cmbVersionData_RX)
        Me.GroupBox_ProcesaRX_tp_Procesamiento.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox_ProcesaRX_tp_Procesamiento.ForeColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.GroupBox_ProcesaRX_tp_Procesamiento.Location = New System.Drawing.Point(54, 366)
        Me.GroupBox_ProcesaRX_tp_Procesamiento.Name = "GroupBox_ProcesaRX_tp_Procesamiento"
        Me.GroupBox_ProcesaRX_tp_Procesamiento.Size = New System.Drawing.Size(856, 169)
        Me.GroupBox_ProcesaRX_tp_Procesamiento.TabIndex = 41
        Me.GroupBox_ProcesaRX_tp_Procesamiento.TabStop = False
        Me.GroupBox_ProcesaRX_tp_Procesamiento.Text = "Procesamiento información Prescripciones (Auditoría Prescripciones)"
        '
        'btnProcesaInformacionRX
        '
        Me.btnProcesaInformacionRX.Enabled = False
        Me.btnProcesaInformacionRX.ImageOptions.Image = CType(resources.GetObject("btnProcesaInformacionRX.ImageOptions.Image"), System.Drawing.Image)
        Me.btnProcesaInformacionRX.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.BottomCenter
        Me.btnProcesaInformacionRX.Location = New System.Drawing.Point(748, 58)
        Me.btnProcesaInformacionRX.Margin = New System.Windows.Forms.Padding(2)
        Me.btnProcesaInformacionRX.Name = "btnProcesaInformacionRX"
        Me.btnProcesaInformacionRX.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnProcesaInformacionRX.Size = New System.Drawing.Size(74, 69)
        SuperToolTip62.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem123.ImageOptions.Image = CType(resources.GetObject("resource.Image7"), System.Drawing.Image)
        ToolTipTitleItem123.Text = "Procesamiento auditoria Prescriptiva"
        ToolTipItem122.LeftIndent = 6
        ToolTipTitleItem124.LeftIndent = 6
        ToolTipTitleItem124.Text = "Procesamiento auditoria Prescriptiva"
        SuperToolTip62.Items.Add(ToolTipTitleItem123)
        SuperToolTip62.Items.Add(ToolTipItem122)
        SuperToolTip62.Items.Add(ToolTipSeparatorItem122)
        SuperToolTip62.Items.Add(ToolTipTitleItem124)
        Me.btnProcesaInformacionRX.SuperTip = SuperToolTip62
        Me.btnProcesaInformacionRX.TabIndex = 69
        '
        'btnRefrescarInformacionRX
        '
        Me.btnRefrescarInformacionRX.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnRefrescarInformacionRX.Image = CType(resources.GetObject("btnRefrescarInformacionRX.Image"), System.Drawing.Image)
        Me.btnRefrescarInformacionRX.Location = New System.Drawing.Point(641, 77)
        Me.btnRefrescarInformacionRX.Name = "btnRefrescarInformacionRX"
        Me.btnRefrescarInformacionRX.Size = New System.Drawing.Size(37, 32)
        Me.btnRefrescarInformacionRX.TabIndex = 65
        Me.btnRefrescarInformacionRX.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label26.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label26.Location = New System.Drawing.Point(75, 122)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(265, 24)
        Me.Label26.TabIndex = 64
        Me.Label26.Text = "Versión fichero de visitas"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label27.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(75, 80)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(265, 24)
        Me.Label27.TabIndex = 63
        Me.Label27.Text = "Versión segmentos competitivos:"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label28.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label28.Location = New System.Drawing.Point(75, 38)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(265, 24)
        Me.Label28.TabIndex = 62
        Me.Label28.Text = "Fecha información prescripciones:"
        '
        'cmbVersionFicheroMedico_RX
        '
        Me.cmbVersionFicheroMedico_RX.AccessibleDescription = "Combo Exclusion Items"
        Me.cmbVersionFicheroMedico_RX.AccessibleName = "Combo Exclusion Items"
        Me.cmbVersionFicheroMedico_RX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmbVersionFicheroMedico_RX.ItemHeight = 15
        Me.cmbVersionFicheroMedico_RX.Location = New System.Drawing.Point(365, 123)
        Me.cmbVersionFicheroMedico_RX.Name = "cmbVersionFicheroMedico_RX"
        Me.cmbVersionFicheroMedico_RX.Size = New System.Drawing.Size(210, 23)
        Me.cmbVersionFicheroMedico_RX.TabIndex = 61
        '
        'cmbVersionSegmentos_RX
        '
        Me.cmbVersionSegmentos_RX.AccessibleDescription = "Combo Exclusion Items"
        Me.cmbVersionSegmentos_RX.AccessibleName = "Combo Exclusion Items"
        Me.cmbVersionSegmentos_RX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmbVersionSegmentos_RX.ItemHeight = 15
        Me.cmbVersionSegmentos_RX.Location = New System.Drawing.Point(365, 81)
        Me.cmbVersionSegmentos_RX.Name = "cmbVersionSegmentos_RX"
        Me.cmbVersionSegmentos_RX.Size = New System.Drawing.Size(210, 23)
        Me.cmbVersionSegmentos_RX.TabIndex = 60
        '
        'cmbVersionData_RX
        '
        Me.cmbVersionData_RX.AccessibleDescription = "Combo Exclusion Items"
        Me.cmbVersionData_RX.AccessibleName = "Combo Exclusion Items"
        Me.cmbVersionData_RX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmbVersionData_RX.ItemHeight = 15
        Me.cmbVersionData_RX.Location = New System.Drawing.Point(365, 39)
        Me.cmbVersionData_RX.Name = "cmbVersionData_RX"
        Me.cmbVersionData_RX.Size = New System.Drawing.Size(210, 23)
        Me.cmbVersionData_RX.TabIndex = 59
        '
        'GroupBox_CargasMasivas_tp_Procesamiento
        '
        Me.GroupBox_CargasMasivas_tp_Procesamiento.Controls.Add(Me.btnCargasMasivas)
        Me.GroupBox_CargasMasivas_tp_Procesamiento.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox_CargasMasivas_tp_Procesamiento.ForeColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.GroupBox_CargasMasivas_tp_Procesamiento.Location = New System.Drawing.Point(916, 426)
        Me.GroupBox_CargasMasivas_tp_Procesamiento.Name = "GroupBox_CargasMasivas_tp_Procesamiento"
        Me.GroupBox_CargasMasivas_tp_Procesamiento.Size = New System.Drawing.Size(409, 108)
        Me.GroupBox_CargasMasivas_tp_Procesamiento.TabIndex = 42
        Me.GroupBox_CargasMasivas_tp_Procesamiento.TabStop = False
        Me.GroupBox_CargasMasivas_tp_Procesamiento.Text = "Plataforma cargas masivas"
        '
        'btnCargasMasivas
        '
        Me.btnCargasMasivas.ImageOptions.Image = CType(resources.GetObject("btnCargasMasivas.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCargasMasivas.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.BottomCenter
        Me.btnCargasMasivas.Location = New System.Drawing.Point(151, 18)
        Me.btnCargasMasivas.Margin = New System.Windows.Forms.Padding(2)
        Me.btnCargasMasivas.Name = "btnCargasMasivas"
        Me.btnCargasMasivas.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnCargasMasivas.Size = New System.Drawing.Size(118, 85)
        SuperToolTip63.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem125.ImageOptions.Image = CType(resources.GetObject("resource.Image8"), System.Drawing.Image)
        ToolTipTitleItem125.Text = "Plataforma de cargas masivas"
        ToolTipItem123.LeftIndent = 6
        ToolTipItem123.Text = "Plataforma para cargas masivas, permite realizar la carga de la información requer" &
    "ida de las fuentes externas requeridas para el funcionamiento de la plataforma P" &
    "360°."
        ToolTipTitleItem126.LeftIndent = 6
        ToolTipTitleItem126.Text = "Plataforma de cargas masivas"
        SuperToolTip63.Items.Add(ToolTipTitleItem125)
        SuperToolTip63.Items.Add(ToolTipItem123)
        SuperToolTip63.Items.Add(ToolTipSeparatorItem123)
        SuperToolTip63.Items.Add(ToolTipTitleItem126)
        Me.btnCargasMasivas.SuperTip = SuperToolTip63
        Me.btnCargasMasivas.TabIndex = 67
        '
        'xtp_InformacionGeneralFechasProcesos
        '
        Me.xtp_InformacionGeneralFechasProcesos.Controls.Add(Me.SplitContainerControlInformacionProcesos)
        Me.xtp_InformacionGeneralFechasProcesos.Name = "xtp_InformacionGeneralFechasProcesos"
        Me.xtp_InformacionGeneralFechasProcesos.PageVisible = False
        Me.xtp_InformacionGeneralFechasProcesos.Size = New System.Drawing.Size(1624, 750)
        Me.xtp_InformacionGeneralFechasProcesos.Text = "Información Procesos"
        '
        'SplitContainerControlInformacionProcesos
        '
        Me.SplitContainerControlInformacionProcesos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlInformacionProcesos.Horizontal = False
        Me.SplitContainerControlInformacionProcesos.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControlInformacionProcesos.Name = "SplitContainerControlInformacionProcesos"
        '
        'SplitContainerControlInformacionProcesos.Panel1
        '
        Me.SplitContainerControlInformacionProcesos.Panel1.Controls.Add(Me.Label42)
        Me.SplitContainerControlInformacionProcesos.Panel1.Controls.Add(Me.btnRefrescarInformacionProcesos)
        Me.SplitContainerControlInformacionProcesos.Panel1.Text = "Panel1"
        '
        'SplitContainerControlInformacionProcesos.Panel2
        '
        Me.SplitContainerControlInformacionProcesos.Panel2.Controls.Add(Me.GridControlInformacionProcesos)
        Me.SplitContainerControlInformacionProcesos.Panel2.Text = "Panel2"
        Me.SplitContainerControlInformacionProcesos.Size = New System.Drawing.Size(1624, 750)
        Me.SplitContainerControlInformacionProcesos.SplitterPosition = 65
        Me.SplitContainerControlInformacionProcesos.TabIndex = 79
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(533, 18)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(312, 18)
        Me.Label42.TabIndex = 77
        Me.Label42.Text = "Alertas Informativas, configuración del sistema"
        '
        'btnRefrescarInformacionProcesos
        '
        Me.btnRefrescarInformacionProcesos.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnRefrescarInformacionProcesos.Image = CType(resources.GetObject("btnRefrescarInformacionProcesos.Image"), System.Drawing.Image)
        Me.btnRefrescarInformacionProcesos.Location = New System.Drawing.Point(861, 11)
        Me.btnRefrescarInformacionProcesos.Name = "btnRefrescarInformacionProcesos"
        Me.btnRefrescarInformacionProcesos.Size = New System.Drawing.Size(37, 33)
        Me.btnRefrescarInformacionProcesos.TabIndex = 78
        Me.btnRefrescarInformacionProcesos.UseVisualStyleBackColor = True
        '
        'GridControlInformacionProcesos
        '
        Me.GridControlInformacionProcesos.DataSource = Me.VAPPInformacionValidacionProcesosBindingSource
        Me.GridControlInformacionProcesos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlInformacionProcesos.Location = New System.Drawing.Point(0, 0)
        Me.GridControlInformacionProcesos.MainView = Me.GridView39
        Me.GridControlInformacionProcesos.Name = "GridControlInformacionProcesos"
        Me.GridControlInformacionProcesos.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBox1})
        Me.GridControlInformacionProcesos.Size = New System.Drawing.Size(1624, 679)
        Me.GridControlInformacionProcesos.TabIndex = 76
        Me.GridControlInformacionProcesos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView39})
        '
        'VAPPInformacionValidacionProcesosBindingSource
        '
        Me.VAPPInformacionValidacionProcesosBindingSource.DataMember = "V_APP_InformacionValidacionProcesos"
        Me.VAPPInformacionValidacionProcesosBindingSource.DataSource = Me.DS_v_app_InformacionValidacionProcesos
        '
        'DS_v_app_InformacionValidacionProcesos
        '
        Me.DS_v_app_InformacionValidacionProcesos.DataSetName = "DS_v_app_InformacionValidacionProcesos"
        Me.DS_v_app_InformacionValidacionProcesos.EnforceConstraints = False
        Me.DS_v_app_InformacionValidacionProcesos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView39
        '
        Me.GridView39.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colProceso, Me.colDetalleProceso, Me.colDatosProceso, Me.colAccionaEjecutar, Me.colvalidacion, Me.imagen})
        Me.GridView39.GridControl = Me.GridControlInformacionProcesos
        Me.GridView39.Name = "GridView39"
        Me.GridView39.OptionsView.AllowCellMerge = True
        Me.GridView39.OptionsView.ShowGroupPanel = False
        '
        'colProceso
        '
        Me.colProceso.Caption = "Proceso"
        Me.colProceso.FieldName = "Proceso"
        Me.colProceso.Name = "colProceso"
        Me.colProceso.Visible = True
        Me.colProceso.VisibleIndex = 0
        Me.colProceso.Width = 146
        '
        'colDetalleProceso
        '
        Me.colDetalleProceso.Caption = "Parametro"
        Me.colDetalleProceso.FieldName = "DetalleProceso"
        Me.colDetalleProceso.Name = "colDetalleProceso"
        Me.colDetalleProceso.Visible = True
        Me.colDetalleProceso.VisibleIndex = 1
        Me.colDetalleProceso.Width = 321
        '
        'colDatosProceso
        '
        Me.colDatosProceso.Caption = "Valor"
        Me.colDatosProceso.FieldName = "DatosProceso"
        Me.colDatosProceso.Name = "colDatosProceso"
        Me.colDatosProceso.Visible = True
        Me.colDatosProceso.VisibleIndex = 2
        Me.colDatosProceso.Width = 154
        '
        'colAccionaEjecutar
        '
        Me.colAccionaEjecutar.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.colAccionaEjecutar.AppearanceCell.Options.UseFont = True
        Me.colAccionaEjecutar.Caption = "Acción requerida"
        Me.colAccionaEjecutar.FieldName = "AccionaEjecutar"
        Me.colAccionaEjecutar.Name = "colAccionaEjecutar"
        Me.colAccionaEjecutar.Visible = True
        Me.colAccionaEjecutar.VisibleIndex = 3
        Me.colAccionaEjecutar.Width = 373
        '
        'colvalidacion
        '
        Me.colvalidacion.Caption = "Status"
        Me.colvalidacion.FieldName = "validacion"
        Me.colvalidacion.Name = "colvalidacion"
        Me.colvalidacion.Width = 56
        '
        'imagen
        '
        Me.imagen.ColumnEdit = Me.RepositoryItemImageComboBox1
        Me.imagen.FieldName = "imagen"
        Me.imagen.Name = "imagen"
        Me.imagen.UnboundType = DevExpress.Data.UnboundColumnType.[Object]
        Me.imagen.Visible = True
        Me.imagen.VisibleIndex = 4
        Me.imagen.Width = 54
        '
        'RepositoryItemImageComboBox1
        '
        Me.RepositoryItemImageComboBox1.AutoHeight = False
        Me.RepositoryItemImageComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBox1.Name = "RepositoryItemImageComboBox1"
        Me.RepositoryItemImageComboBox1.SmallImages = Me.ImageCollection1
        '
        'ImageCollection1
        '
        Me.ImageCollection1.ImageStream = CType(resources.GetObject("ImageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        '
        'tp_VentaRotacion_Historica
        '
        Me.tp_VentaRotacion_Historica.Controls.Add(Me.XtraTabControl_RotacionyVentas)
        Me.tp_VentaRotacion_Historica.ImageOptions.Image = CType(resources.GetObject("tp_VentaRotacion_Historica.ImageOptions.Image"), System.Drawing.Image)
        Me.tp_VentaRotacion_Historica.Name = "tp_VentaRotacion_Historica"
        Me.tp_VentaRotacion_Historica.Size = New System.Drawing.Size(1636, 782)
        ToolTipTitleItem127.Text = "Histórico Ventas | Rotación y Plan."
        ToolTipItem124.LeftIndent = 6
        ToolTipItem124.Text = "Ver resultados Histórico Ventas | Rotación y Plan."
        ToolTipTitleItem128.LeftIndent = 6
        ToolTipTitleItem128.Text = "En esta sección se podrá ver los Históricos de Rotación de los  distribuidores c" &
    "omparados con el plan laboratorio para determinar cumplimientos por muchos crite" &
    "rios de búsqueda."
        SuperToolTip64.Items.Add(ToolTipTitleItem127)
        SuperToolTip64.Items.Add(ToolTipItem124)
        SuperToolTip64.Items.Add(ToolTipSeparatorItem124)
        SuperToolTip64.Items.Add(ToolTipTitleItem128)
        Me.tp_VentaRotacion_Historica.SuperTip = SuperToolTip64
        Me.tp_VentaRotacion_Historica.Text = "SellIn |SellOut"
        '
        'XtraTabControl_RotacionyVentas
        '
        Me.XtraTabControl_RotacionyVentas.AppearancePage.HeaderActive.BackColor = System.Drawing.Color.LavenderBlush
        Me.XtraTabControl_RotacionyVentas.AppearancePage.HeaderActive.ForeColor = System.Drawing.Color.Navy
        Me.XtraTabControl_RotacionyVentas.AppearancePage.HeaderActive.Options.UseBackColor = True
        Me.XtraTabControl_RotacionyVentas.AppearancePage.HeaderActive.Options.UseForeColor = True
        Me.XtraTabControl_RotacionyVentas.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.XtraTabControl_RotacionyVentas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl_RotacionyVentas.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl_RotacionyVentas.Name = "XtraTabControl_RotacionyVentas"
        Me.XtraTabControl_RotacionyVentas.SelectedTabPage = Me.xtp_partHist_Ventas
        Me.XtraTabControl_RotacionyVentas.Size = New System.Drawing.Size(1636, 782)
        Me.XtraTabControl_RotacionyVentas.TabIndex = 0
        Me.XtraTabControl_RotacionyVentas.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xtp_partHist_Ventas, Me.xtp_partHist_rot, Me.xtp_partPlanVentasRotacion, Me.xtp_partHist_plan})
        '
        'xtp_partHist_Ventas
        '
        Me.xtp_partHist_Ventas.Controls.Add(Me.SplitContainerControlSELLIN)
        Me.xtp_partHist_Ventas.Name = "xtp_partHist_Ventas"
        Me.xtp_partHist_Ventas.PageEnabled = False
        Me.xtp_partHist_Ventas.Size = New System.Drawing.Size(1624, 750)
        Me.xtp_partHist_Ventas.Text = "Análisis Ventas(SellIn) Histórica"
        '
        'SplitContainerControlSELLIN
        '
        Me.SplitContainerControlSELLIN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlSELLIN.Horizontal = False
        Me.SplitContainerControlSELLIN.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControlSELLIN.Name = "SplitContainerControlSELLIN"
        '
        'SplitContainerControlSELLIN.Panel1
        '
        Me.SplitContainerControlSELLIN.Panel1.Controls.Add(Me.PanelControlPivotGridControl_VentasFACT)
        Me.SplitContainerControlSELLIN.Panel1.MinSize = 58
        Me.SplitContainerControlSELLIN.Panel1.Text = "Panel1"
        '
        'SplitContainerControlSELLIN.Panel2
        '
        Me.SplitContainerControlSELLIN.Panel2.Controls.Add(Me.PivotGridControl_VentasFACT)
        Me.SplitContainerControlSELLIN.Panel2.Text = "Panel2"
        Me.SplitContainerControlSELLIN.Size = New System.Drawing.Size(1624, 750)
        Me.SplitContainerControlSELLIN.SplitterPosition = 70
        Me.SplitContainerControlSELLIN.TabIndex = 24
        Me.SplitContainerControlSELLIN.Text = "SplitContainerControl1"
        '
        'PanelControlPivotGridControl_VentasFACT
        '
        Me.PanelControlPivotGridControl_VentasFACT.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControlPivotGridControl_VentasFACT.Controls.Add(Me.SplitContainerControl10)
        Me.PanelControlPivotGridControl_VentasFACT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControlPivotGridControl_VentasFACT.Location = New System.Drawing.Point(0, 0)
        Me.PanelControlPivotGridControl_VentasFACT.Name = "PanelControlPivotGridControl_VentasFACT"
        Me.PanelControlPivotGridControl_VentasFACT.Padding = New System.Windows.Forms.Padding(4)
        Me.PanelControlPivotGridControl_VentasFACT.Size = New System.Drawing.Size(1624, 70)
        Me.PanelControlPivotGridControl_VentasFACT.TabIndex = 23
        '
        'SplitContainerControl10
        '
        Me.SplitContainerControl10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl10.Location = New System.Drawing.Point(4, 4)
        Me.SplitContainerControl10.Name = "SplitContainerControl10"
        '
        'SplitContainerControl10.Panel1
        '
        Me.SplitContainerControl10.Panel1.Controls.Add(Me.rgReportFACTVentas)
        Me.SplitContainerControl10.Panel1.Text = "Panel1"
        '
        'SplitContainerControl10.Panel2
        '
        Me.SplitContainerControl10.Panel2.Controls.Add(Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_VentasFAC)
        Me.SplitContainerControl10.Panel2.Text = "Panel2"
        Me.SplitContainerControl10.Size = New System.Drawing.Size(1616, 62)
        Me.SplitContainerControl10.SplitterPosition = 615
        Me.SplitContainerControl10.TabIndex = 112
        '
        'rgReportFACTVentas
        '
        Me.rgReportFACTVentas.AutoSize = True
        Me.rgReportFACTVentas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rgReportFACTVentas.EditValue = CType(4, Short)
        Me.rgReportFACTVentas.Location = New System.Drawing.Point(0, 0)
        Me.rgReportFACTVentas.Name = "rgReportFACTVentas"
        Me.rgReportFACTVentas.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgReportFACTVentas.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.rgReportFACTVentas.Properties.Appearance.Options.UseBackColor = True
        Me.rgReportFACTVentas.Properties.Appearance.Options.UseForeColor = True
        Me.rgReportFACTVentas.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.rgReportFACTVentas.Properties.Columns = 3
        Me.rgReportFACTVentas.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Línea"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Distrito"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Representante"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Supervisor"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(4, Short), "Línea/Segmento de Apoyo"), New DevExpress.XtraEditors.Controls.RadioGroupItem(5, "Análisis General")})
        Me.rgReportFACTVentas.Size = New System.Drawing.Size(615, 62)
        Me.rgReportFACTVentas.TabIndex = 21
        '
        'UserControlRecuperaryGrabarPlantillaCubosInformacion_VentasFAC
        '
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_VentasFAC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_VentasFAC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_VentasFAC.Location = New System.Drawing.Point(0, 0)
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_VentasFAC.Margin = New System.Windows.Forms.Padding(4)
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_VentasFAC.Name = "UserControlRecuperaryGrabarPlantillaCubosInformacion_VentasFAC"
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_VentasFAC.Size = New System.Drawing.Size(995, 62)
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_VentasFAC.TabIndex = 111
        '
        'PivotGridControl_VentasFACT
        '
        Me.PivotGridControl_VentasFACT.Appearance.HeaderArea.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.PivotGridControl_VentasFACT.Appearance.HeaderArea.BackColor2 = System.Drawing.Color.LightBlue
        Me.PivotGridControl_VentasFACT.Appearance.HeaderArea.Options.UseBackColor = True
        Me.PivotGridControl_VentasFACT.DataSource = Me.SP_GetFactSELLINBindingSource
        Me.PivotGridControl_VentasFACT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PivotGridControl_VentasFACT.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.fieldFactVentas_ANO, Me.fieldFactVentas_ANIOFISCAL, Me.fieldFactVentas_QUARTER, Me.fieldFactVentas_MES, Me.fieldFactVentas_CodPresentacion, Me.fieldFactVentas_CodCLIENTE, Me.fieldFactVentas_LINEA, Me.fieldFactVentas_PRODUCTO, Me.fieldFactVentas_PRESENTACION, Me.fieldFactVentas_PAIS, Me.fieldFactVentas_REGION, Me.fieldFactVentas_PROVINCIA, Me.fieldFactVentas_CIUDAD, Me.fieldFactVentas_POBLACION, Me.fieldFactVentas_LINEAQUEAPOYA, Me.fieldFactVentas_SEGMENTOQUEAPOYA, Me.fieldFactVentas_CLIENTE, Me.fieldFactVentas_Cadena, Me.fieldFactVentas_GRUPOCLIENTE, Me.fieldFactVentas_CATEGORIACLIENTE, Me.fieldFactVentas_REPRESENTANTE, Me.fieldFactVentas_SUPERVISOR, Me.fieldFactVentas_TIPOGIRA, Me.fieldFactVentas_MARCA_ITEM, Me.fieldFactVentas_TIPO_ITEM, Me.fieldFactVentas_CUENTA_CLAVE, Me.fieldFactVentas_CATEGORIA_ITEM, Me.fieldFactVentas_VERSION_ITEM, Me.fieldFactVentas_FAMILIA1_ITEM, Me.fieldFactVentas_FAMILIA2_ITEM, Me.fieldFactVentas_FAMILIA3_ITEM, Me.fieldFactVentas_EANCODE_ITEM, Me.fieldFactVentas_UPCCODE_ITEM, Me.fieldFactVentas_ItemAtributo1, Me.fieldFactVentas_ItemAtributo2, Me.fieldFactVentas_ItemAtributo3, Me.fieldFactVentas_ItemAtributo4, Me.fieldFactVentas_ClienteAtributo1, Me.fieldFactVentas_ClienteAtributo2, Me.fieldFactVentas_ClienteAtributo3, Me.fieldFactVentas_ClienteAtributo4, Me.fieldFactVentas_CodItem, Me.fieldFactVentas_IdItemPadre, Me.fieldFactVentas_CodItemPadre, Me.fieldFactVentas_ItemPadre, Me.fieldFactVentas_PLAN, Me.fieldFactVentas_VENTA, Me.fieldFactVentas_VENTABRUTA, Me.fieldFactVentas_DESCUENTO, Me.fieldFactVentas_PLAN_ANT, Me.fieldFactVentas_VENTA_ANT, Me.fieldFactVentas_UNIDADESVTA, Me.fieldFactVentas_UNIDADESVTABONIFICADAS, Me.fieldFactVentas_UNIDADESPLAN, Me.fieldFactVentas_PLAN_MSU, Me.fieldFactVentas_VENTA_MSU, Me.fieldFactVentas_PLAN_ANT_MSU, Me.fieldFactVentas_VENTA_ANT_MSU, Me.fieldFactVentas_VentaUnidades_MSU, Me.fieldFactVentas_PlanUnidades_MSU, Me.fieldFactVentas_VENTA_MetricaVertPlanUnidades, Me.fieldFactVentas_VENTA_MetricaVertPlanValores, Me.fieldFactVentas_VENTA_MetricaVertValores, Me.fieldFactVentas_VENTA_MetricaVertUnidades, Me.Calc_fieldFactVentas_CRECIMIENTO, Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES, Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES, Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT, Me.Calc_fieldFactVentas_KPIVALORES, Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU, Me.Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD, Me.Calc_fieldFactVentas_CUMPLIMIENTO_MUSD, Me.Calc_fieldFactVentas_CRECIMIENTO_MSU, Me.Calc_fieldFactVentas_EditorExpresionesNumerico, Me.Calc_fieldFactVentas_EditorExpresionesVariable, Me.fieldFactVentas_CostoVentaMetodo1, Me.Calc_fieldFactVentas_MargenCosto1, Me.Calc_fieldFactVentas_PorcMargenCosto1, Me.fieldFactVentas_CostoVentaMetodo2, Me.Calc_fieldFactVentas_MargenCosto2, Me.Calc_fieldFactVentas_PorcMargenCosto2, Me.fieldFactVentas_PresupuestoCostoVentas})
        PivotGridGroup19.Caption = "periodo anterior($)"
        PivotGridGroup19.Fields.Add(Me.fieldFactVentas_PLAN_ANT)
        PivotGridGroup19.Fields.Add(Me.fieldFactVentas_VENTA_ANT)
        PivotGridGroup19.Fields.Add(Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES_ANT)
        PivotGridGroup20.Caption = "periodo actual($)"
        PivotGridGroup20.Fields.Add(Me.fieldFactVentas_PLAN)
        PivotGridGroup20.Fields.Add(Me.fieldFactVentas_VENTA)
        PivotGridGroup20.Fields.Add(Me.Calc_fieldFactVentas_CUMPLIMIENTOVALORES)
        PivotGridGroup20.Fields.Add(Me.Calc_fieldFactVentas_KPIVALORES)
        PivotGridGroup20.Fields.Add(Me.Calc_fieldFactVentas_CRECIMIENTO)
        PivotGridGroup21.Caption = "periodo anterior(MUSD)"
        PivotGridGroup21.Fields.Add(Me.fieldFactVentas_PLAN_ANT_MSU)
        PivotGridGroup21.Fields.Add(Me.fieldFactVentas_VENTA_ANT_MSU)
        PivotGridGroup21.Fields.Add(Me.Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD)
        PivotGridGroup22.Caption = "periodo actual(MUSD)"
        PivotGridGroup22.Fields.Add(Me.fieldFactVentas_PLAN_MSU)
        PivotGridGroup22.Fields.Add(Me.fieldFactVentas_VENTA_MSU)
        PivotGridGroup22.Fields.Add(Me.Calc_fieldFactVentas_CUMPLIMIENTO_MUSD)
        PivotGridGroup22.Fields.Add(Me.Calc_fieldFactVentas_CRECIMIENTO_MSU)
        PivotGridGroup23.Caption = "unidades"
        PivotGridGroup23.Fields.Add(Me.fieldFactVentas_UNIDADESPLAN)
        PivotGridGroup23.Fields.Add(Me.fieldFactVentas_UNIDADESVTA)
        PivotGridGroup23.Fields.Add(Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES)
        PivotGridGroup24.Caption = "Unidades(MSU)"
        PivotGridGroup24.Fields.Add(Me.fieldFactVentas_PlanUnidades_MSU)
        PivotGridGroup24.Fields.Add(Me.fieldFactVentas_VentaUnidades_MSU)
        PivotGridGroup24.Fields.Add(Me.Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU)
        Me.PivotGridControl_VentasFACT.Groups.AddRange(New DevExpress.XtraPivotGrid.PivotGridGroup() {PivotGridGroup19, PivotGridGroup20, PivotGridGroup21, PivotGridGroup22, PivotGridGroup23, PivotGridGroup24})
        Me.PivotGridControl_VentasFACT.Location = New System.Drawing.Point(0, 0)
        Me.PivotGridControl_VentasFACT.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Style3D
        Me.PivotGridControl_VentasFACT.Name = "PivotGridControl_VentasFACT"
        Me.PivotGridControl_VentasFACT.OptionsBehavior.UseAsyncMode = True
        Me.PivotGridControl_VentasFACT.OptionsCustomization.AllowFilterInCustomizationForm = True
        Me.PivotGridControl_VentasFACT.OptionsCustomization.AllowSortInCustomizationForm = True
        Me.PivotGridControl_VentasFACT.OptionsCustomization.CustomizationFormStyle = DevExpress.XtraPivotGrid.Customization.CustomizationFormStyle.Excel2007
        Me.PivotGridControl_VentasFACT.OptionsData.DataProcessingEngine = DevExpress.XtraPivotGrid.PivotDataProcessingEngine.Optimized
        Me.PivotGridControl_VentasFACT.OptionsPrint.UsePrintAppearance = True
        Me.PivotGridControl_VentasFACT.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemProgressBar1, Me.RepositoryItemButtonEdit1})
        Me.PivotGridControl_VentasFACT.Size = New System.Drawing.Size(1624, 674)
        Me.PivotGridControl_VentasFACT.TabIndex = 17
        '
        'SP_GetFactSELLINBindingSource
        '
        Me.SP_GetFactSELLINBindingSource.DataMember = "SP_GetFactSELLIN"
        Me.SP_GetFactSELLINBindingSource.DataSource = Me.DS_SP_GetFactSELLIN
        '
        'DS_SP_GetFactSELLIN
        '
        Me.DS_SP_GetFactSELLIN.DataSetName = "DS_SP_GetFactSELLIN"
        Me.DS_SP_GetFactSELLIN.EnforceConstraints = False
        Me.DS_SP_GetFactSELLIN.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'fieldFactVentas_CodPresentacion
        '
        Me.fieldFactVentas_CodPresentacion.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldFactVentas_CodPresentacion.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fieldFactVentas_CodPresentacion.Appearance.Cell.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_CodPresentacion.Appearance.Cell.Options.UseFont = True
        Me.fieldFactVentas_CodPresentacion.Appearance.Cell.Options.UseForeColor = True
        Me.fieldFactVentas_CodPresentacion.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_CodPresentacion.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_CodPresentacion.Appearance.CellTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_CodPresentacion.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldFactVentas_CodPresentacion.Appearance.Header.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_CodPresentacion.Appearance.Header.Options.UseForeColor = True
        Me.fieldFactVentas_CodPresentacion.Appearance.Value.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_CodPresentacion.Appearance.Value.Options.UseForeColor = True
        Me.fieldFactVentas_CodPresentacion.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_CodPresentacion.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_CodPresentacion.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Indigo
        Me.fieldFactVentas_CodPresentacion.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldFactVentas_CodPresentacion.AreaIndex = 10
        Me.fieldFactVentas_CodPresentacion.Caption = "Id item"
        DataSourceColumnBinding39.ColumnName = "item_id"
        Me.fieldFactVentas_CodPresentacion.DataBinding = DataSourceColumnBinding39
        Me.fieldFactVentas_CodPresentacion.DisplayFolder = "Item\Códigos"
        Me.fieldFactVentas_CodPresentacion.Name = "fieldFactVentas_CodPresentacion"
        Me.fieldFactVentas_CodPresentacion.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_CodPresentacion.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_CodPresentacion.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.fieldFactVentas_CodPresentacion.SortBySummaryInfo.CustomTotalSummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Sum
        Me.fieldFactVentas_CodPresentacion.SortBySummaryInfo.Field = Me.fieldFactVentas_VENTA
        Me.fieldFactVentas_CodPresentacion.SortBySummaryInfo.FieldName = "valor_venta_neto"
        Me.fieldFactVentas_CodPresentacion.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.fieldFactVentas_CodPresentacion.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.fieldFactVentas_CodPresentacion.Visible = False
        '
        'fieldFactVentas_CodCLIENTE
        '
        Me.fieldFactVentas_CodCLIENTE.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldFactVentas_CodCLIENTE.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fieldFactVentas_CodCLIENTE.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        Me.fieldFactVentas_CodCLIENTE.Appearance.Cell.Options.UseFont = True
        Me.fieldFactVentas_CodCLIENTE.Appearance.Cell.Options.UseForeColor = True
        Me.fieldFactVentas_CodCLIENTE.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.OrangeRed
        Me.fieldFactVentas_CodCLIENTE.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_CodCLIENTE.Appearance.CellTotal.ForeColor = System.Drawing.Color.OrangeRed
        Me.fieldFactVentas_CodCLIENTE.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldFactVentas_CodCLIENTE.Appearance.Header.ForeColor = System.Drawing.Color.OrangeRed
        Me.fieldFactVentas_CodCLIENTE.Appearance.Header.Options.UseForeColor = True
        Me.fieldFactVentas_CodCLIENTE.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Me.fieldFactVentas_CodCLIENTE.Appearance.Value.Options.UseForeColor = True
        Me.fieldFactVentas_CodCLIENTE.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.OrangeRed
        Me.fieldFactVentas_CodCLIENTE.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_CodCLIENTE.Appearance.ValueTotal.ForeColor = System.Drawing.Color.OrangeRed
        Me.fieldFactVentas_CodCLIENTE.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldFactVentas_CodCLIENTE.AreaIndex = 2
        Me.fieldFactVentas_CodCLIENTE.Caption = "Cod cliente"
        DataSourceColumnBinding40.ColumnName = "cod_clidistrib"
        Me.fieldFactVentas_CodCLIENTE.DataBinding = DataSourceColumnBinding40
        Me.fieldFactVentas_CodCLIENTE.DisplayFolder = "Cliente"
        Me.fieldFactVentas_CodCLIENTE.Name = "fieldFactVentas_CodCLIENTE"
        Me.fieldFactVentas_CodCLIENTE.Options.AllowFilter = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_CodCLIENTE.Options.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldFactVentas_CodCLIENTE.Options.FieldFilterPopupMode = DevExpress.XtraPivotGrid.FieldFilterPopupMode.Classic
        Me.fieldFactVentas_CodCLIENTE.SortBySummaryInfo.CustomTotalSummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Sum
        Me.fieldFactVentas_CodCLIENTE.SortBySummaryInfo.Field = Me.fieldFactVentas_VENTA
        Me.fieldFactVentas_CodCLIENTE.SortBySummaryInfo.FieldName = "valor_venta_neto"
        Me.fieldFactVentas_CodCLIENTE.SortMode = DevExpress.XtraPivotGrid.PivotSortMode.Value
        Me.fieldFactVentas_CodCLIENTE.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.fieldFactVentas_CodCLIENTE.Visible = False
        '
        'fieldFactVentas_PRODUCTO
        '
        Me.fieldFactVentas_PRODUCTO.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.fieldFactVentas_PRODUCTO.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fieldFactVentas_PRODUCTO.Appearance.Cell.ForeColor = System.Drawing.Color.Black
        Me.fieldFactVentas_PRODUCTO.Appearance.Cell.Options.UseFont = True
        Me.fieldFactVentas_PRODUCTO.Appearance.Cell.Options.UseForeColor = True
        Me.fieldFactVentas_PRODUCTO.Appearance.CellGrandTotal.ForeColor = System.Drawing.Color.Maroon
        Me.fieldFactVentas_PRODUCTO.Appearance.CellGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_PRODUCTO.Appearance.CellTotal.ForeColor = System.Drawing.Color.Maroon
        Me.fieldFactVentas_PRODUCTO.Appearance.CellTotal.Options.UseForeColor = True
        Me.fieldFactVentas_PRODUCTO.Appearance.Header.ForeColor = System.Drawing.Color.Maroon
        Me.fieldFactVentas_PRODUCTO.Appearance.Header.Options.UseForeColor = True
        Me.fieldFactVentas_PRODUCTO.Appearance.Value.ForeColor = System.Drawing.Color.Black
        Me.fieldFactVentas_PRODUCTO.Appearance.Value.Options.UseForeColor = True
        Me.fieldFactVentas_PRODUCTO.Appearance.ValueGrandTotal.ForeColor = System.Drawing.Color.Maroon
        Me.fieldFactVentas_PRODUCTO.Appearance.ValueGrandTotal.Options.UseForeColor = True
        Me.fieldFactVentas_PRODUCTO.Appearance.ValueTotal.ForeColor = System.Drawing.Color.Maroon
        Me.fieldFactVentas_PRODUCTO.Appearance.ValueTotal.Options.UseForeColor = True
        Me.fieldFactVentas_PRODUCTO.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldFactVentas_PRODUCTO.AreaIndex = 1
        Me.fieldFactVentas_PRODUCTO.Caption = "Producto"
    End Sub

End Class
