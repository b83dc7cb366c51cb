Partial Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart39()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPharma360))
        '
        'RepositoryItemCheckedComboBoxEdit_LINEA
        '
        Me.RepositoryItemCheckedComboBoxEdit_LINEA.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit_LINEA.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit_LINEA.DisplayMember = "NOMBRE"
        Me.RepositoryItemCheckedComboBoxEdit_LINEA.Name = "RepositoryItemCheckedComboBoxEdit_LINEA"
        Me.RepositoryItemCheckedComboBoxEdit_LINEA.ValueMember = "COD_LINEA"
        '
        'RepositoryItemCheckedComboBoxEdit_lineas
        '
        Me.RepositoryItemCheckedComboBoxEdit_lineas.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit_lineas.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit_lineas.DataSource = Me.TLINEASBindingSource3
        Me.RepositoryItemCheckedComboBoxEdit_lineas.DisplayMember = "NOMBRE"
        Me.RepositoryItemCheckedComboBoxEdit_lineas.Name = "RepositoryItemCheckedComboBoxEdit_lineas"
        Me.RepositoryItemCheckedComboBoxEdit_lineas.ValueMember = "COD_LINEA"
        '
        'xtp_ProductividadRecetaria
        '
        Me.xtp_ProductividadRecetaria.Controls.Add(Me.SplitContainerControlCampanasProductividadRX)
        Me.xtp_ProductividadRecetaria.Name = "xtp_ProductividadRecetaria"
        Me.xtp_ProductividadRecetaria.Size = New System.Drawing.Size(1628, 754)
        Me.xtp_ProductividadRecetaria.Text = "Campañas productividad recetaria"
        '
        'SplitContainerControlCampanasProductividadRX
        '
        Me.SplitContainerControlCampanasProductividadRX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlCampanasProductividadRX.Horizontal = False
        Me.SplitContainerControlCampanasProductividadRX.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControlCampanasProductividadRX.Name = "SplitContainerControlCampanasProductividadRX"
        '
        'SplitContainerControlCampanasProductividadRX.Panel1
        '
        Me.SplitContainerControlCampanasProductividadRX.Panel1.Controls.Add(Me.SplitContainerControlCampanasProductividadRX_A)
        Me.SplitContainerControlCampanasProductividadRX.Panel1.Text = "Panel1"
        '
        'SplitContainerControlCampanasProductividadRX.Panel2
        '
        Me.SplitContainerControlCampanasProductividadRX.Panel2.Controls.Add(Me.LabelControl8)
        Me.SplitContainerControlCampanasProductividadRX.Panel2.Controls.Add(Me.GridControl7)
        Me.SplitContainerControlCampanasProductividadRX.Panel2.Text = "Panel2"
        Me.SplitContainerControlCampanasProductividadRX.Size = New System.Drawing.Size(1628, 754)
        Me.SplitContainerControlCampanasProductividadRX.SplitterPosition = 255
        Me.SplitContainerControlCampanasProductividadRX.TabIndex = 93
        '
        'SplitContainerControlCampanasProductividadRX_A
        '
        Me.SplitContainerControlCampanasProductividadRX_A.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlCampanasProductividadRX_A.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControlCampanasProductividadRX_A.Name = "SplitContainerControlCampanasProductividadRX_A"
        '
        'SplitContainerControlCampanasProductividadRX_A.Panel1
        '
        Me.SplitContainerControlCampanasProductividadRX_A.Panel1.Controls.Add(Me.SplitContainerControlCampanasProductividadRX_A_1)
        Me.SplitContainerControlCampanasProductividadRX_A.Panel1.Text = "Panel1"
        '
        'SplitContainerControlCampanasProductividadRX_A.Panel2
        '
        Me.SplitContainerControlCampanasProductividadRX_A.Panel2.Controls.Add(Me.SplitContainerControlCampanasProductividadRX_A_2)
        Me.SplitContainerControlCampanasProductividadRX_A.Panel2.Text = "Panel2"
        Me.SplitContainerControlCampanasProductividadRX_A.Size = New System.Drawing.Size(1628, 255)
        Me.SplitContainerControlCampanasProductividadRX_A.SplitterPosition = 827
        Me.SplitContainerControlCampanasProductividadRX_A.TabIndex = 0
        '
        'SplitContainerControlCampanasProductividadRX_A_1
        '
        Me.SplitContainerControlCampanasProductividadRX_A_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlCampanasProductividadRX_A_1.Horizontal = False
        Me.SplitContainerControlCampanasProductividadRX_A_1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControlCampanasProductividadRX_A_1.Name = "SplitContainerControlCampanasProductividadRX_A_1"
        '
        'SplitContainerControlCampanasProductividadRX_A_1.Panel1
        '
        Me.SplitContainerControlCampanasProductividadRX_A_1.Panel1.Controls.Add(Me.LabelControl5)
        Me.SplitContainerControlCampanasProductividadRX_A_1.Panel1.Controls.Add(Me.PictureBox3)
        Me.SplitContainerControlCampanasProductividadRX_A_1.Panel1.Controls.Add(Me.BindingNavigator4)
        Me.SplitContainerControlCampanasProductividadRX_A_1.Panel1.Controls.Add(Me.btnRefrescaCampanas)
        Me.SplitContainerControlCampanasProductividadRX_A_1.Panel1.Text = "Panel1"
        '
        'SplitContainerControlCampanasProductividadRX_A_1.Panel2
        '
        Me.SplitContainerControlCampanasProductividadRX_A_1.Panel2.Controls.Add(Me.GridControlCampanas)
        Me.SplitContainerControlCampanasProductividadRX_A_1.Panel2.Text = "Panel2"
        Me.SplitContainerControlCampanasProductividadRX_A_1.Size = New System.Drawing.Size(827, 255)
        Me.SplitContainerControlCampanasProductividadRX_A_1.SplitterPosition = 39
        Me.SplitContainerControlCampanasProductividadRX_A_1.TabIndex = 0
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.BackColor = System.Drawing.Color.GhostWhite
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl5.Appearance.Options.UseBackColor = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(35, 15)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(55, 13)
        Me.LabelControl5.TabIndex = 90
        Me.LabelControl5.Text = "CAMPAÑAS"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(3, 5)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(26, 32)
        Me.PictureBox3.TabIndex = 88
        Me.PictureBox3.TabStop = False
        '
        'BindingNavigator4
        '
        Me.BindingNavigator4.AddNewItem = Me.ToolStripButton113
        Me.BindingNavigator4.BindingSource = Me.TCAMPANASPANELMEDICOBindingSource
        Me.BindingNavigator4.CountItem = Me.ToolStripLabel17
        Me.BindingNavigator4.DeleteItem = Me.ToolStripButton114
        Me.BindingNavigator4.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigator4.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BindingNavigator4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton115, Me.ToolStripButton116, Me.ToolStripSeparator49, Me.ToolStripTextBox17, Me.ToolStripLabel17, Me.ToolStripSeparator50, Me.ToolStripButton117, Me.ToolStripButton118, Me.ToolStripSeparator51, Me.ToolStripButton113, Me.ToolStripButton114, Me.ToolStripButton119, Me.btnGrabarCampanasProductividad})
        Me.BindingNavigator4.Location = New System.Drawing.Point(406, 8)
        Me.BindingNavigator4.MoveFirstItem = Me.ToolStripButton115
        Me.BindingNavigator4.MoveLastItem = Me.ToolStripButton118
        Me.BindingNavigator4.MoveNextItem = Me.ToolStripButton117
        Me.BindingNavigator4.MovePreviousItem = Me.ToolStripButton116
        Me.BindingNavigator4.Name = "BindingNavigator4"
        Me.BindingNavigator4.PositionItem = Me.ToolStripTextBox17
        Me.BindingNavigator4.Size = New System.Drawing.Size(310, 27)
        Me.BindingNavigator4.TabIndex = 84
        Me.BindingNavigator4.Text = "BindingNavigator1"
        '
        'ToolStripButton113
        '
        Me.ToolStripButton113.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton113.Image = CType(resources.GetObject("ToolStripButton113.Image"), System.Drawing.Image)
        Me.ToolStripButton113.Name = "ToolStripButton113"
        Me.ToolStripButton113.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton113.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton113.Text = "Add new"
        '
        'TCAMPANASPANELMEDICOBindingSource
        '
        Me.TCAMPANASPANELMEDICOBindingSource.DataMember = "T_CAMPANAS_PANELMEDICO"
        Me.TCAMPANASPANELMEDICOBindingSource.DataSource = Me.DS_T_CAMPANAS_PANELMEDICO
        '
        'DS_T_CAMPANAS_PANELMEDICO
        '
        Me.DS_T_CAMPANAS_PANELMEDICO.DataSetName = "DS_T_CAMPANAS_PANELMEDICO"
        Me.DS_T_CAMPANAS_PANELMEDICO.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripLabel17
        '
        Me.ToolStripLabel17.Name = "ToolStripLabel17"
        Me.ToolStripLabel17.Size = New System.Drawing.Size(37, 24)
        Me.ToolStripLabel17.Text = "de {0}"
        Me.ToolStripLabel17.ToolTipText = "Total number of items"
        '
        'ToolStripButton114
        '
        Me.ToolStripButton114.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton114.Image = CType(resources.GetObject("ToolStripButton114.Image"), System.Drawing.Image)
        Me.ToolStripButton114.Name = "ToolStripButton114"
        Me.ToolStripButton114.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton114.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton114.Text = "Delete"
        '
        'ToolStripButton115
        '
        Me.ToolStripButton115.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton115.Image = CType(resources.GetObject("ToolStripButton115.Image"), System.Drawing.Image)
        Me.ToolStripButton115.Name = "ToolStripButton115"
        Me.ToolStripButton115.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton115.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton115.Text = "Move first"
        '
        'ToolStripButton116
        '
        Me.ToolStripButton116.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton116.Image = CType(resources.GetObject("ToolStripButton116.Image"), System.Drawing.Image)
        Me.ToolStripButton116.Name = "ToolStripButton116"
        Me.ToolStripButton116.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton116.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton116.Text = "Move previous"
        '
        'ToolStripSeparator49
        '
        Me.ToolStripSeparator49.Name = "ToolStripSeparator49"
        Me.ToolStripSeparator49.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripTextBox17
        '
        Me.ToolStripTextBox17.AccessibleName = "Position"
        Me.ToolStripTextBox17.AutoSize = False
        Me.ToolStripTextBox17.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBox17.Name = "ToolStripTextBox17"
        Me.ToolStripTextBox17.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox17.Text = "0"
        Me.ToolStripTextBox17.ToolTipText = "Current position"
        '
        'ToolStripSeparator50
        '
        Me.ToolStripSeparator50.Name = "ToolStripSeparator50"
        Me.ToolStripSeparator50.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton117
        '
        Me.ToolStripButton117.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton117.Image = CType(resources.GetObject("ToolStripButton117.Image"), System.Drawing.Image)
        Me.ToolStripButton117.Name = "ToolStripButton117"
        Me.ToolStripButton117.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton117.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton117.Text = "Move next"
        '
        'ToolStripButton118
        '
        Me.ToolStripButton118.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton118.Image = CType(resources.GetObject("ToolStripButton118.Image"), System.Drawing.Image)
        Me.ToolStripButton118.Name = "ToolStripButton118"
        Me.ToolStripButton118.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton118.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton118.Text = "Move last"
        '
        'ToolStripSeparator51
        '
        Me.ToolStripSeparator51.Name = "ToolStripSeparator51"
        Me.ToolStripSeparator51.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton119
        '
        Me.ToolStripButton119.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton119.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton119.Name = "ToolStripButton119"
        Me.ToolStripButton119.Size = New System.Drawing.Size(23, 24)
        Me.ToolStripButton119.Text = "ToolStripButton1"
        '
        'btnGrabarCampanasProductividad
        '
        Me.btnGrabarCampanasProductividad.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGrabarCampanasProductividad.Image = CType(resources.GetObject("btnGrabarCampanasProductividad.Image"), System.Drawing.Image)
        Me.btnGrabarCampanasProductividad.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGrabarCampanasProductividad.Name = "btnGrabarCampanasProductividad"
        Me.btnGrabarCampanasProductividad.Size = New System.Drawing.Size(24, 24)
        Me.btnGrabarCampanasProductividad.Text = "Grabar Información"
        '
        'btnRefrescaCampanas
        '
        Me.btnRefrescaCampanas.Image = CType(resources.GetObject("btnRefrescaCampanas.Image"), System.Drawing.Image)
        Me.btnRefrescaCampanas.Location = New System.Drawing.Point(779, 5)
        Me.btnRefrescaCampanas.Name = "btnRefrescaCampanas"
        Me.btnRefrescaCampanas.Size = New System.Drawing.Size(34, 33)
        Me.btnRefrescaCampanas.TabIndex = 83
        Me.btnRefrescaCampanas.UseVisualStyleBackColor = True
        '
        'GridControlCampanas
        '
        Me.GridControlCampanas.DataSource = Me.TCAMPANASPANELMEDICOBindingSource
        Me.GridControlCampanas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlCampanas.Location = New System.Drawing.Point(0, 0)
        Me.GridControlCampanas.MainView = Me.GridView26
        Me.GridControlCampanas.Name = "GridControlCampanas"
        Me.GridControlCampanas.Size = New System.Drawing.Size(827, 210)
        Me.GridControlCampanas.TabIndex = 82
        Me.GridControlCampanas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView26})
        '
        'GridView26
        '
        Me.GridView26.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView26.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView26.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView26.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView26.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView26.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView26.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView26.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView26.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridView26.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView26.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView26.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView26.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView26.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView26.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView26.Appearance.Empty.Options.UseBackColor = True
        Me.GridView26.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView26.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView26.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView26.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView26.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView26.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView26.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView26.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridView26.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView26.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView26.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView26.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView26.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView26.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView26.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GridView26.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView26.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView26.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView26.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView26.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView26.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.GridView26.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView26.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView26.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.GridView26.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView26.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView26.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView26.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView26.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView26.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView26.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView26.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView26.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView26.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView26.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView26.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView26.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView26.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView26.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView26.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView26.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView26.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView26.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView26.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView26.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView26.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.GridView26.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView26.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView26.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView26.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView26.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView26.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView26.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView26.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridView26.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView26.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView26.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView26.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView26.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView26.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView26.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView26.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView26.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView26.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView26.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridView26.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView26.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView26.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView26.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView26.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView26.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridView26.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView26.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView26.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView26.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView26.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView26.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView26.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridView26.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView26.Appearance.Preview.Options.UseBackColor = True
        Me.GridView26.Appearance.Preview.Options.UseForeColor = True
        Me.GridView26.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView26.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView26.Appearance.Row.Options.UseBackColor = True
        Me.GridView26.Appearance.Row.Options.UseForeColor = True
        Me.GridView26.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView26.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView26.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView26.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.GridView26.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView26.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView26.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView26.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView26.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView26.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCODIGO_CAMPANA, Me.colNOMBRE_CAMPANA, Me.colDESCRIPCION_CAMPANA, Me.colTIPO_CAMPANA, Me.colFECHAINICIO, Me.colFECHAFINAL})
        Me.GridView26.GridControl = Me.GridControlCampanas
        Me.GridView26.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "pesosegmento", Nothing, "d")})
        Me.GridView26.Name = "GridView26"
        Me.GridView26.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView26.OptionsView.EnableAppearanceOddRow = True
        Me.GridView26.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colNOMBRE_CAMPANA, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colCODIGO_CAMPANA
        '
        Me.colCODIGO_CAMPANA.Caption = "Código campaña"
        Me.colCODIGO_CAMPANA.FieldName = "CODIGO_CAMPANA"
        Me.colCODIGO_CAMPANA.Name = "colCODIGO_CAMPANA"
        Me.colCODIGO_CAMPANA.Visible = True
        Me.colCODIGO_CAMPANA.VisibleIndex = 0
        Me.colCODIGO_CAMPANA.Width = 116
        '
        'colNOMBRE_CAMPANA
        '
        Me.colNOMBRE_CAMPANA.Caption = "Campaña"
        Me.colNOMBRE_CAMPANA.FieldName = "NOMBRE_CAMPANA"
        Me.colNOMBRE_CAMPANA.Name = "colNOMBRE_CAMPANA"
        Me.colNOMBRE_CAMPANA.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colNOMBRE_CAMPANA.Visible = True
        Me.colNOMBRE_CAMPANA.VisibleIndex = 1
        Me.colNOMBRE_CAMPANA.Width = 145
        '
        'colDESCRIPCION_CAMPANA
        '
        Me.colDESCRIPCION_CAMPANA.Caption = "Descripción campaña"
        Me.colDESCRIPCION_CAMPANA.FieldName = "DESCRIPCION_CAMPANA"
        Me.colDESCRIPCION_CAMPANA.Name = "colDESCRIPCION_CAMPANA"
        Me.colDESCRIPCION_CAMPANA.Visible = True
        Me.colDESCRIPCION_CAMPANA.VisibleIndex = 2
        Me.colDESCRIPCION_CAMPANA.Width = 213
        '
        'colTIPO_CAMPANA
        '
        Me.colTIPO_CAMPANA.Caption = "Tipo campaña"
        Me.colTIPO_CAMPANA.FieldName = "TIPO_CAMPANA"
        Me.colTIPO_CAMPANA.Name = "colTIPO_CAMPANA"
        Me.colTIPO_CAMPANA.Visible = True
        Me.colTIPO_CAMPANA.VisibleIndex = 3
        Me.colTIPO_CAMPANA.Width = 109
        '
        'colFECHAINICIO
        '
        Me.colFECHAINICIO.Caption = "Inicio campaña"
        Me.colFECHAINICIO.ColumnEdit = Me.RepositoryItemDateEdit1
        Me.colFECHAINICIO.FieldName = "FECHAINICIO"
        Me.colFECHAINICIO.Name = "colFECHAINICIO"
        Me.colFECHAINICIO.Visible = True
        Me.colFECHAINICIO.VisibleIndex = 4
        Me.colFECHAINICIO.Width = 94
        '
        'colFECHAFINAL
        '
        Me.colFECHAFINAL.Caption = "Fin campaña"
        Me.colFECHAFINAL.ColumnEdit = Me.RepositoryItemDateEdit1
        Me.colFECHAFINAL.FieldName = "FECHAFINAL"
        Me.colFECHAFINAL.Name = "colFECHAFINAL"
        Me.colFECHAFINAL.Visible = True
        Me.colFECHAFINAL.VisibleIndex = 5
        Me.colFECHAFINAL.Width = 90
        '
        'SplitContainerControlCampanasProductividadRX_A_2
        '
        Me.SplitContainerControlCampanasProductividadRX_A_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlCampanasProductividadRX_A_2.Horizontal = False
        Me.SplitContainerControlCampanasProductividadRX_A_2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControlCampanasProductividadRX_A_2.Name = "SplitContainerControlCampanasProductividadRX_A_2"
        '
        'SplitContainerControlCampanasProductividadRX_A_2.Panel1
        '
        Me.SplitContainerControlCampanasProductividadRX_A_2.Panel1.Controls.Add(Me.BindingNavigator3)
        Me.SplitContainerControlCampanasProductividadRX_A_2.Panel1.Controls.Add(Me.LabelControl7)
        Me.SplitContainerControlCampanasProductividadRX_A_2.Panel1.Controls.Add(Me.PictureBox2)
        Me.SplitContainerControlCampanasProductividadRX_A_2.Panel1.Text = "Panel1"
        '
        'SplitContainerControlCampanasProductividadRX_A_2.Panel2
        '
        Me.SplitContainerControlCampanasProductividadRX_A_2.Panel2.Controls.Add(Me.GridControl4)
        Me.SplitContainerControlCampanasProductividadRX_A_2.Panel2.Text = "Panel2"
        Me.SplitContainerControlCampanasProductividadRX_A_2.Size = New System.Drawing.Size(795, 255)
        Me.SplitContainerControlCampanasProductividadRX_A_2.SplitterPosition = 40
        Me.SplitContainerControlCampanasProductividadRX_A_2.TabIndex = 0
        '
        'BindingNavigator3
        '
        Me.BindingNavigator3.AddNewItem = Me.ToolStripButton105
        Me.BindingNavigator3.BindingSource = Me.TMEDICOXCAMPANASBindingSource
        Me.BindingNavigator3.CountItem = Me.ToolStripLabel16
        Me.BindingNavigator3.DeleteItem = Me.ToolStripButton106
        Me.BindingNavigator3.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigator3.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BindingNavigator3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton107, Me.ToolStripButton108, Me.ToolStripSeparator46, Me.ToolStripTextBox16, Me.ToolStripLabel16, Me.ToolStripSeparator47, Me.ToolStripButton109, Me.ToolStripButton110, Me.ToolStripSeparator48, Me.ToolStripButton105, Me.ToolStripButton106, Me.ToolStripButton111, Me.btnGrabarMedicosxCampanasProductividad})
        Me.BindingNavigator3.Location = New System.Drawing.Point(224, 8)
        Me.BindingNavigator3.MoveFirstItem = Me.ToolStripButton107
        Me.BindingNavigator3.MoveLastItem = Me.ToolStripButton110
        Me.BindingNavigator3.MoveNextItem = Me.ToolStripButton109
        Me.BindingNavigator3.MovePreviousItem = Me.ToolStripButton108
        Me.BindingNavigator3.Name = "BindingNavigator3"
        Me.BindingNavigator3.PositionItem = Me.ToolStripTextBox16
        Me.BindingNavigator3.Size = New System.Drawing.Size(310, 27)
        Me.BindingNavigator3.TabIndex = 87
        Me.BindingNavigator3.Text = "BindingNavigator1"
        '
        'ToolStripButton105
        '
        Me.ToolStripButton105.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton105.Image = CType(resources.GetObject("ToolStripButton105.Image"), System.Drawing.Image)
        Me.ToolStripButton105.Name = "ToolStripButton105"
        Me.ToolStripButton105.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton105.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton105.Text = "Add new"
        '
        'TMEDICOXCAMPANASBindingSource
        '
        Me.TMEDICOXCAMPANASBindingSource.DataMember = "T_MEDICOXCAMPANAS"
        Me.TMEDICOXCAMPANASBindingSource.DataSource = Me.DS_T_MEDICOXCAMPANAS
        '
        'DS_T_MEDICOXCAMPANAS
        '
        Me.DS_T_MEDICOXCAMPANAS.DataSetName = "DS_T_MEDICOXCAMPANAS"
        Me.DS_T_MEDICOXCAMPANAS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripLabel16
        '
        Me.ToolStripLabel16.Name = "ToolStripLabel16"
        Me.ToolStripLabel16.Size = New System.Drawing.Size(37, 24)
        Me.ToolStripLabel16.Text = "de {0}"
        Me.ToolStripLabel16.ToolTipText = "Total number of items"
        '
        'ToolStripButton106
        '
        Me.ToolStripButton106.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton106.Image = CType(resources.GetObject("ToolStripButton106.Image"), System.Drawing.Image)
        Me.ToolStripButton106.Name = "ToolStripButton106"
        Me.ToolStripButton106.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton106.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton106.Text = "Delete"
        '
        'ToolStripButton107
        '
        Me.ToolStripButton107.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton107.Image = CType(resources.GetObject("ToolStripButton107.Image"), System.Drawing.Image)
        Me.ToolStripButton107.Name = "ToolStripButton107"
        Me.ToolStripButton107.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton107.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton107.Text = "Move first"
        '
        'ToolStripButton108
        '
        Me.ToolStripButton108.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton108.Image = CType(resources.GetObject("ToolStripButton108.Image"), System.Drawing.Image)
        Me.ToolStripButton108.Name = "ToolStripButton108"
        Me.ToolStripButton108.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton108.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton108.Text = "Move previous"
        '
        'ToolStripSeparator46
        '
        Me.ToolStripSeparator46.Name = "ToolStripSeparator46"
        Me.ToolStripSeparator46.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripTextBox16
        '
        Me.ToolStripTextBox16.AccessibleName = "Position"
        Me.ToolStripTextBox16.AutoSize = False
        Me.ToolStripTextBox16.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBox16.Name = "ToolStripTextBox16"
        Me.ToolStripTextBox16.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox16.Text = "0"
        Me.ToolStripTextBox16.ToolTipText = "Current position"
        '
        'ToolStripSeparator47
        '
        Me.ToolStripSeparator47.Name = "ToolStripSeparator47"
        Me.ToolStripSeparator47.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton109
        '
        Me.ToolStripButton109.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton109.Image = CType(resources.GetObject("ToolStripButton109.Image"), System.Drawing.Image)
        Me.ToolStripButton109.Name = "ToolStripButton109"
        Me.ToolStripButton109.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton109.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton109.Text = "Move next"
        '
        'ToolStripButton110
        '
        Me.ToolStripButton110.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton110.Image = CType(resources.GetObject("ToolStripButton110.Image"), System.Drawing.Image)
        Me.ToolStripButton110.Name = "ToolStripButton110"
        Me.ToolStripButton110.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton110.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton110.Text = "Move last"
        '
        'ToolStripSeparator48
        '
        Me.ToolStripSeparator48.Name = "ToolStripSeparator48"
        Me.ToolStripSeparator48.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton111
        '
        Me.ToolStripButton111.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton111.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton111.Name = "ToolStripButton111"
        Me.ToolStripButton111.Size = New System.Drawing.Size(23, 24)
        Me.ToolStripButton111.Text = "ToolStripButton1"
        '
        'btnGrabarMedicosxCampanasProductividad
        '
        Me.btnGrabarMedicosxCampanasProductividad.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGrabarMedicosxCampanasProductividad.Image = CType(resources.GetObject("btnGrabarMedicosxCampanasProductividad.Image"), System.Drawing.Image)
        Me.btnGrabarMedicosxCampanasProductividad.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGrabarMedicosxCampanasProductividad.Name = "btnGrabarMedicosxCampanasProductividad"
        Me.btnGrabarMedicosxCampanasProductividad.Size = New System.Drawing.Size(24, 24)
        Me.btnGrabarMedicosxCampanasProductividad.Text = "Grabar Información"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.BackColor = System.Drawing.Color.GhostWhite
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl7.Appearance.Options.UseBackColor = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(35, 15)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(122, 13)
        Me.LabelControl7.TabIndex = 91
        Me.LabelControl7.Text = "MEDICOS POR CAMPAÑA"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(3, 5)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(26, 32)
        Me.PictureBox2.TabIndex = 89
        Me.PictureBox2.TabStop = False
        '
        'GridControl4
        '
        Me.GridControl4.DataSource = Me.TMEDICOXCAMPANASBindingSource
        Me.GridControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl4.Location = New System.Drawing.Point(0, 0)
        Me.GridControl4.MainView = Me.GridView23
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.Size = New System.Drawing.Size(795, 209)
        Me.GridControl4.TabIndex = 85
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView23})
        '
        'GridView23
        '
        Me.GridView23.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView23.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView23.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView23.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView23.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView23.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView23.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView23.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView23.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridView23.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView23.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView23.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView23.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView23.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView23.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView23.Appearance.Empty.Options.UseBackColor = True
        Me.GridView23.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView23.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView23.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView23.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView23.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView23.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView23.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView23.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridView23.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView23.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView23.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView23.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView23.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView23.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView23.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GridView23.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView23.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView23.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView23.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView23.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView23.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.GridView23.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView23.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView23.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.GridView23.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView23.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView23.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView23.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView23.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView23.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView23.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView23.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView23.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView23.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView23.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView23.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView23.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView23.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView23.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView23.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView23.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView23.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView23.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView23.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView23.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView23.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.GridView23.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView23.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView23.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView23.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView23.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView23.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView23.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView23.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridView23.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView23.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView23.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView23.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView23.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView23.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView23.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView23.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView23.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView23.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView23.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridView23.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView23.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView23.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView23.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView23.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView23.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridView23.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView23.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView23.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView23.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView23.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView23.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView23.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridView23.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView23.Appearance.Preview.Options.UseBackColor = True
        Me.GridView23.Appearance.Preview.Options.UseForeColor = True
        Me.GridView23.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView23.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView23.Appearance.Row.Options.UseBackColor = True
        Me.GridView23.Appearance.Row.Options.UseForeColor = True
        Me.GridView23.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView23.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView23.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView23.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.GridView23.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView23.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView23.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView23.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView23.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView23.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCODIGO_CAMPANA2, Me.colMEDICO1})
        Me.GridView23.GridControl = Me.GridControl4
        Me.GridView23.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "pesosegmento", Nothing, " ")})
        Me.GridView23.Name = "GridView23"
        Me.GridView23.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView23.OptionsView.EnableAppearanceOddRow = True
        Me.GridView23.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCODIGO_CAMPANA2, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colMEDICO1, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colCODIGO_CAMPANA2
        '
        Me.colCODIGO_CAMPANA2.Caption = "Campaña"
        Me.colCODIGO_CAMPANA2.ColumnEdit = Me.RepositoryItemCheckedComboBoxEdit61
        Me.colCODIGO_CAMPANA2.FieldName = "CODIGO_CAMPANA"
        Me.colCODIGO_CAMPANA2.Name = "colCODIGO_CAMPANA2"
        Me.colCODIGO_CAMPANA2.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colCODIGO_CAMPANA2.Visible = True
        Me.colCODIGO_CAMPANA2.VisibleIndex = 0
        Me.colCODIGO_CAMPANA2.Width = 117
        '
        'colMEDICO1
        '
        Me.colMEDICO1.Caption = "Médico"
        Me.colMEDICO1.ColumnEdit = Me.RepositoryItemCheckedComboBoxPanelMedico
        Me.colMEDICO1.FieldName = "MEDICO"
        Me.colMEDICO1.Name = "colMEDICO1"
        Me.colMEDICO1.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colMEDICO1.Visible = True
        Me.colMEDICO1.VisibleIndex = 1
        Me.colMEDICO1.Width = 309
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.BackColor = System.Drawing.Color.GhostWhite
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl8.Appearance.Options.UseBackColor = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.Location = New System.Drawing.Point(6, 2)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(178, 13)
        Me.LabelControl8.TabIndex = 92
        Me.LabelControl8.Text = "RESUMEN MEDICOS POR CAMPAÑAS"
        '
        'GridControl7
        '
        Me.GridControl7.DataSource = Me.VMEDICOXCAMPANASBindingSource
        Me.GridControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl7.Location = New System.Drawing.Point(0, 0)
        Me.GridControl7.MainView = Me.GridView29
        Me.GridControl7.Name = "GridControl7"
        Me.GridControl7.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox45, Me.RepositoryItemPopupContainerEdit16, Me.RepositoryItemCheckedComboBoxEdit70, Me.RepositoryItemCheckedComboBoxEdit71, Me.RepositoryItemCheckedComboBoxEdit72, Me.RepositoryItemComboBox46, Me.RepositoryItemComboBox47, Me.RepositoryItemGridLookUpEdit13, Me.RepositoryItemGridLookUpEdit14, Me.RepositoryItemComboBox48, Me.RepositoryItemCheckedComboBoxEdit73, Me.RepositoryItemCheckedComboBoxEdit67, Me.RepositoryItemCheckedComboBoxEdit68, Me.RepositoryItemCheckedComboBoxEdit69})
        Me.GridControl7.Size = New System.Drawing.Size(1628, 493)
        Me.GridControl7.TabIndex = 81
        Me.GridControl7.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView29})
        '
        'VMEDICOXCAMPANASBindingSource
        '
        Me.VMEDICOXCAMPANASBindingSource.DataMember = "V_MEDICOXCAMPANAS"
        Me.VMEDICOXCAMPANASBindingSource.DataSource = Me.DS_V_MEDICOXCAMPANAS
        '
        'DS_V_MEDICOXCAMPANAS
        '
        Me.DS_V_MEDICOXCAMPANAS.DataSetName = "DS_V_MEDICOXCAMPANAS"
        Me.DS_V_MEDICOXCAMPANAS.EnforceConstraints = False
        Me.DS_V_MEDICOXCAMPANAS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView29
        '
        Me.GridView29.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView29.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView29.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView29.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView29.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView29.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView29.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView29.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
    End Sub

End Class
