Partial Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart41()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPharma360))
        Dim SuperToolTip19 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem28 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem16 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem16 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem29 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip20 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem30 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem17 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem17 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem31 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip21 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem32 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem18 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem18 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem33 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Me.SplitContainerControlCalcularPorcentajesHistoricosPlanning.Panel1.Controls.Add(Me.grpCopiar)
        Me.SplitContainerControlCalcularPorcentajesHistoricosPlanning.Panel1.Text = "Panel1"
        Me.SplitContainerControlCalcularPorcentajesHistoricosPlanning.Panel2.Controls.Add(Me.BindingNavigator12)
        Me.SplitContainerControlCalcularPorcentajesHistoricosPlanning.Panel2.Controls.Add(Me.ToolStripButtonRefrescarProductosEspejp)
        Me.SplitContainerControlCalcularPorcentajesHistoricosPlanning.Panel2.Controls.Add(Me.btnCopiaEspejo_SP_DistribuirPresupuesto)
        Me.SplitContainerControlCalcularPorcentajesHistoricosPlanning.Panel2.Controls.Add(Me.LabelControl17)
        Me.SplitContainerControlCalcularPorcentajesHistoricosPlanning.Panel2.Controls.Add(Me.GridControl_ItemsEspejo)
        Me.SplitContainerControlCalcularPorcentajesHistoricosPlanning.Panel2.Text = "Panel2"
        Me.SplitContainerControlCalcularPorcentajesHistoricosPlanning.Size = New System.Drawing.Size(1628, 754)
        Me.SplitContainerControlCalcularPorcentajesHistoricosPlanning.SplitterPosition = 222
        Me.SplitContainerControlCalcularPorcentajesHistoricosPlanning.TabIndex = 86
        '
        'grpCopiar
        '
        Me.grpCopiar.Controls.Add(Me.GroupBox13)
        Me.grpCopiar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpCopiar.Location = New System.Drawing.Point(0, 0)
        Me.grpCopiar.Name = "grpCopiar"
        Me.grpCopiar.Size = New System.Drawing.Size(1628, 222)
        Me.grpCopiar.TabIndex = 66
        Me.grpCopiar.TabStop = False
        Me.grpCopiar.Text = "Generar distributivo porcentual de Rotación histórica para:"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.ChkcmbBoxEdit_AniosDestinoSP_DistribuirPresupuesto)
        Me.GroupBox13.Controls.Add(Me.ChkcmbBoxEdit_AnioBaseSP_DistribuirPresupuesto)
        Me.GroupBox13.Controls.Add(Me.cmb_versionPLANBaseSP_DistribuirPresupuesto)
        Me.GroupBox13.Controls.Add(Me.PictureBox18)
        Me.GroupBox13.Controls.Add(Me.PictureBox1)
        Me.GroupBox13.Controls.Add(Me.Label21)
        Me.GroupBox13.Controls.Add(Me.chk_RemplazarItemsEspejo)
        Me.GroupBox13.Controls.Add(Me.PictureBox21)
        Me.GroupBox13.Controls.Add(Me.Label30)
        Me.GroupBox13.Controls.Add(Me.PictureBox19)
        Me.GroupBox13.Controls.Add(Me.btnCopiar)
        Me.GroupBox13.Controls.Add(Me.Label19)
        Me.GroupBox13.Controls.Add(Me.PictureBox20)
        Me.GroupBox13.Controls.Add(Me.Label22)
        Me.GroupBox13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox13.Location = New System.Drawing.Point(3, 17)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(1622, 202)
        Me.GroupBox13.TabIndex = 65
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Ayuda"
        '
        'ChkcmbBoxEdit_AniosDestinoSP_DistribuirPresupuesto
        '
        Me.ChkcmbBoxEdit_AniosDestinoSP_DistribuirPresupuesto.EditValue = ""
        Me.ChkcmbBoxEdit_AniosDestinoSP_DistribuirPresupuesto.Location = New System.Drawing.Point(694, 144)
        Me.ChkcmbBoxEdit_AniosDestinoSP_DistribuirPresupuesto.Name = "ChkcmbBoxEdit_AniosDestinoSP_DistribuirPresupuesto"
        Me.ChkcmbBoxEdit_AniosDestinoSP_DistribuirPresupuesto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ChkcmbBoxEdit_AniosDestinoSP_DistribuirPresupuesto.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.CheckedListBoxItem() {New DevExpress.XtraEditors.Controls.CheckedListBoxItem("2027", "2027"), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("2026", "2026"), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("2025", "2025"), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("2024", "2024")})
        Me.ChkcmbBoxEdit_AniosDestinoSP_DistribuirPresupuesto.Size = New System.Drawing.Size(121, 20)
        Me.ChkcmbBoxEdit_AniosDestinoSP_DistribuirPresupuesto.TabIndex = 87
        '
        'ChkcmbBoxEdit_AnioBaseSP_DistribuirPresupuesto
        '
        Me.ChkcmbBoxEdit_AnioBaseSP_DistribuirPresupuesto.Location = New System.Drawing.Point(312, 163)
        Me.ChkcmbBoxEdit_AnioBaseSP_DistribuirPresupuesto.Name = "ChkcmbBoxEdit_AnioBaseSP_DistribuirPresupuesto"
        Me.ChkcmbBoxEdit_AnioBaseSP_DistribuirPresupuesto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ChkcmbBoxEdit_AnioBaseSP_DistribuirPresupuesto.Size = New System.Drawing.Size(121, 20)
        Me.ChkcmbBoxEdit_AnioBaseSP_DistribuirPresupuesto.TabIndex = 85
        '
        'cmb_versionPLANBaseSP_DistribuirPresupuesto
        '
        Me.cmb_versionPLANBaseSP_DistribuirPresupuesto.FormattingEnabled = True
        Me.cmb_versionPLANBaseSP_DistribuirPresupuesto.Items.AddRange(New Object() {"ROTACION", "VENTA DIRECTA"})
        Me.cmb_versionPLANBaseSP_DistribuirPresupuesto.Location = New System.Drawing.Point(312, 127)
        Me.cmb_versionPLANBaseSP_DistribuirPresupuesto.Name = "cmb_versionPLANBaseSP_DistribuirPresupuesto"
        Me.cmb_versionPLANBaseSP_DistribuirPresupuesto.Size = New System.Drawing.Size(121, 21)
        Me.cmb_versionPLANBaseSP_DistribuirPresupuesto.TabIndex = 79
        '
        'PictureBox18
        '
        Me.PictureBox18.Image = CType(resources.GetObject("PictureBox18.Image"), System.Drawing.Image)
        Me.PictureBox18.Location = New System.Drawing.Point(6, 20)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(24, 26)
        Me.PictureBox18.TabIndex = 41
        Me.PictureBox18.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(1210, 87)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 26)
        Me.PictureBox1.TabIndex = 86
        Me.PictureBox1.TabStop = False
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(483, 143)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(205, 22)
        Me.Label21.TabIndex = 60
        Me.Label21.Text = "Forecast y presupuesto para:"
        '
        'chk_RemplazarItemsEspejo
        '
        Me.chk_RemplazarItemsEspejo.AccessibleName = "Sobreescribir Items Espejo?"
        Me.chk_RemplazarItemsEspejo.AutoSize = True
        Me.chk_RemplazarItemsEspejo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_RemplazarItemsEspejo.ForeColor = System.Drawing.Color.MediumBlue
        Me.chk_RemplazarItemsEspejo.Location = New System.Drawing.Point(843, 145)
        Me.chk_RemplazarItemsEspejo.Name = "chk_RemplazarItemsEspejo"
        Me.chk_RemplazarItemsEspejo.Size = New System.Drawing.Size(180, 19)
        Me.chk_RemplazarItemsEspejo.TabIndex = 86
        Me.chk_RemplazarItemsEspejo.Text = "Sobreescribir Items Espejo?"
        Me.chk_RemplazarItemsEspejo.UseVisualStyleBackColor = True
        '
        'PictureBox21
        '
        Me.PictureBox21.Image = CType(resources.GetObject("PictureBox21.Image"), System.Drawing.Image)
        Me.PictureBox21.Location = New System.Drawing.Point(244, 87)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(24, 26)
        Me.PictureBox21.TabIndex = 53
        Me.PictureBox21.TabStop = False
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label30.Location = New System.Drawing.Point(34, 125)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(286, 23)
        Me.Label30.TabIndex = 80
        Me.Label30.Text = "Histórico base para generar presupuesto:"
        '
        'PictureBox19
        '
        Me.PictureBox19.Image = CType(resources.GetObject("PictureBox19.Image"), System.Drawing.Image)
        Me.PictureBox19.Location = New System.Drawing.Point(888, 87)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(24, 26)
        Me.PictureBox19.TabIndex = 55
        Me.PictureBox19.TabStop = False
        '
        'btnCopiar
        '
        Me.btnCopiar.Image = CType(resources.GetObject("btnCopiar.Image"), System.Drawing.Image)
        Me.btnCopiar.Location = New System.Drawing.Point(1195, 125)
        Me.btnCopiar.Name = "btnCopiar"
        Me.btnCopiar.Size = New System.Drawing.Size(55, 59)
        Me.btnCopiar.TabIndex = 64
        Me.btnCopiar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.btnCopiar, "Procesar Distribución basado en el 'año Base' hacia el 'año a Distribuir Plan'")
        Me.btnCopiar.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(36, 161)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(285, 23)
        Me.Label19.TabIndex = 57
        Me.Label19.Text = "Año(s) base para generar presupuesto:"
        '
        'PictureBox20
        '
        Me.PictureBox20.Image = CType(resources.GetObject("PictureBox20.Image"), System.Drawing.Image)
        Me.PictureBox20.Location = New System.Drawing.Point(566, 87)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(24, 26)
        Me.PictureBox20.TabIndex = 54
        Me.PictureBox20.TabStop = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(52, 11)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(696, 91)
        Me.Label22.TabIndex = 42
        Me.Label22.Text = resources.GetString("Label22.Text")
        '
        'BindingNavigator12
        '
        Me.BindingNavigator12.AddNewItem = Me.ToolStripButton1
        Me.BindingNavigator12.BindingSource = Me.TCOPIAESPEJOITEMSBindingSource
        Me.BindingNavigator12.CountItem = Me.ToolStripLabel13
        Me.BindingNavigator12.DeleteItem = Me.ToolStripButton85
        Me.BindingNavigator12.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigator12.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BindingNavigator12.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton86, Me.ToolStripButton87, Me.ToolStripSeparator37, Me.ToolStripTextBox13, Me.ToolStripLabel13, Me.ToolStripSeparator38, Me.ToolStripButton88, Me.ToolStripButton89, Me.ToolStripSeparator39, Me.ToolStripButton1, Me.ToolStripButton85})
        Me.BindingNavigator12.Location = New System.Drawing.Point(7, 3)
        Me.BindingNavigator12.MoveFirstItem = Me.ToolStripButton86
        Me.BindingNavigator12.MoveLastItem = Me.ToolStripButton89
        Me.BindingNavigator12.MoveNextItem = Me.ToolStripButton88
        Me.BindingNavigator12.MovePreviousItem = Me.ToolStripButton87
        Me.BindingNavigator12.Name = "BindingNavigator12"
        Me.BindingNavigator12.PositionItem = Me.ToolStripTextBox13
        Me.BindingNavigator12.Size = New System.Drawing.Size(263, 27)
        Me.BindingNavigator12.TabIndex = 77
        Me.BindingNavigator12.Text = "BindingNavigator1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton1.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton1.Text = "Add new"
        '
        'TCOPIAESPEJOITEMSBindingSource
        '
        Me.TCOPIAESPEJOITEMSBindingSource.DataMember = "T_COPIAESPEJO_ITEMS"
        Me.TCOPIAESPEJOITEMSBindingSource.DataSource = Me.DS_CopiaEspejo_Items
        '
        'DS_CopiaEspejo_Items
        '
        Me.DS_CopiaEspejo_Items.DataSetName = "DS_CopiaEspejo_Items"
        Me.DS_CopiaEspejo_Items.EnforceConstraints = False
        Me.DS_CopiaEspejo_Items.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripLabel13
        '
        Me.ToolStripLabel13.Name = "ToolStripLabel13"
        Me.ToolStripLabel13.Size = New System.Drawing.Size(37, 24)
        Me.ToolStripLabel13.Text = "de {0}"
        Me.ToolStripLabel13.ToolTipText = "Total number of items"
        '
        'ToolStripButton85
        '
        Me.ToolStripButton85.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton85.Image = CType(resources.GetObject("ToolStripButton85.Image"), System.Drawing.Image)
        Me.ToolStripButton85.Name = "ToolStripButton85"
        Me.ToolStripButton85.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton85.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton85.Text = "Delete"
        '
        'ToolStripButton86
        '
        Me.ToolStripButton86.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton86.Image = CType(resources.GetObject("ToolStripButton86.Image"), System.Drawing.Image)
        Me.ToolStripButton86.Name = "ToolStripButton86"
        Me.ToolStripButton86.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton86.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton86.Text = "Move first"
        '
        'ToolStripButton87
        '
        Me.ToolStripButton87.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton87.Image = CType(resources.GetObject("ToolStripButton87.Image"), System.Drawing.Image)
        Me.ToolStripButton87.Name = "ToolStripButton87"
        Me.ToolStripButton87.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton87.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton87.Text = "Move previous"
        '
        'ToolStripSeparator37
        '
        Me.ToolStripSeparator37.Name = "ToolStripSeparator37"
        Me.ToolStripSeparator37.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripTextBox13
        '
        Me.ToolStripTextBox13.AccessibleName = "Position"
        Me.ToolStripTextBox13.AutoSize = False
        Me.ToolStripTextBox13.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBox13.Name = "ToolStripTextBox13"
        Me.ToolStripTextBox13.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox13.Text = "0"
        Me.ToolStripTextBox13.ToolTipText = "Current position"
        '
        'ToolStripSeparator38
        '
        Me.ToolStripSeparator38.Name = "ToolStripSeparator38"
        Me.ToolStripSeparator38.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton88
        '
        Me.ToolStripButton88.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton88.Image = CType(resources.GetObject("ToolStripButton88.Image"), System.Drawing.Image)
        Me.ToolStripButton88.Name = "ToolStripButton88"
        Me.ToolStripButton88.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton88.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton88.Text = "Move next"
        '
        'ToolStripButton89
        '
        Me.ToolStripButton89.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton89.Image = CType(resources.GetObject("ToolStripButton89.Image"), System.Drawing.Image)
        Me.ToolStripButton89.Name = "ToolStripButton89"
        Me.ToolStripButton89.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton89.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton89.Text = "Move last"
        '
        'ToolStripSeparator39
        '
        Me.ToolStripSeparator39.Name = "ToolStripSeparator39"
        Me.ToolStripSeparator39.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButtonRefrescarProductosEspejp
        '
        Me.ToolStripButtonRefrescarProductosEspejp.Image = CType(resources.GetObject("ToolStripButtonRefrescarProductosEspejp.Image"), System.Drawing.Image)
        Me.ToolStripButtonRefrescarProductosEspejp.Location = New System.Drawing.Point(422, 0)
        Me.ToolStripButtonRefrescarProductosEspejp.Name = "ToolStripButtonRefrescarProductosEspejp"
        Me.ToolStripButtonRefrescarProductosEspejp.Size = New System.Drawing.Size(35, 33)
        Me.ToolStripButtonRefrescarProductosEspejp.TabIndex = 78
        Me.ToolStripButtonRefrescarProductosEspejp.UseVisualStyleBackColor = True
        '
        'btnCopiaEspejo_SP_DistribuirPresupuesto
        '
        Me.btnCopiaEspejo_SP_DistribuirPresupuesto.BackgroundImage = CType(resources.GetObject("btnCopiaEspejo_SP_DistribuirPresupuesto.BackgroundImage"), System.Drawing.Image)
        Me.btnCopiaEspejo_SP_DistribuirPresupuesto.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnCopiaEspejo_SP_DistribuirPresupuesto.FlatAppearance.BorderSize = 0
        Me.btnCopiaEspejo_SP_DistribuirPresupuesto.Location = New System.Drawing.Point(1149, 354)
        Me.btnCopiaEspejo_SP_DistribuirPresupuesto.Name = "btnCopiaEspejo_SP_DistribuirPresupuesto"
        Me.btnCopiaEspejo_SP_DistribuirPresupuesto.Size = New System.Drawing.Size(68, 68)
        Me.btnCopiaEspejo_SP_DistribuirPresupuesto.TabIndex = 79
        Me.ToolTip1.SetToolTip(Me.btnCopiaEspejo_SP_DistribuirPresupuesto, "Aplicar Ítems espejo en ""Distribución Presupuesto(%)"" " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btnCopiaEspejo_SP_DistribuirPresupuesto.UseVisualStyleBackColor = True
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.BackColor = System.Drawing.Color.LightCyan
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.Options.UseBackColor = True
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Location = New System.Drawing.Point(612, 4)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(221, 18)
        Me.LabelControl17.TabIndex = 85
        Me.LabelControl17.Text = "CONFIGURACION ITEMS ESPEJO"
        '
        'GridControl_ItemsEspejo
        '
        Me.GridControl_ItemsEspejo.DataSource = Me.TCOPIAESPEJOITEMSBindingSource
        Me.GridControl_ItemsEspejo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl_ItemsEspejo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridControl_ItemsEspejo.Location = New System.Drawing.Point(0, 0)
        Me.GridControl_ItemsEspejo.MainView = Me.GridView_ItemsEspejo
        Me.GridControl_ItemsEspejo.Name = "GridControl_ItemsEspejo"
        Me.GridControl_ItemsEspejo.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox33, Me.RepositoryItemPopupContainerEdit12, Me.RepositoryItemCheckedComboBoxEdit44, Me.RepositoryItemCheckedComboBoxEdit45, Me.RepositoryItemItemSinDistribuir, Me.RepositoryItemItemDistribuidos, Me.RepositoryItemSearchLookUpEditItemsSinDistribuir, Me.RepositoryItemSearchLookUpEditItemsBase})
        Me.GridControl_ItemsEspejo.Size = New System.Drawing.Size(1628, 526)
        Me.GridControl_ItemsEspejo.TabIndex = 76
        Me.GridControl_ItemsEspejo.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView_ItemsEspejo})
        '
        'GridView_ItemsEspejo
        '
        Me.GridView_ItemsEspejo.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ItemsEspejo.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_ItemsEspejo.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ItemsEspejo.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView_ItemsEspejo.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView_ItemsEspejo.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView_ItemsEspejo.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView_ItemsEspejo.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_ItemsEspejo.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridView_ItemsEspejo.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_ItemsEspejo.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView_ItemsEspejo.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView_ItemsEspejo.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView_ItemsEspejo.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView_ItemsEspejo.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_ItemsEspejo.Appearance.Empty.Options.UseBackColor = True
        Me.GridView_ItemsEspejo.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ItemsEspejo.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView_ItemsEspejo.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView_ItemsEspejo.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView_ItemsEspejo.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView_ItemsEspejo.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView_ItemsEspejo.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ItemsEspejo.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridView_ItemsEspejo.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ItemsEspejo.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView_ItemsEspejo.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView_ItemsEspejo.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView_ItemsEspejo.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView_ItemsEspejo.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView_ItemsEspejo.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GridView_ItemsEspejo.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ItemsEspejo.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView_ItemsEspejo.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView_ItemsEspejo.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView_ItemsEspejo.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView_ItemsEspejo.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.GridView_ItemsEspejo.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView_ItemsEspejo.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView_ItemsEspejo.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.GridView_ItemsEspejo.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView_ItemsEspejo.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView_ItemsEspejo.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView_ItemsEspejo.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ItemsEspejo.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ItemsEspejo.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView_ItemsEspejo.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView_ItemsEspejo.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView_ItemsEspejo.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView_ItemsEspejo.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ItemsEspejo.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ItemsEspejo.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView_ItemsEspejo.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView_ItemsEspejo.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView_ItemsEspejo.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView_ItemsEspejo.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView_ItemsEspejo.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView_ItemsEspejo.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView_ItemsEspejo.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView_ItemsEspejo.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView_ItemsEspejo.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView_ItemsEspejo.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.GridView_ItemsEspejo.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView_ItemsEspejo.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView_ItemsEspejo.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView_ItemsEspejo.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView_ItemsEspejo.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView_ItemsEspejo.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView_ItemsEspejo.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView_ItemsEspejo.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridView_ItemsEspejo.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView_ItemsEspejo.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView_ItemsEspejo.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ItemsEspejo.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ItemsEspejo.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView_ItemsEspejo.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView_ItemsEspejo.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView_ItemsEspejo.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView_ItemsEspejo.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView_ItemsEspejo.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView_ItemsEspejo.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridView_ItemsEspejo.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ItemsEspejo.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView_ItemsEspejo.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView_ItemsEspejo.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ItemsEspejo.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView_ItemsEspejo.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridView_ItemsEspejo.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView_ItemsEspejo.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView_ItemsEspejo.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView_ItemsEspejo.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView_ItemsEspejo.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView_ItemsEspejo.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView_ItemsEspejo.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridView_ItemsEspejo.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView_ItemsEspejo.Appearance.Preview.Options.UseBackColor = True
        Me.GridView_ItemsEspejo.Appearance.Preview.Options.UseForeColor = True
        Me.GridView_ItemsEspejo.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView_ItemsEspejo.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView_ItemsEspejo.Appearance.Row.Options.UseBackColor = True
        Me.GridView_ItemsEspejo.Appearance.Row.Options.UseForeColor = True
        Me.GridView_ItemsEspejo.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView_ItemsEspejo.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_ItemsEspejo.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView_ItemsEspejo.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.GridView_ItemsEspejo.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView_ItemsEspejo.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView_ItemsEspejo.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView_ItemsEspejo.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ItemsEspejo.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView_ItemsEspejo.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colanio1, Me.colcod_tipoPresupuesto, Me.colcod_item_nuevo, Me.colcod_item_base})
        Me.GridView_ItemsEspejo.GridControl = Me.GridControl_ItemsEspejo
        Me.GridView_ItemsEspejo.Name = "GridView_ItemsEspejo"
        Me.GridView_ItemsEspejo.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView_ItemsEspejo.OptionsView.EnableAppearanceOddRow = True
        '
        'colanio1
        '
        Me.colanio1.Caption = "Año"
        Me.colanio1.FieldName = "anio"
        Me.colanio1.Name = "colanio1"
        Me.colanio1.OptionsColumn.ReadOnly = True
        Me.colanio1.Visible = True
        Me.colanio1.VisibleIndex = 2
        Me.colanio1.Width = 105
        '
        'colcod_tipoPresupuesto
        '
        Me.colcod_tipoPresupuesto.Caption = "Versión del Presupuesto"
        Me.colcod_tipoPresupuesto.FieldName = "PLAN"
        Me.colcod_tipoPresupuesto.Name = "colcod_tipoPresupuesto"
        Me.colcod_tipoPresupuesto.OptionsColumn.ReadOnly = True
        Me.colcod_tipoPresupuesto.Visible = True
        Me.colcod_tipoPresupuesto.VisibleIndex = 3
        Me.colcod_tipoPresupuesto.Width = 198
        '
        'colcod_item_nuevo
        '
        Me.colcod_item_nuevo.Caption = "Ítem a Distribuir (Basado en Ítem base)"
        Me.colcod_item_nuevo.ColumnEdit = Me.RepositoryItemSearchLookUpEditItemsSinDistribuir
        Me.colcod_item_nuevo.FieldName = "cod_item_nuevo"
        Me.colcod_item_nuevo.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.colcod_item_nuevo.Name = "colcod_item_nuevo"
        Me.colcod_item_nuevo.Visible = True
        Me.colcod_item_nuevo.VisibleIndex = 0
        Me.colcod_item_nuevo.Width = 490
        '
        'RepositoryItemSearchLookUpEditItemsSinDistribuir
        '
        Me.RepositoryItemSearchLookUpEditItemsSinDistribuir.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditItemsSinDistribuir.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditItemsSinDistribuir.DataSource = Me.VITEMSBindingSource_ItemsNOexistentesenPlanxAnio
        Me.RepositoryItemSearchLookUpEditItemsSinDistribuir.DisplayMember = "ITEM"
        Me.RepositoryItemSearchLookUpEditItemsSinDistribuir.Name = "RepositoryItemSearchLookUpEditItemsSinDistribuir"
        Me.RepositoryItemSearchLookUpEditItemsSinDistribuir.PopupView = Me.GridViewItemsEspejoPresupuestacionProductos_ItemaDistribuir
        Me.RepositoryItemSearchLookUpEditItemsSinDistribuir.ValueMember = "ITEM_ID"
        '
        'VITEMSBindingSource_ItemsNOexistentesenPlanxAnio
        '
        Me.VITEMSBindingSource_ItemsNOexistentesenPlanxAnio.DataMember = "V_ITEMS"
        Me.VITEMSBindingSource_ItemsNOexistentesenPlanxAnio.DataSource = Me.DS_V_ITEMS
        '
        'GridViewItemsEspejoPresupuestacionProductos_ItemaDistribuir
        '
        Me.GridViewItemsEspejoPresupuestacionProductos_ItemaDistribuir.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colItemaDistribuir})
        Me.GridViewItemsEspejoPresupuestacionProductos_ItemaDistribuir.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridViewItemsEspejoPresupuestacionProductos_ItemaDistribuir.Name = "GridViewItemsEspejoPresupuestacionProductos_ItemaDistribuir"
        Me.GridViewItemsEspejoPresupuestacionProductos_ItemaDistribuir.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewItemsEspejoPresupuestacionProductos_ItemaDistribuir.OptionsView.ShowGroupPanel = False
        '
        'colItemaDistribuir
        '
        Me.colItemaDistribuir.Caption = "Ítem a Distribuir (Se basará en comportamiento de un Ítem Base)"
        Me.colItemaDistribuir.FieldName = "ITEM"
        Me.colItemaDistribuir.Name = "colItemaDistribuir"
        Me.colItemaDistribuir.Visible = True
        Me.colItemaDistribuir.VisibleIndex = 0
        '
        'colcod_item_base
        '
        Me.colcod_item_base.Caption = "Ítem Base (Basar distribución en comportamiento de este Ítem)"
        Me.colcod_item_base.ColumnEdit = Me.RepositoryItemSearchLookUpEditItemsBase
        Me.colcod_item_base.FieldName = "cod_item_base"
        Me.colcod_item_base.Name = "colcod_item_base"
        Me.colcod_item_base.Visible = True
        Me.colcod_item_base.VisibleIndex = 1
        Me.colcod_item_base.Width = 570
        '
        'RepositoryItemSearchLookUpEditItemsBase
        '
        Me.RepositoryItemSearchLookUpEditItemsBase.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditItemsBase.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditItemsBase.DataSource = Me.VITEMSBindingSourceItemsexistentesenPlanxAnio
        Me.RepositoryItemSearchLookUpEditItemsBase.DisplayMember = "ITEM"
        Me.RepositoryItemSearchLookUpEditItemsBase.Name = "RepositoryItemSearchLookUpEditItemsBase"
        Me.RepositoryItemSearchLookUpEditItemsBase.PopupView = Me.GridViewItemsEspejoPresupuestacionProductos_ItemBase
        Me.RepositoryItemSearchLookUpEditItemsBase.ValueMember = "ITEM_ID"
        '
        'VITEMSBindingSourceItemsexistentesenPlanxAnio
        '
        Me.VITEMSBindingSourceItemsexistentesenPlanxAnio.DataMember = "V_ITEMS"
        Me.VITEMSBindingSourceItemsexistentesenPlanxAnio.DataSource = Me.DS_V_ITEMS
        '
        'GridViewItemsEspejoPresupuestacionProductos_ItemBase
        '
        Me.GridViewItemsEspejoPresupuestacionProductos_ItemBase.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colItemBase})
        Me.GridViewItemsEspejoPresupuestacionProductos_ItemBase.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridViewItemsEspejoPresupuestacionProductos_ItemBase.Name = "GridViewItemsEspejoPresupuestacionProductos_ItemBase"
        Me.GridViewItemsEspejoPresupuestacionProductos_ItemBase.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewItemsEspejoPresupuestacionProductos_ItemBase.OptionsView.ShowGroupPanel = False
        '
        'colItemBase
        '
        Me.colItemBase.Caption = "Ítem Base (Cuyo comportamiento servirá para distribuir al Ítem nuevo)"
        Me.colItemBase.FieldName = "ITEM"
        Me.colItemBase.Name = "colItemBase"
        Me.colItemBase.Visible = True
        Me.colItemBase.VisibleIndex = 0
        '
        'RepositoryItemComboBox33
        '
        Me.RepositoryItemComboBox33.AutoHeight = False
        Me.RepositoryItemComboBox33.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox33.Name = "RepositoryItemComboBox33"
        '
        'RepositoryItemPopupContainerEdit12
        '
        Me.RepositoryItemPopupContainerEdit12.AutoHeight = False
        Me.RepositoryItemPopupContainerEdit12.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemPopupContainerEdit12.Name = "RepositoryItemPopupContainerEdit12"
        '
        'RepositoryItemCheckedComboBoxEdit44
        '
        Me.RepositoryItemCheckedComboBoxEdit44.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit44.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit44.DataSource = Me.VITEMSBindingSource
        Me.RepositoryItemCheckedComboBoxEdit44.DisplayMember = "ITEM"
        Me.RepositoryItemCheckedComboBoxEdit44.Name = "RepositoryItemCheckedComboBoxEdit44"
        Me.RepositoryItemCheckedComboBoxEdit44.ValueMember = "ITEM_COD"
        '
        'RepositoryItemCheckedComboBoxEdit45
        '
        Me.RepositoryItemCheckedComboBoxEdit45.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit45.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit45.DataSource = Me.TdistribuidoresBindingSource
        Me.RepositoryItemCheckedComboBoxEdit45.DisplayMember = "fantasiacomercial"
        Me.RepositoryItemCheckedComboBoxEdit45.Name = "RepositoryItemCheckedComboBoxEdit45"
        Me.RepositoryItemCheckedComboBoxEdit45.ValueMember = "distribuidor"
        '
        'RepositoryItemItemSinDistribuir
        '
        Me.RepositoryItemItemSinDistribuir.AutoHeight = False
        Me.RepositoryItemItemSinDistribuir.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemItemSinDistribuir.DataSource = Me.VITEMSBindingSource_ItemsNOexistentesenPlanxAnio
        Me.RepositoryItemItemSinDistribuir.DisplayMember = "ITEM"
        Me.RepositoryItemItemSinDistribuir.Name = "RepositoryItemItemSinDistribuir"
        Me.RepositoryItemItemSinDistribuir.ValueMember = "ITEM_COD"
        '
        'RepositoryItemItemDistribuidos
        '
        Me.RepositoryItemItemDistribuidos.AutoHeight = False
        Me.RepositoryItemItemDistribuidos.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemItemDistribuidos.DataSource = Me.VITEMSBindingSourceItemsexistentesenPlanxAnio
        Me.RepositoryItemItemDistribuidos.DisplayMember = "ITEM"
        Me.RepositoryItemItemDistribuidos.Name = "RepositoryItemItemDistribuidos"
        Me.RepositoryItemItemDistribuidos.ValueMember = "ITEM_COD"
        '
        'xtp_AplicacionDistribucionMetTarget
        '
        Me.xtp_AplicacionDistribucionMetTarget.Controls.Add(Me.SplitContainerControl3)
        Me.xtp_AplicacionDistribucionMetTarget.Name = "xtp_AplicacionDistribucionMetTarget"
        Me.xtp_AplicacionDistribucionMetTarget.Size = New System.Drawing.Size(1628, 754)
        Me.xtp_AplicacionDistribucionMetTarget.Text = "Mecanismos Proyección Forecast [Presupuesto Linea Base]"
        '
        'SplitContainerControl3
        '
        Me.SplitContainerControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl3.Horizontal = False
        Me.SplitContainerControl3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl3.Name = "SplitContainerControl3"
        Me.SplitContainerControl3.Panel1.Controls.Add(Me.GroupBox2)
        Me.SplitContainerControl3.Panel1.Text = "Panel1"
        Me.SplitContainerControl3.Panel2.Controls.Add(Me.btnRefrescaPlanNoDistribuido)
        Me.SplitContainerControl3.Panel2.Controls.Add(Me.GridControl_PresupuestoNoDistribuido)
        Me.SplitContainerControl3.Panel2.Text = "Panel2"
        Me.SplitContainerControl3.Size = New System.Drawing.Size(1628, 754)
        Me.SplitContainerControl3.SplitterPosition = 201
        Me.SplitContainerControl3.TabIndex = 84
        Me.SplitContainerControl3.Text = "SplitContainerControl3"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBoxDistribucionPlan_CargarPlanNoDistribuido)
        Me.GroupBox2.Controls.Add(Me.GroupControlGrabarInformacionForecastAccuracy)
        Me.GroupBox2.Controls.Add(Me.GroupBoxDistribucionPlan_MetodosProyeccion)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(1)
        Me.GroupBox2.Size = New System.Drawing.Size(1628, 201)
        Me.GroupBox2.TabIndex = 85
        Me.GroupBox2.TabStop = False
        '
        'GroupBoxDistribucionPlan_CargarPlanNoDistribuido
        '
        Me.GroupBoxDistribucionPlan_CargarPlanNoDistribuido.Controls.Add(Me.CheckButtonForecastMetodo3CargaLineaBase)
        Me.GroupBoxDistribucionPlan_CargarPlanNoDistribuido.Controls.Add(Me.CheckButtonForecastMetodo2ProyeccionTradicional360)
        Me.GroupBoxDistribucionPlan_CargarPlanNoDistribuido.Controls.Add(Me.CheckButtonForecastMetodo1RespetarLineaBase)
        Me.GroupBoxDistribucionPlan_CargarPlanNoDistribuido.Location = New System.Drawing.Point(20, 15)
        Me.GroupBoxDistribucionPlan_CargarPlanNoDistribuido.Name = "GroupBoxDistribucionPlan_CargarPlanNoDistribuido"
        Me.GroupBoxDistribucionPlan_CargarPlanNoDistribuido.Padding = New System.Windows.Forms.Padding(1)
        Me.GroupBoxDistribucionPlan_CargarPlanNoDistribuido.Size = New System.Drawing.Size(368, 180)
        Me.GroupBoxDistribucionPlan_CargarPlanNoDistribuido.TabIndex = 82
        Me.GroupBoxDistribucionPlan_CargarPlanNoDistribuido.TabStop = False
        Me.GroupBoxDistribucionPlan_CargarPlanNoDistribuido.Text = "Métodos de generación de ""Presupuesto No Distribuido"""
        '
        'CheckButtonForecastMetodo3CargaLineaBase
        '
        Me.CheckButtonForecastMetodo3CargaLineaBase.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.CheckButtonForecastMetodo3CargaLineaBase.ImageOptions.SvgImage = CType(resources.GetObject("CheckButtonForecastMetodo3CargaLineaBase.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.CheckButtonForecastMetodo3CargaLineaBase.Location = New System.Drawing.Point(226, 52)
        Me.CheckButtonForecastMetodo3CargaLineaBase.Name = "CheckButtonForecastMetodo3CargaLineaBase"
        Me.CheckButtonForecastMetodo3CargaLineaBase.Size = New System.Drawing.Size(75, 66)
        SuperToolTip19.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem28.ImageOptions.Image = CType(resources.GetObject("resource.Image9"), System.Drawing.Image)
        ToolTipTitleItem28.Text = resources.GetString("ToolTipTitleItem28.Text")
        ToolTipItem16.LeftIndent = 6
        ToolTipItem16.Text = "Este proceso permite cargar el presupuesto no distribuido en el formato requerido" & _
    " por P360°, respetando la distribución externa establecida por la compañía, ya s" & _
    "ea de manera manual o automática." & Global.Microsoft.VisualBasic.ChrW(8203) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(8203)
        ToolTipTitleItem29.LeftIndent = 6
        ToolTipTitleItem29.Text = "<b>Importar presupuesto 'No Distribuido' desde fuentes externas" & Global.Microsoft.VisualBasic.ChrW(8203) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "</b>"
        SuperToolTip19.Items.Add(ToolTipTitleItem28)
        SuperToolTip19.Items.Add(ToolTipItem16)
        SuperToolTip19.Items.Add(ToolTipSeparatorItem16)
        SuperToolTip19.Items.Add(ToolTipTitleItem29)
        Me.CheckButtonForecastMetodo3CargaLineaBase.SuperTip = SuperToolTip19
        Me.CheckButtonForecastMetodo3CargaLineaBase.TabIndex = 128
        '
        'CheckButtonForecastMetodo2ProyeccionTradicional360
        '
        Me.CheckButtonForecastMetodo2ProyeccionTradicional360.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.CheckButtonForecastMetodo2ProyeccionTradicional360.ImageOptions.SvgImage = CType(resources.GetObject("CheckButtonForecastMetodo2ProyeccionTradicional360.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.CheckButtonForecastMetodo2ProyeccionTradicional360.Location = New System.Drawing.Point(131, 52)
        Me.CheckButtonForecastMetodo2ProyeccionTradicional360.Name = "CheckButtonForecastMetodo2ProyeccionTradicional360"
        Me.CheckButtonForecastMetodo2ProyeccionTradicional360.Size = New System.Drawing.Size(75, 66)
        SuperToolTip20.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem30.ImageOptions.Image = CType(resources.GetObject("resource.Image10"), System.Drawing.Image)
        ToolTipTitleItem30.Text = resources.GetString("ToolTipTitleItem30.Text")
        ToolTipItem17.LeftIndent = 6
        ToolTipItem17.Text = resources.GetString("ToolTipItem16.Text")
        ToolTipTitleItem31.LeftIndent = 6
        ToolTipTitleItem31.Text = "<b>Generar el presupuesto no distribuido" & Global.Microsoft.VisualBasic.ChrW(10) & "</b>"
        SuperToolTip20.Items.Add(ToolTipTitleItem30)
        SuperToolTip20.Items.Add(ToolTipItem17)
        SuperToolTip20.Items.Add(ToolTipSeparatorItem17)
        SuperToolTip20.Items.Add(ToolTipTitleItem31)
        Me.CheckButtonForecastMetodo2ProyeccionTradicional360.SuperTip = SuperToolTip20
        Me.CheckButtonForecastMetodo2ProyeccionTradicional360.TabIndex = 127
        '
        'CheckButtonForecastMetodo1RespetarLineaBase
        '
        Me.CheckButtonForecastMetodo1RespetarLineaBase.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.CheckButtonForecastMetodo1RespetarLineaBase.ImageOptions.SvgImage = CType(resources.GetObject("CheckButtonForecastMetodo1RespetarLineaBase.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.CheckButtonForecastMetodo1RespetarLineaBase.Location = New System.Drawing.Point(36, 52)
        Me.CheckButtonForecastMetodo1RespetarLineaBase.Name = "CheckButtonForecastMetodo1RespetarLineaBase"
        Me.CheckButtonForecastMetodo1RespetarLineaBase.Size = New System.Drawing.Size(75, 66)
        SuperToolTip21.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem32.ImageOptions.Image = CType(resources.GetObject("resource.Image11"), System.Drawing.Image)
        ToolTipTitleItem32.Text = "<b>Refrescar/mostrar el presupuesto no distribuido existente." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "</b>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Este proces" & _
    "o puede ser generado por Pharma360° o por mecanismos externos."
        ToolTipItem18.LeftIndent = 6
        ToolTipItem18.Text = resources.GetString("ToolTipItem17.Text")
        ToolTipTitleItem33.LeftIndent = 6
        ToolTipTitleItem33.Text = "<b>Refrescar/mostrar el presupuesto no distribuido existente." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "</b>"
        SuperToolTip21.Items.Add(ToolTipTitleItem32)
        SuperToolTip21.Items.Add(ToolTipItem18)
        SuperToolTip21.Items.Add(ToolTipSeparatorItem18)
        SuperToolTip21.Items.Add(ToolTipTitleItem33)
        Me.CheckButtonForecastMetodo1RespetarLineaBase.SuperTip = SuperToolTip21
        Me.CheckButtonForecastMetodo1RespetarLineaBase.TabIndex = 126
        '
        'GroupControlGrabarInformacionForecastAccuracy
        '
        Me.GroupControlGrabarInformacionForecastAccuracy.Controls.Add(Me.TextBox_Forecast_Version)

    End Sub

End Class
