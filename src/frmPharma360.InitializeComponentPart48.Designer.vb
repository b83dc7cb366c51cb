Partial Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart48()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPharma360))
        CType(Me.LayoutViewCard1, DevExpress.XtraLayout.LayoutControlGroup).Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.layoutViewField_colcod_versionpagos1, Me.layoutViewField_colcod_tablapagos2, Me.layoutViewField_colbaseFijaIncentivos, Me.layoutViewField_colSubPesoPorcentualSede_Ventas, Me.layoutViewField_colSubPesoPorcentualConsueloSede_Ventas, Me.EmptySpaceItem7, Me.EmptySpaceItem8, Me.EmptySpaceItem9, Me.EmptySpaceItem10, Me.layoutViewField_colSubPesoPorcentualGira_Ventas, Me.layoutViewField_colSubPesoPorcentualConsueloGira_Ventas, Me.SimpleSeparator3, Me.EmptySpaceItem13, Me.EmptySpaceItem15, Me.EmptySpaceItem16, Me.item13, Me.item15, Me.EmptySpaceItem12, Me.SimpleSeparator5, Me.SimpleSeparator6, Me.SimpleSeparator7, Me.layoutViewField_colpesoPorcentual_Ventas, Me.layoutViewField_LayoutViewColumn1_2, Me.SimpleSeparator10, Me.layoutViewField_colpesoPorcentual_RX, Me.layoutViewField_LayoutViewColumn2_1, Me.EmptySpaceItem6, Me.layoutViewField_colpesoPorcentual_MDO, Me.layoutViewField_LayoutViewColumn3_1, Me.layoutViewField_LayoutViewColumn2_2, Me.layoutViewField_LayoutViewColumn1_3, Me.SimpleSeparator8, Me.layoutViewField_LayoutViewColumn1, Me.layoutViewField_LayoutViewColumn2, Me.layoutViewField_LayoutViewColumn3, Me.layoutViewField_LayoutViewColumn1_1, Me.SimpleSeparator9, Me.EmptySpaceItem11, Me.EmptySpaceItem14, Me.EmptySpaceItem17, Me.EmptySpaceItem20, Me.EmptySpaceItem21, Me.EmptySpaceItem18, Me.EmptySpaceItem19, Me.EmptySpaceItem23, Me.EmptySpaceItem27, Me.EmptySpaceItem28, Me.layoutViewField_LayoutViewColumn1_4, Me.SimpleLabelItem4, Me.EmptySpaceItem24, Me.layoutViewField_LayoutViewColumn2_3})
        CType(Me.LayoutViewCard1, DevExpress.XtraLayout.BaseLayoutItem).Name = "LayoutViewCard1"
        CType(Me.LayoutViewCard1, DevExpress.XtraLayout.LayoutGroup).OptionsItemText.TextToControlDistance = 5
        CType(Me.LayoutViewCard1, DevExpress.XtraLayout.BaseLayoutItem).Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        CType(Me.LayoutViewCard1, DevExpress.XtraLayout.BaseLayoutItem).Text = "TemplateCard"
        CType(Me.LayoutViewCard1, DevExpress.XtraLayout.LayoutItemContainer).TextLocation = DevExpress.Utils.Locations.Top
        Me.EmptySpaceItem7.CustomizationFormText = "item3"
        Me.EmptySpaceItem7.Location = New System.Drawing.Point(0, 489)
        Me.EmptySpaceItem7.Name = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Size = New System.Drawing.Size(691, 11)
        Me.EmptySpaceItem8.CustomizationFormText = "item4"
        Me.EmptySpaceItem8.Location = New System.Drawing.Point(0, 79)
        Me.EmptySpaceItem8.Name = "EmptySpaceItem8"
        Me.EmptySpaceItem8.Size = New System.Drawing.Size(225, 32)
        Me.EmptySpaceItem9.CustomizationFormText = "item5"
        Me.EmptySpaceItem9.Location = New System.Drawing.Point(0, 45)
        Me.EmptySpaceItem9.Name = "EmptySpaceItem9"
        Me.EmptySpaceItem9.Size = New System.Drawing.Size(25, 32)
        Me.EmptySpaceItem10.CustomizationFormText = "item6"
        Me.EmptySpaceItem10.Location = New System.Drawing.Point(0, 11)
        Me.EmptySpaceItem10.Name = "EmptySpaceItem10"
        Me.EmptySpaceItem10.Size = New System.Drawing.Size(25, 34)
        Me.SimpleSeparator3.CustomizationFormText = "item10"
        Me.SimpleSeparator3.Location = New System.Drawing.Point(0, 77)
        Me.SimpleSeparator3.Name = "SimpleSeparator3"
        Me.SimpleSeparator3.Size = New System.Drawing.Size(691, 2)
        Me.EmptySpaceItem13.CustomizationFormText = "item1"
        Me.EmptySpaceItem13.Location = New System.Drawing.Point(466, 79)
        Me.EmptySpaceItem13.Name = "EmptySpaceItem13"
        Me.EmptySpaceItem13.Size = New System.Drawing.Size(225, 32)
        Me.EmptySpaceItem15.CustomizationFormText = "item11"
        Me.EmptySpaceItem15.Location = New System.Drawing.Point(225, 377)
        Me.EmptySpaceItem15.Name = "EmptySpaceItem15"
        Me.EmptySpaceItem15.Size = New System.Drawing.Size(466, 25)
        Me.EmptySpaceItem16.CustomizationFormText = "item12"
        Me.EmptySpaceItem16.Location = New System.Drawing.Point(0, 435)
        Me.EmptySpaceItem16.Name = "EmptySpaceItem16"
        Me.EmptySpaceItem16.Size = New System.Drawing.Size(225, 30)
        Me.item13.CustomizationFormText = "item13"
        Me.item13.Location = New System.Drawing.Point(226, 125)
        Me.item13.Name = "item13"
        Me.item13.Size = New System.Drawing.Size(241, 2)
        Me.item15.CustomizationFormText = "item15"
        Me.item15.Location = New System.Drawing.Point(0, 362)
        Me.item15.Name = "item15"
        Me.item15.Size = New System.Drawing.Size(691, 2)
        Me.EmptySpaceItem12.CustomizationFormText = "item2"
        Me.EmptySpaceItem12.Location = New System.Drawing.Point(681, 125)
        Me.EmptySpaceItem12.Name = "EmptySpaceItem12"
        Me.EmptySpaceItem12.Size = New System.Drawing.Size(10, 165)
        Me.SimpleSeparator5.CustomizationFormText = "item1"
        Me.SimpleSeparator5.Location = New System.Drawing.Point(0, 111)
        Me.SimpleSeparator5.Name = "SimpleSeparator5"
        Me.SimpleSeparator5.Size = New System.Drawing.Size(691, 2)
        Me.SimpleSeparator6.CustomizationFormText = "item3"
        Me.SimpleSeparator6.Location = New System.Drawing.Point(0, 302)
        Me.SimpleSeparator6.Name = "SimpleSeparator6"
        Me.SimpleSeparator6.Size = New System.Drawing.Size(691, 2)
        Me.SimpleSeparator7.CustomizationFormText = "item1"
        Me.SimpleSeparator7.Location = New System.Drawing.Point(25, 11)
        Me.SimpleSeparator7.Name = "SimpleSeparator7"
        Me.SimpleSeparator7.Size = New System.Drawing.Size(666, 2)
        Me.SimpleSeparator10.CustomizationFormText = "item3"
        Me.SimpleSeparator10.Location = New System.Drawing.Point(0, 125)
        Me.SimpleSeparator10.Name = "SimpleSeparator10"
        Me.SimpleSeparator10.Size = New System.Drawing.Size(226, 2)
        Me.EmptySpaceItem6.CustomizationFormText = "item2"
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(0, 364)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(691, 13)
        Me.SimpleSeparator8.CustomizationFormText = "item1"
        Me.SimpleSeparator8.Location = New System.Drawing.Point(679, 125)
        Me.SimpleSeparator8.Name = "SimpleSeparator8"
        Me.SimpleSeparator8.Size = New System.Drawing.Size(2, 165)
        Me.SimpleSeparator9.CustomizationFormText = "item2"
        Me.SimpleSeparator9.Location = New System.Drawing.Point(226, 191)
        Me.SimpleSeparator9.Name = "SimpleSeparator9"
        Me.SimpleSeparator9.Size = New System.Drawing.Size(453, 2)
        Me.EmptySpaceItem11.CustomizationFormText = "item4"
        Me.EmptySpaceItem11.Location = New System.Drawing.Point(681, 322)
        Me.EmptySpaceItem11.Name = "EmptySpaceItem11"
        Me.EmptySpaceItem11.Size = New System.Drawing.Size(10, 40)
        Me.EmptySpaceItem14.CustomizationFormText = "item6"
        Me.EmptySpaceItem14.Location = New System.Drawing.Point(0, 290)
        Me.EmptySpaceItem14.Name = "EmptySpaceItem14"
        Me.EmptySpaceItem14.Size = New System.Drawing.Size(691, 12)
        Me.EmptySpaceItem17.CustomizationFormText = "item7"
        Me.EmptySpaceItem17.Location = New System.Drawing.Point(0, 217)
        Me.EmptySpaceItem17.Name = "EmptySpaceItem17"
        Me.EmptySpaceItem17.Size = New System.Drawing.Size(226, 73)
        Me.EmptySpaceItem20.CustomizationFormText = "item3"
        Me.EmptySpaceItem20.Location = New System.Drawing.Point(0, 113)
        Me.EmptySpaceItem20.Name = "EmptySpaceItem20"
        Me.EmptySpaceItem20.Size = New System.Drawing.Size(691, 12)
        Me.EmptySpaceItem21.CustomizationFormText = "item8"
        Me.EmptySpaceItem21.Location = New System.Drawing.Point(226, 193)
        Me.EmptySpaceItem21.Name = "EmptySpaceItem21"
        Me.EmptySpaceItem21.Size = New System.Drawing.Size(453, 33)
        Me.EmptySpaceItem18.CustomizationFormText = "item1"
        Me.EmptySpaceItem18.Location = New System.Drawing.Point(0, 127)
        Me.EmptySpaceItem18.Name = "EmptySpaceItem18"
        Me.EmptySpaceItem18.Size = New System.Drawing.Size(226, 32)
        Me.EmptySpaceItem19.CustomizationFormText = "item2"
        Me.EmptySpaceItem19.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem19.Name = "EmptySpaceItem19"
        Me.EmptySpaceItem19.Size = New System.Drawing.Size(691, 11)
        Me.EmptySpaceItem23.CustomizationFormText = "Item1"
        Me.EmptySpaceItem23.Location = New System.Drawing.Point(225, 428)
        Me.EmptySpaceItem23.Name = "EmptySpaceItem23"
        Me.EmptySpaceItem23.Size = New System.Drawing.Size(466, 37)
        Me.EmptySpaceItem27.CustomizationFormText = "Empty Space Item"
        Me.EmptySpaceItem27.Location = New System.Drawing.Point(226, 348)
        Me.EmptySpaceItem27.Name = "EmptySpaceItem27"
        Me.EmptySpaceItem27.Size = New System.Drawing.Size(455, 14)
        Me.EmptySpaceItem28.CustomizationFormText = "item9"
        Me.EmptySpaceItem28.Location = New System.Drawing.Point(226, 304)
        Me.EmptySpaceItem28.Name = "EmptySpaceItem28"
        Me.EmptySpaceItem28.Size = New System.Drawing.Size(465, 18)
        Me.SimpleLabelItem4.CustomizationFormText = "LabelLabelItem "
        Me.SimpleLabelItem4.Location = New System.Drawing.Point(0, 465)
        Me.SimpleLabelItem4.Name = "SimpleLabelItem4"
        Me.SimpleLabelItem4.Size = New System.Drawing.Size(691, 24)
        Me.SimpleLabelItem4.TextSize = New System.Drawing.Size(50, 20)
        Me.SimpleLabelItem4.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        Me.EmptySpaceItem24.CustomizationFormText = "item10"
        Me.EmptySpaceItem24.Location = New System.Drawing.Point(679, 402)
        Me.EmptySpaceItem24.Name = "EmptySpaceItem24"
        Me.EmptySpaceItem24.Size = New System.Drawing.Size(12, 26)
        '
        'RepositoryItemTextEdit3
        '
        Me.RepositoryItemTextEdit3.AutoHeight = False
        Me.RepositoryItemTextEdit3.Name = "RepositoryItemTextEdit3"
        '
        'xtp_ConfiguracionTablasCalculoModelo2_Incentivos
        '
        Me.xtp_ConfiguracionTablasCalculoModelo2_Incentivos.Controls.Add(Me.BindingNavigator7)
        Me.xtp_ConfiguracionTablasCalculoModelo2_Incentivos.Controls.Add(Me.LabelControl15)
        Me.xtp_ConfiguracionTablasCalculoModelo2_Incentivos.Controls.Add(Me.PictureBox23)
        Me.xtp_ConfiguracionTablasCalculoModelo2_Incentivos.Controls.Add(Me.GridControl_PesoPagos)
        Me.xtp_ConfiguracionTablasCalculoModelo2_Incentivos.Name = "xtp_ConfiguracionTablasCalculoModelo2_Incentivos"
        Me.xtp_ConfiguracionTablasCalculoModelo2_Incentivos.Size = New System.Drawing.Size(1620, 498)
        Me.xtp_ConfiguracionTablasCalculoModelo2_Incentivos.Text = "Método de cálculo de comisiones basado en índices de evolución(Peso Segmentos)"
        '
        'BindingNavigator7
        '
        Me.BindingNavigator7.AddNewItem = Me.ToolStripButton43
        Me.BindingNavigator7.BindingSource = Me.TPESOPRODUCTOSBindingSource
        Me.BindingNavigator7.CountItem = Me.ToolStripLabel7
        Me.BindingNavigator7.DeleteItem = Me.ToolStripButton44
        Me.BindingNavigator7.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigator7.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BindingNavigator7.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton45, Me.ToolStripButton46, Me.ToolStripSeparator19, Me.ToolStripTextBox7, Me.ToolStripLabel7, Me.ToolStripSeparator20, Me.ToolStripButton47, Me.ToolStripButton48, Me.ToolStripSeparator21, Me.ToolStripButton43, Me.ToolStripButton44, Me.ToolStripButton49, Me.btnGrabarConfiguracionTablasCalculoModelo2_Incentivos})
        Me.BindingNavigator7.Location = New System.Drawing.Point(367, 29)
        Me.BindingNavigator7.MoveFirstItem = Me.ToolStripButton45
        Me.BindingNavigator7.MoveLastItem = Me.ToolStripButton48
        Me.BindingNavigator7.MoveNextItem = Me.ToolStripButton47
        Me.BindingNavigator7.MovePreviousItem = Me.ToolStripButton46
        Me.BindingNavigator7.Name = "BindingNavigator7"
        Me.BindingNavigator7.PositionItem = Me.ToolStripTextBox7
        Me.BindingNavigator7.Size = New System.Drawing.Size(310, 27)
        Me.BindingNavigator7.TabIndex = 71
        Me.BindingNavigator7.Text = "BindingNavigator1"
        '
        'ToolStripButton43
        '
        Me.ToolStripButton43.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton43.Image = CType(resources.GetObject("ToolStripButton43.Image"), System.Drawing.Image)
        Me.ToolStripButton43.Name = "ToolStripButton43"
        Me.ToolStripButton43.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton43.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton43.Text = "Add new"
        '
        'TPESOPRODUCTOSBindingSource
        '
        Me.TPESOPRODUCTOSBindingSource.DataMember = "T_PESO_PRODUCTOS"
        Me.TPESOPRODUCTOSBindingSource.DataSource = Me.DS_t_peso_productos
        '
        'DS_t_peso_productos
        '
        Me.DS_t_peso_productos.DataSetName = "DS_t_peso_productos"
        Me.DS_t_peso_productos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripLabel7
        '
        Me.ToolStripLabel7.Name = "ToolStripLabel7"
        Me.ToolStripLabel7.Size = New System.Drawing.Size(37, 24)
        Me.ToolStripLabel7.Text = "de {0}"
        Me.ToolStripLabel7.ToolTipText = "Total number of items"
        '
        'ToolStripButton44
        '
        Me.ToolStripButton44.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton44.Image = CType(resources.GetObject("ToolStripButton44.Image"), System.Drawing.Image)
        Me.ToolStripButton44.Name = "ToolStripButton44"
        Me.ToolStripButton44.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton44.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton44.Text = "Delete"
        '
        'ToolStripButton45
        '
        Me.ToolStripButton45.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton45.Image = CType(resources.GetObject("ToolStripButton45.Image"), System.Drawing.Image)
        Me.ToolStripButton45.Name = "ToolStripButton45"
        Me.ToolStripButton45.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton45.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton45.Text = "Move first"
        '
        'ToolStripButton46
        '
        Me.ToolStripButton46.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton46.Image = CType(resources.GetObject("ToolStripButton46.Image"), System.Drawing.Image)
        Me.ToolStripButton46.Name = "ToolStripButton46"
        Me.ToolStripButton46.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton46.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton46.Text = "Move previous"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripTextBox7
        '
        Me.ToolStripTextBox7.AccessibleName = "Position"
        Me.ToolStripTextBox7.AutoSize = False
        Me.ToolStripTextBox7.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBox7.Name = "ToolStripTextBox7"
        Me.ToolStripTextBox7.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox7.Text = "0"
        Me.ToolStripTextBox7.ToolTipText = "Current position"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton47
        '
        Me.ToolStripButton47.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton47.Image = CType(resources.GetObject("ToolStripButton47.Image"), System.Drawing.Image)
        Me.ToolStripButton47.Name = "ToolStripButton47"
        Me.ToolStripButton47.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton47.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton47.Text = "Move next"
        '
        'ToolStripButton48
        '
        Me.ToolStripButton48.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton48.Image = CType(resources.GetObject("ToolStripButton48.Image"), System.Drawing.Image)
        Me.ToolStripButton48.Name = "ToolStripButton48"
        Me.ToolStripButton48.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton48.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton48.Text = "Move last"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton49
        '
        Me.ToolStripButton49.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton49.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton49.Name = "ToolStripButton49"
        Me.ToolStripButton49.Size = New System.Drawing.Size(23, 24)
        Me.ToolStripButton49.Text = "ToolStripButton1"
        '
        'btnGrabarConfiguracionTablasCalculoModelo2_Incentivos
        '
        Me.btnGrabarConfiguracionTablasCalculoModelo2_Incentivos.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGrabarConfiguracionTablasCalculoModelo2_Incentivos.Image = CType(resources.GetObject("btnGrabarConfiguracionTablasCalculoModelo2_Incentivos.Image"), System.Drawing.Image)
        Me.btnGrabarConfiguracionTablasCalculoModelo2_Incentivos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGrabarConfiguracionTablasCalculoModelo2_Incentivos.Name = "btnGrabarConfiguracionTablasCalculoModelo2_Incentivos"
        Me.btnGrabarConfiguracionTablasCalculoModelo2_Incentivos.Size = New System.Drawing.Size(24, 24)
        Me.btnGrabarConfiguracionTablasCalculoModelo2_Incentivos.Text = "Grabar Información"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.BackColor = System.Drawing.Color.GhostWhite
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl15.Appearance.Options.UseBackColor = True
        Me.LabelControl15.Appearance.Options.UseForeColor = True
        Me.LabelControl15.Location = New System.Drawing.Point(273, 3)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(129, 13)
        Me.LabelControl15.TabIndex = 84
        Me.LabelControl15.Text = "TABLA DE PESO DE PAGOS"
        '
        'PictureBox23
        '
        Me.PictureBox23.Image = CType(resources.GetObject("PictureBox23.Image"), System.Drawing.Image)
        Me.PictureBox23.Location = New System.Drawing.Point(786, 0)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(38, 41)
        Me.PictureBox23.TabIndex = 81
        Me.PictureBox23.TabStop = False
        '
        'GridControl_PesoPagos
        '
        Me.GridControl_PesoPagos.DataSource = Me.TPESOPRODUCTOSBindingSource
        Me.GridControl_PesoPagos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl_PesoPagos.Location = New System.Drawing.Point(0, 0)
        Me.GridControl_PesoPagos.MainView = Me.GridView8
        Me.GridControl_PesoPagos.Name = "GridControl_PesoPagos"
        Me.GridControl_PesoPagos.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit4})
        Me.GridControl_PesoPagos.Size = New System.Drawing.Size(1620, 498)
        Me.GridControl_PesoPagos.TabIndex = 2
        Me.GridControl_PesoPagos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView8})
        '
        'GridView8
        '
        Me.GridView8.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView8.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView8.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView8.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView8.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView8.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView8.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView8.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView8.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridView8.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView8.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView8.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView8.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView8.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView8.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView8.Appearance.Empty.Options.UseBackColor = True
        Me.GridView8.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView8.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView8.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView8.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView8.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView8.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView8.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView8.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridView8.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView8.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView8.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView8.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView8.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView8.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView8.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GridView8.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView8.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView8.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView8.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView8.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView8.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.GridView8.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView8.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView8.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.GridView8.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView8.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView8.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView8.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView8.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView8.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView8.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView8.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView8.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView8.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView8.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView8.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView8.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView8.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView8.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView8.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView8.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView8.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView8.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView8.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView8.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView8.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.GridView8.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView8.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView8.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView8.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView8.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView8.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView8.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView8.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridView8.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView8.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView8.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView8.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView8.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView8.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView8.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView8.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView8.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView8.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView8.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridView8.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView8.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView8.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView8.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView8.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView8.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridView8.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView8.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView8.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView8.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView8.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView8.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView8.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridView8.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView8.Appearance.Preview.Options.UseBackColor = True
        Me.GridView8.Appearance.Preview.Options.UseForeColor = True
        Me.GridView8.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView8.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView8.Appearance.Row.Options.UseBackColor = True
        Me.GridView8.Appearance.Row.Options.UseForeColor = True
        Me.GridView8.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView8.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView8.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView8.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.GridView8.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView8.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView8.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView8.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView8.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView8.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcod_versionpagos, Me.colcod_seg1, Me.colcod_tablapagos, Me.colpesosegmento, Me.colpesorelativo_ie_ddd, Me.colpesorelativo_ie_rx})
        Me.GridView8.GridControl = Me.GridControl_PesoPagos
        Me.GridView8.GroupCount = 2
        Me.GridView8.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "pesosegmento", Me.colpesosegmento, " ")})
        Me.GridView8.Name = "GridView8"
        Me.GridView8.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView8.OptionsView.EnableAppearanceOddRow = True
        Me.GridView8.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colcod_versionpagos, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colcod_tablapagos, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colcod_versionpagos
        '
        Me.colcod_versionpagos.Caption = "Versión pago comisiones"
        Me.colcod_versionpagos.ColumnEdit = Me.RepositoryItemCheckedComboBoxEdit_VersionEsquemaPagos
        Me.colcod_versionpagos.FieldName = "cod_versionpagos"
        Me.colcod_versionpagos.Name = "colcod_versionpagos"
        Me.colcod_versionpagos.Visible = True
        Me.colcod_versionpagos.VisibleIndex = 0
        '
        'colcod_seg1
        '
        Me.colcod_seg1.Caption = "Segmento(Producto)"
        Me.colcod_seg1.ColumnEdit = Me.RepositoryItemCheckedComboBoxEdit19
        Me.colcod_seg1.FieldName = "cod_seg"
        Me.colcod_seg1.Name = "colcod_seg1"
        Me.colcod_seg1.Visible = True
        Me.colcod_seg1.VisibleIndex = 0
        Me.colcod_seg1.Width = 88
        '
        'colcod_tablapagos
        '
        Me.colcod_tablapagos.Caption = "Tabla Pagos comisiones"
        Me.colcod_tablapagos.ColumnEdit = Me.RepositoryItemCheckedComboBoxEdit_tablaPagos
        Me.colcod_tablapagos.FieldName = "cod_tablapagos"
        Me.colcod_tablapagos.Name = "colcod_tablapagos"
        Me.colcod_tablapagos.Visible = True
        Me.colcod_tablapagos.VisibleIndex = 1
        '
        'colpesosegmento
        '
        Me.colpesosegmento.Caption = "Peso segmento(100% ↓ x Tabla Pagos)"
        Me.colpesosegmento.ColumnEdit = Me.RepositoryItemTextEdit4
        Me.colpesosegmento.DisplayFormat.FormatString = "p2"
        Me.colpesosegmento.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colpesosegmento.FieldName = "pesosegmento"
        Me.colpesosegmento.Name = "colpesosegmento"
        Me.colpesosegmento.Visible = True
        Me.colpesosegmento.VisibleIndex = 1
        '
        'RepositoryItemTextEdit4
        '
        Me.RepositoryItemTextEdit4.AutoHeight = False
        Me.RepositoryItemTextEdit4.DisplayFormat.FormatString = "p2"
        Me.RepositoryItemTextEdit4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEdit4.EditFormat.FormatString = "p2"
        Me.RepositoryItemTextEdit4.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEdit4.Mask.EditMask = "p2"
        Me.RepositoryItemTextEdit4.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit4.Name = "RepositoryItemTextEdit4"
        '
        'colpesorelativo_ie_ddd
        '
        Me.colpesorelativo_ie_ddd.Caption = "(A) Peso relativo IE MDO ( A+B=100%)"
        Me.colpesorelativo_ie_ddd.ColumnEdit = Me.RepositoryItemTextEdit4
        Me.colpesorelativo_ie_ddd.DisplayFormat.FormatString = "p2"
        Me.colpesorelativo_ie_ddd.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colpesorelativo_ie_ddd.FieldName = "pesorelativo_ie_ddd"
        Me.colpesorelativo_ie_ddd.Name = "colpesorelativo_ie_ddd"
        Me.colpesorelativo_ie_ddd.Visible = True
        Me.colpesorelativo_ie_ddd.VisibleIndex = 2
        '
        'colpesorelativo_ie_rx
        '
        Me.colpesorelativo_ie_rx.Caption = "(B) Peso relativo IE RX ( A+B=100%)"
        Me.colpesorelativo_ie_rx.ColumnEdit = Me.RepositoryItemTextEdit4
        Me.colpesorelativo_ie_rx.DisplayFormat.FormatString = "p2"
        Me.colpesorelativo_ie_rx.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colpesorelativo_ie_rx.FieldName = "pesorelativo_ie_rx"
        Me.colpesorelativo_ie_rx.Name = "colpesorelativo_ie_rx"
        Me.colpesorelativo_ie_rx.Visible = True
        Me.colpesorelativo_ie_rx.VisibleIndex = 3
        '
        'xtp_RangosPagos
        '
        Me.xtp_RangosPagos.Controls.Add(Me.SplitContainerControl4)
        Me.xtp_RangosPagos.Name = "xtp_RangosPagos"
        Me.xtp_RangosPagos.Size = New System.Drawing.Size(1628, 754)
        Me.xtp_RangosPagos.Text = "Configuración Rangos Pagos"
        '
        'SplitContainerControl4
        '
        Me.SplitContainerControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl4.Horizontal = False
        Me.SplitContainerControl4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl4.Name = "SplitContainerControl4"
        '
        'SplitContainerControl4.Panel1
        '
        Me.SplitContainerControl4.Panel1.Controls.Add(Me.btnRefrescaRangosPagos)
        Me.SplitContainerControl4.Panel1.Controls.Add(Me.BindingNavigator10)
        Me.SplitContainerControl4.Panel1.MinSize = 33
        Me.SplitContainerControl4.Panel1.Text = "Panel1"
        '
        'SplitContainerControl4.Panel2
        '
        Me.SplitContainerControl4.Panel2.Controls.Add(Me.LabelControl16)
        Me.SplitContainerControl4.Panel2.Controls.Add(Me.GridContro_RangosPagos)
        Me.SplitContainerControl4.Panel2.Text = "Panel2"
        Me.SplitContainerControl4.Size = New System.Drawing.Size(1628, 754)
        Me.SplitContainerControl4.SplitterPosition = 33
        Me.SplitContainerControl4.TabIndex = 86
        Me.SplitContainerControl4.Text = "SplitContainerControl4"
        '
        'btnRefrescaRangosPagos
        '
        Me.btnRefrescaRangosPagos.Image = CType(resources.GetObject("btnRefrescaRangosPagos.Image"), System.Drawing.Image)
        Me.btnRefrescaRangosPagos.Location = New System.Drawing.Point(370, 0)
        Me.btnRefrescaRangosPagos.Name = "btnRefrescaRangosPagos"
        Me.btnRefrescaRangosPagos.Size = New System.Drawing.Size(37, 32)
        Me.btnRefrescaRangosPagos.TabIndex = 75
        Me.btnRefrescaRangosPagos.UseVisualStyleBackColor = True
        '
        'BindingNavigator10
        '
        Me.BindingNavigator10.AddNewItem = Me.ToolStripButton57
        Me.BindingNavigator10.BindingSource = Me.TRANGOSPAGOSBindingSource
        Me.BindingNavigator10.CountItem = Me.ToolStripLabel10
        Me.BindingNavigator10.DeleteItem = Me.ToolStripButton65
        Me.BindingNavigator10.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigator10.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BindingNavigator10.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripbtnGrabaRangosPagos, Me.ToolStripButton70, Me.ToolStripButton66, Me.ToolStripButton67, Me.ToolStripSeparator28, Me.ToolStripTextBox10, Me.ToolStripLabel10, Me.ToolStripSeparator29, Me.ToolStripButton68, Me.ToolStripButton69, Me.ToolStripSeparator30, Me.ToolStripButton57, Me.ToolStripButton65})
        Me.BindingNavigator10.Location = New System.Drawing.Point(0, 6)
        Me.BindingNavigator10.MoveFirstItem = Me.ToolStripButton66
        Me.BindingNavigator10.MoveLastItem = Me.ToolStripButton69
        Me.BindingNavigator10.MoveNextItem = Me.ToolStripButton68
        Me.BindingNavigator10.MovePreviousItem = Me.ToolStripButton67
        Me.BindingNavigator10.Name = "BindingNavigator10"
        Me.BindingNavigator10.PositionItem = Me.ToolStripTextBox10
        Me.BindingNavigator10.Size = New System.Drawing.Size(1628, 27)
        Me.BindingNavigator10.TabIndex = 74
        Me.BindingNavigator10.Text = "BindingNavigator1"
        '
        'ToolStripButton57
        '
        Me.ToolStripButton57.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton57.Image = CType(resources.GetObject("ToolStripButton57.Image"), System.Drawing.Image)
        Me.ToolStripButton57.Name = "ToolStripButton57"
        Me.ToolStripButton57.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton57.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton57.Text = "Add new"
        '
        'TRANGOSPAGOSBindingSource
        '
        Me.TRANGOSPAGOSBindingSource.DataMember = "T_RANGOS_PAGOS"
        Me.TRANGOSPAGOSBindingSource.DataSource = Me.DS_t_rangos_pagos_ADMIN
        '
        'DS_t_rangos_pagos_ADMIN
        '
        Me.DS_t_rangos_pagos_ADMIN.DataSetName = "DS_t_rangos_pagos_ADMIN"
        Me.DS_t_rangos_pagos_ADMIN.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripLabel10
        '
        Me.ToolStripLabel10.Name = "ToolStripLabel10"
        Me.ToolStripLabel10.Size = New System.Drawing.Size(37, 24)
        Me.ToolStripLabel10.Text = "de {0}"
        Me.ToolStripLabel10.ToolTipText = "Total number of items"
        '
        'ToolStripButton65
        '
        Me.ToolStripButton65.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton65.Image = CType(resources.GetObject("ToolStripButton65.Image"), System.Drawing.Image)
        Me.ToolStripButton65.Name = "ToolStripButton65"
        Me.ToolStripButton65.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton65.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton65.Text = "Delete"
        '
        'ToolStripbtnGrabaRangosPagos
        '
        Me.ToolStripbtnGrabaRangosPagos.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripbtnGrabaRangosPagos.Image = CType(resources.GetObject("ToolStripbtnGrabaRangosPagos.Image"), System.Drawing.Image)
        Me.ToolStripbtnGrabaRangosPagos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripbtnGrabaRangosPagos.Name = "ToolStripbtnGrabaRangosPagos"
        Me.ToolStripbtnGrabaRangosPagos.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripbtnGrabaRangosPagos.Text = "Grabar Información"
        '
        'ToolStripButton70
        '
        Me.ToolStripButton70.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton70.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton70.Name = "ToolStripButton70"
        Me.ToolStripButton70.Size = New System.Drawing.Size(23, 24)
        Me.ToolStripButton70.Text = "ToolStripButton1"
        '
        'ToolStripButton66
        '
        Me.ToolStripButton66.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton66.Image = CType(resources.GetObject("ToolStripButton66.Image"), System.Drawing.Image)
        Me.ToolStripButton66.Name = "ToolStripButton66"
        Me.ToolStripButton66.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton66.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton66.Text = "Move first"
        '
        'ToolStripButton67
        '
        Me.ToolStripButton67.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton67.Image = CType(resources.GetObject("ToolStripButton67.Image"), System.Drawing.Image)
        Me.ToolStripButton67.Name = "ToolStripButton67"
        Me.ToolStripButton67.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton67.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton67.Text = "Move previous"
        '
        'ToolStripSeparator28
        '
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        Me.ToolStripSeparator28.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripTextBox10
        '
        Me.ToolStripTextBox10.AccessibleName = "Position"
        Me.ToolStripTextBox10.AutoSize = False
        Me.ToolStripTextBox10.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBox10.Name = "ToolStripTextBox10"
        Me.ToolStripTextBox10.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox10.Text = "0"
        Me.ToolStripTextBox10.ToolTipText = "Current position"
        '
        'ToolStripSeparator29
        '
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        Me.ToolStripSeparator29.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton68
        '
        Me.ToolStripButton68.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton68.Image = CType(resources.GetObject("ToolStripButton68.Image"), System.Drawing.Image)
        Me.ToolStripButton68.Name = "ToolStripButton68"
        Me.ToolStripButton68.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton68.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton68.Text = "Move next"
        '
        'ToolStripButton69
        '
        Me.ToolStripButton69.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton69.Image = CType(resources.GetObject("ToolStripButton69.Image"), System.Drawing.Image)
        Me.ToolStripButton69.Name = "ToolStripButton69"
        Me.ToolStripButton69.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton69.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton69.Text = "Move last"
        '
        'ToolStripSeparator30
        '
        Me.ToolStripSeparator30.Name = "ToolStripSeparator30"
        Me.ToolStripSeparator30.Size = New System.Drawing.Size(6, 27)
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.BackColor = System.Drawing.Color.GhostWhite
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl16.Appearance.Options.UseBackColor = True
        Me.LabelControl16.Appearance.Options.UseForeColor = True
        Me.LabelControl16.Location = New System.Drawing.Point(517, 27)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(192, 13)
        Me.LabelControl16.TabIndex = 85
        Me.LabelControl16.Text = "TABLA RANGOS CUMPLIMIENTO PAGOS"
        '
        'GridContro_RangosPagos
        '
        Me.GridContro_RangosPagos.DataSource = Me.TRANGOSPAGOSBindingSource
        Me.GridContro_RangosPagos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridContro_RangosPagos.Location = New System.Drawing.Point(0, 0)
        Me.GridContro_RangosPagos.MainView = Me.GridView15
        Me.GridContro_RangosPagos.Name = "GridContro_RangosPagos"
        Me.GridContro_RangosPagos.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPorcentajed})
        Me.GridContro_RangosPagos.Size = New System.Drawing.Size(1628, 715)
        Me.GridContro_RangosPagos.TabIndex = 73
        Me.GridContro_RangosPagos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView15})
        '
        'GridView15
        '
        Me.GridView15.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView15.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView15.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView15.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView15.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView15.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView15.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView15.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView15.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridView15.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView15.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView15.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView15.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView15.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView15.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView15.Appearance.Empty.Options.UseBackColor = True
        Me.GridView15.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView15.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView15.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView15.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView15.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView15.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView15.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView15.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridView15.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView15.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView15.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView15.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView15.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView15.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView15.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GridView15.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView15.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView15.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView15.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView15.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView15.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.GridView15.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView15.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView15.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.GridView15.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView15.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView15.Appearance.FocusedRow.Options.UseForeColor = True
    End Sub

End Class
