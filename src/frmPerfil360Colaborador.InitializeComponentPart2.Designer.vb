Partial Class frmPerfil360Colaborador
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
   
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPerfil360Colaborador))
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem2 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem1 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression1 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression2 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        '
        'LayoutViewCard1
        '
        Me.LayoutViewCard1.Name = "layoutViewTemplateCard"
        Me.LayoutViewCard1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutViewCard1.Text = "TemplateCard"
        '
        'item1
        '
        Me.item1.CustomizationFormText = "item1"
        Me.item1.Location = New System.Drawing.Point(0, 0)
        Me.item1.Name = "item1"
        Me.item1.Size = New System.Drawing.Size(825, 2)
        '
        'item2
        '
        Me.item2.CustomizationFormText = "item2"
        Me.item2.Location = New System.Drawing.Point(487, 2)
        Me.item2.Name = "item2"
        Me.item2.Size = New System.Drawing.Size(338, 2)
        '
        'item3
        '
        Me.item3.CustomizationFormText = "item3"
        Me.item3.Location = New System.Drawing.Point(485, 78)
        Me.item3.Name = "item3"
        Me.item3.Size = New System.Drawing.Size(340, 2)
        '
        'item4
        '
        Me.item4.CustomizationFormText = "item4"
        Me.item4.Location = New System.Drawing.Point(0, 80)
        Me.item4.Name = "item4"
        Me.item4.Size = New System.Drawing.Size(825, 42)
        Me.item4.Spacing = New DevExpress.XtraLayout.Utils.Padding(15, 15, 16, 16)
        '
        'item5
        '
        Me.item5.CustomizationFormText = "item5"
        Me.item5.Location = New System.Drawing.Point(0, 30)
        Me.item5.Name = "item5"
        Me.item5.Size = New System.Drawing.Size(825, 22)
        Me.item5.Spacing = New DevExpress.XtraLayout.Utils.Padding(7, 7, 8, 8)
        '
        'item6
        '
        Me.item6.CustomizationFormText = "item6"
        Me.item6.Location = New System.Drawing.Point(475, 2)
        Me.item6.Name = "item6"
        Me.item6.Size = New System.Drawing.Size(2, 28)
        '
        'item7
        '
        Me.item7.CustomizationFormText = "item7"
        Me.item7.Location = New System.Drawing.Point(475, 52)
        Me.item7.Name = "item7"
        Me.item7.Size = New System.Drawing.Size(10, 28)
        Me.item7.Spacing = New DevExpress.XtraLayout.Utils.Padding(7, 7, 8, 8)
        '
        'item8
        '
        Me.item8.CustomizationFormText = "item8"
        Me.item8.Location = New System.Drawing.Point(477, 2)
        Me.item8.Name = "item8"
        Me.item8.Size = New System.Drawing.Size(10, 28)
        '
        'RepositoryItemImageEdit1
        '
        Me.RepositoryItemImageEdit1.AutoHeight = False
        Me.RepositoryItemImageEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.RepositoryItemImageEdit1.Name = "RepositoryItemImageEdit1"
        '
        'CompletionWizardPageHeredarP360
        '
        Me.CompletionWizardPageHeredarP360.Controls.Add(Me.GroupBoxEliminarConfiguracion)
        Me.CompletionWizardPageHeredarP360.Controls.Add(Me.GroupBoxCopiarConfiguracion)
        Me.CompletionWizardPageHeredarP360.Controls.Add(Me.GridControlResumenAccionesHeredarP360)
        Me.CompletionWizardPageHeredarP360.FinishText = "Verificación y finalización de proceso"
        Me.CompletionWizardPageHeredarP360.Margin = New System.Windows.Forms.Padding(2)
        Me.CompletionWizardPageHeredarP360.Name = "CompletionWizardPageHeredarP360"
        Me.CompletionWizardPageHeredarP360.ProceedText = "Para finalizar el proceso, click Finish"
        Me.CompletionWizardPageHeredarP360.Size = New System.Drawing.Size(797, 527)
        '
        'GroupBoxEliminarConfiguracion
        '
        Me.GroupBoxEliminarConfiguracion.Controls.Add(Me.RichTextBox1)
        Me.GroupBoxEliminarConfiguracion.Controls.Add(Me.btnEliminarConfiguracionFuente)
        Me.GroupBoxEliminarConfiguracion.Location = New System.Drawing.Point(103, 56)
        Me.GroupBoxEliminarConfiguracion.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxEliminarConfiguracion.Name = "GroupBoxEliminarConfiguracion"
        Me.GroupBoxEliminarConfiguracion.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxEliminarConfiguracion.Size = New System.Drawing.Size(594, 198)
        Me.GroupBoxEliminarConfiguracion.TabIndex = 9
        Me.GroupBoxEliminarConfiguracion.TabStop = False
        Me.GroupBoxEliminarConfiguracion.Text = "Eliminar configuración Colaborador"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RichTextBox1.Location = New System.Drawing.Point(4, 127)
        Me.RichTextBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(586, 71)
        Me.RichTextBox1.TabIndex = 10
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'btnEliminarConfiguracionFuente
        '
        Me.btnEliminarConfiguracionFuente.Appearance.BorderColor = System.Drawing.Color.Red
        Me.btnEliminarConfiguracionFuente.Appearance.Options.UseBorderColor = True
        Me.btnEliminarConfiguracionFuente.AppearanceHovered.BorderColor = System.Drawing.Color.Red
        Me.btnEliminarConfiguracionFuente.AppearanceHovered.Options.UseBorderColor = True
        Me.btnEliminarConfiguracionFuente.AppearancePressed.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnEliminarConfiguracionFuente.AppearancePressed.Options.UseBorderColor = True
        Me.btnEliminarConfiguracionFuente.ImageOptions.Image = CType(resources.GetObject("btnEliminarConfiguracionFuente.ImageOptions.Image"), System.Drawing.Image)
        Me.btnEliminarConfiguracionFuente.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.BottomCenter
        Me.btnEliminarConfiguracionFuente.Location = New System.Drawing.Point(214, 13)
        Me.btnEliminarConfiguracionFuente.Margin = New System.Windows.Forms.Padding(2)
        Me.btnEliminarConfiguracionFuente.Name = "btnEliminarConfiguracionFuente"
        Me.btnEliminarConfiguracionFuente.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnEliminarConfiguracionFuente.Size = New System.Drawing.Size(166, 101)
        ToolTipTitleItem3.ImageOptions.Image = CType(resources.GetObject("resource.Image"), System.Drawing.Image)
        ToolTipTitleItem3.Text = "Eliminar configuración"
        ToolTipItem3.ImageOptions.Image = CType(resources.GetObject("resource.Image1"), System.Drawing.Image)
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = resources.GetString("ToolTipItem1.Text")
        ToolTipTitleItem4.LeftIndent = 6
        ToolTipTitleItem4.Text = "Eliminación de la configuración colaborador."
        SuperToolTip2.Items.Add(ToolTipTitleItem3)
        SuperToolTip2.Items.Add(ToolTipItem3)
        SuperToolTip2.Items.Add(ToolTipSeparatorItem2)
        SuperToolTip2.Items.Add(ToolTipTitleItem4)
        Me.btnEliminarConfiguracionFuente.SuperTip = SuperToolTip2
        Me.btnEliminarConfiguracionFuente.TabIndex = 7
        '
        'GroupBoxCopiarConfiguracion
        '
        Me.GroupBoxCopiarConfiguracion.Controls.Add(Me.RichTextBox2)
        Me.GroupBoxCopiarConfiguracion.Controls.Add(Me.imageO)
        Me.GroupBoxCopiarConfiguracion.Controls.Add(Me.btnCopiarConfiguracionyMantenerConfRepFuente)
        Me.GroupBoxCopiarConfiguracion.Controls.Add(Me.btnCopiarConfiguracionyBorrarConfRepFuente)
        Me.GroupBoxCopiarConfiguracion.Location = New System.Drawing.Point(103, 268)
        Me.GroupBoxCopiarConfiguracion.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxCopiarConfiguracion.Name = "GroupBoxCopiarConfiguracion"
        Me.GroupBoxCopiarConfiguracion.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxCopiarConfiguracion.Size = New System.Drawing.Size(594, 228)
        Me.GroupBoxCopiarConfiguracion.TabIndex = 8
        Me.GroupBoxCopiarConfiguracion.TabStop = False
        Me.GroupBoxCopiarConfiguracion.Text = "Heredar(Clonar) o Remplazar(Suplantar) configuración Colaborador"
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RichTextBox2.Location = New System.Drawing.Point(2, 145)
        Me.RichTextBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(588, 79)
        Me.RichTextBox2.TabIndex = 11
        Me.RichTextBox2.Text = resources.GetString("RichTextBox2.Text")
        '
        'imageO
        '
        Me.imageO.Image = CType(resources.GetObject("imageO.Image"), System.Drawing.Image)
        Me.imageO.Location = New System.Drawing.Point(281, 64)
        Me.imageO.Margin = New System.Windows.Forms.Padding(2)
        Me.imageO.Name = "imageO"
        Me.imageO.Size = New System.Drawing.Size(32, 32)
        Me.imageO.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imageO.TabIndex = 4
        Me.imageO.TabStop = False
        '
        'btnCopiarConfiguracionyMantenerConfRepFuente
        '
        Me.btnCopiarConfiguracionyMantenerConfRepFuente.ImageOptions.Image = CType(resources.GetObject("btnCopiarConfiguracionyMantenerConfRepFuente.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCopiarConfiguracionyMantenerConfRepFuente.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.BottomCenter
        Me.btnCopiarConfiguracionyMantenerConfRepFuente.Location = New System.Drawing.Point(74, 30)
        Me.btnCopiarConfiguracionyMantenerConfRepFuente.Margin = New System.Windows.Forms.Padding(2)
        Me.btnCopiarConfiguracionyMantenerConfRepFuente.Name = "btnCopiarConfiguracionyMantenerConfRepFuente"
        Me.btnCopiarConfiguracionyMantenerConfRepFuente.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnCopiarConfiguracionyMantenerConfRepFuente.Size = New System.Drawing.Size(166, 101)
        ToolTipTitleItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image2"), System.Drawing.Image)
        ToolTipTitleItem1.Text = "Heredar y Clonar"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = resources.GetString("ToolTipItem2.Text")
        ToolTipTitleItem2.LeftIndent = 6
        ToolTipTitleItem2.Text = "OJO: NO se eliminará la información del colaborador BASE ni a su historial"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        SuperToolTip1.Items.Add(ToolTipTitleItem2)
        Me.btnCopiarConfiguracionyMantenerConfRepFuente.SuperTip = SuperToolTip1
        Me.btnCopiarConfiguracionyMantenerConfRepFuente.TabIndex = 2
        '
        'btnCopiarConfiguracionyBorrarConfRepFuente
        '
        Me.btnCopiarConfiguracionyBorrarConfRepFuente.Appearance.BorderColor = System.Drawing.Color.Red
        Me.btnCopiarConfiguracionyBorrarConfRepFuente.Appearance.Options.UseBorderColor = True
        Me.btnCopiarConfiguracionyBorrarConfRepFuente.AppearanceHovered.BorderColor = System.Drawing.Color.Red
        Me.btnCopiarConfiguracionyBorrarConfRepFuente.AppearanceHovered.Options.UseBorderColor = True
        Me.btnCopiarConfiguracionyBorrarConfRepFuente.AppearancePressed.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCopiarConfiguracionyBorrarConfRepFuente.AppearancePressed.Options.UseBorderColor = True
        Me.btnCopiarConfiguracionyBorrarConfRepFuente.ImageOptions.Image = CType(resources.GetObject("btnCopiarConfiguracionyBorrarConfRepFuente.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCopiarConfiguracionyBorrarConfRepFuente.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.BottomCenter
        Me.btnCopiarConfiguracionyBorrarConfRepFuente.Location = New System.Drawing.Point(354, 30)
        Me.btnCopiarConfiguracionyBorrarConfRepFuente.Margin = New System.Windows.Forms.Padding(2)
        Me.btnCopiarConfiguracionyBorrarConfRepFuente.Name = "btnCopiarConfiguracionyBorrarConfRepFuente"
        Me.btnCopiarConfiguracionyBorrarConfRepFuente.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnCopiarConfiguracionyBorrarConfRepFuente.Size = New System.Drawing.Size(166, 101)
        ToolTipTitleItem5.ImageOptions.Image = CType(resources.GetObject("resource.Image3"), System.Drawing.Image)
        ToolTipTitleItem5.Text = "Remplazar"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = resources.GetString("ToolTipItem3.Text")
        ToolTipTitleItem6.LeftIndent = 6
        ToolTipTitleItem6.Text = "Remplazar la configuración integral colaborador."
        SuperToolTip3.Items.Add(ToolTipTitleItem5)
        SuperToolTip3.Items.Add(ToolTipItem2)
        SuperToolTip3.Items.Add(ToolTipSeparatorItem1)
        SuperToolTip3.Items.Add(ToolTipTitleItem6)
        Me.btnCopiarConfiguracionyBorrarConfRepFuente.SuperTip = SuperToolTip3
        Me.btnCopiarConfiguracionyBorrarConfRepFuente.TabIndex = 6
        '
        'GridControlResumenAccionesHeredarP360
        '
        Me.GridControlResumenAccionesHeredarP360.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2)
        Me.GridControlResumenAccionesHeredarP360.Location = New System.Drawing.Point(4, 26)
        Me.GridControlResumenAccionesHeredarP360.MainView = Me.GridViewResumenAccionesHeredarP360
        Me.GridControlResumenAccionesHeredarP360.Margin = New System.Windows.Forms.Padding(2)
        Me.GridControlResumenAccionesHeredarP360.Name = "GridControlResumenAccionesHeredarP360"
        Me.GridControlResumenAccionesHeredarP360.Size = New System.Drawing.Size(793, 207)
        Me.GridControlResumenAccionesHeredarP360.TabIndex = 0
        Me.GridControlResumenAccionesHeredarP360.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewResumenAccionesHeredarP360})
        '
        'GridViewResumenAccionesHeredarP360
        '
        Me.GridViewResumenAccionesHeredarP360.Appearance.ViewCaption.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridViewResumenAccionesHeredarP360.Appearance.ViewCaption.Options.UseFont = True
        Me.GridViewResumenAccionesHeredarP360.DetailHeight = 284
        Me.GridViewResumenAccionesHeredarP360.GridControl = Me.GridControlResumenAccionesHeredarP360
        Me.GridViewResumenAccionesHeredarP360.Name = "GridViewResumenAccionesHeredarP360"
        Me.GridViewResumenAccionesHeredarP360.OptionsView.BestFitMode = DevExpress.XtraGrid.Views.Grid.GridBestFitMode.Fast
        Me.GridViewResumenAccionesHeredarP360.OptionsView.ShowViewCaption = True
        Me.GridViewResumenAccionesHeredarP360.ViewCaption = "titulo de la vista"
        '
        'WizardPage01_Segmentos
        '
        Me.WizardPage01_Segmentos.Controls.Add(Me.SplitContainerControlSegmentosCompetitivos)
        Me.WizardPage01_Segmentos.DescriptionText = "Detalle de los segmentos competitivos asignados al colaborador, correspondientes a" & _
    " la versión vigente."
        Me.WizardPage01_Segmentos.Margin = New System.Windows.Forms.Padding(2)
        Me.WizardPage01_Segmentos.Name = "WizardPage01_Segmentos"
        Me.WizardPage01_Segmentos.Size = New System.Drawing.Size(936, 515)
        Me.WizardPage01_Segmentos.Text = "Segmentos competitivos"
        '
        'SplitContainerControlSegmentosCompetitivos
        '
        Me.SplitContainerControlSegmentosCompetitivos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlSegmentosCompetitivos.Horizontal = False
        Me.SplitContainerControlSegmentosCompetitivos.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControlSegmentosCompetitivos.Margin = New System.Windows.Forms.Padding(2)
        Me.SplitContainerControlSegmentosCompetitivos.Name = "SplitContainerControlSegmentosCompetitivos"
        '
        'SplitContainerControlSegmentosCompetitivos.Panel1
        '
        Me.SplitContainerControlSegmentosCompetitivos.Panel1.Controls.Add(Me.GroupControlSegmentosCompetitivos)
        Me.SplitContainerControlSegmentosCompetitivos.Panel1.Controls.Add(Me.LabelControl1)
        Me.SplitContainerControlSegmentosCompetitivos.Panel1.Text = "Panel1"
        '
        'SplitContainerControlSegmentosCompetitivos.Panel2
        '
        Me.SplitContainerControlSegmentosCompetitivos.Panel2.Controls.Add(Me.GridControlColaborador360_Segmentos)
        Me.SplitContainerControlSegmentosCompetitivos.Panel2.Text = "Panel2"
        Me.SplitContainerControlSegmentosCompetitivos.Size = New System.Drawing.Size(936, 515)
        Me.SplitContainerControlSegmentosCompetitivos.SplitterPosition = 34
        Me.SplitContainerControlSegmentosCompetitivos.TabIndex = 3
        '
        'GroupControlSegmentosCompetitivos
        '
        Me.GroupControlSegmentosCompetitivos.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupControlSegmentosCompetitivos.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupControlSegmentosCompetitivos.Appearance.Options.UseBackColor = True
        Me.GroupControlSegmentosCompetitivos.Controls.Add(Me.cmbversionSegmentosCompetitivos)
        Me.GroupControlSegmentosCompetitivos.Controls.Add(Me.ToggleSwitchSegmentosCompetitivos)
        Me.GroupControlSegmentosCompetitivos.Location = New System.Drawing.Point(566, 2)
        Me.GroupControlSegmentosCompetitivos.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupControlSegmentosCompetitivos.Name = "GroupControlSegmentosCompetitivos"
        Me.GroupControlSegmentosCompetitivos.ShowCaption = False
        Me.GroupControlSegmentosCompetitivos.Size = New System.Drawing.Size(308, 32)
        Me.GroupControlSegmentosCompetitivos.TabIndex = 97
        '
        'cmbversionSegmentosCompetitivos
        '
        Me.cmbversionSegmentosCompetitivos.Font = New System.Drawing.Font("Tahoma", 7.8!)
        Me.cmbversionSegmentosCompetitivos.FormattingEnabled = True
        Me.cmbversionSegmentosCompetitivos.Location = New System.Drawing.Point(6, 5)
        Me.cmbversionSegmentosCompetitivos.Name = "cmbversionSegmentosCompetitivos"
        Me.cmbversionSegmentosCompetitivos.Size = New System.Drawing.Size(114, 20)
        Me.cmbversionSegmentosCompetitivos.TabIndex = 96
        '
        'ToggleSwitchSegmentosCompetitivos
        '
        Me.ToggleSwitchSegmentosCompetitivos.Location = New System.Drawing.Point(128, 5)
        Me.ToggleSwitchSegmentosCompetitivos.Margin = New System.Windows.Forms.Padding(2)
        Me.ToggleSwitchSegmentosCompetitivos.Name = "ToggleSwitchSegmentosCompetitivos"
        Me.ToggleSwitchSegmentosCompetitivos.Properties.OffText = "No copiar Segmentos"
        Me.ToggleSwitchSegmentosCompetitivos.Properties.OnText = "Copiar Segmentos"
        Me.ToggleSwitchSegmentosCompetitivos.Size = New System.Drawing.Size(179, 24)
        Me.ToggleSwitchSegmentosCompetitivos.TabIndex = 95
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 19.8!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.SeaGreen
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(320, 31)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Segmentos competitivos"
        '
        'GridControlColaborador360_Segmentos
        '
        Me.GridControlColaborador360_Segmentos.DataSource = Me.VAPPCOLABORADOR360SEGMENTOSBindingSource
        Me.GridControlColaborador360_Segmentos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlColaborador360_Segmentos.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2)
        Me.GridControlColaborador360_Segmentos.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridControlColaborador360_Segmentos.Location = New System.Drawing.Point(0, 0)
        Me.GridControlColaborador360_Segmentos.MainView = Me.GridViewColaborador360_Segmentos
        Me.GridControlColaborador360_Segmentos.Margin = New System.Windows.Forms.Padding(2)
        Me.GridControlColaborador360_Segmentos.Name = "GridControlColaborador360_Segmentos"
        Me.GridControlColaborador360_Segmentos.Size = New System.Drawing.Size(936, 475)
        Me.GridControlColaborador360_Segmentos.TabIndex = 2
        Me.GridControlColaborador360_Segmentos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewColaborador360_Segmentos})
        '
        'VAPPCOLABORADOR360SEGMENTOSBindingSource
        '
        Me.VAPPCOLABORADOR360SEGMENTOSBindingSource.DataMember = "V_APP_COLABORADOR360_SEGMENTOS"
        Me.VAPPCOLABORADOR360SEGMENTOSBindingSource.DataSource = Me.DS_V_APP_COLABORADOR360_SEGMENTOS
        '
        'DS_V_APP_COLABORADOR360_SEGMENTOS
        '
        Me.DS_V_APP_COLABORADOR360_SEGMENTOS.DataSetName = "DS_V_APP_COLABORADOR360_SEGMENTOS"
        Me.DS_V_APP_COLABORADOR360_SEGMENTOS.EnforceConstraints = False
        Me.DS_V_APP_COLABORADOR360_SEGMENTOS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridViewColaborador360_Segmentos
        '
        Me.GridViewColaborador360_Segmentos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumnSEGMENTOS_Colaborador, Me.GridColumnSEGMENTOS_Linea, Me.GridColumnSEGMENTOS_Segmento})
        Me.GridViewColaborador360_Segmentos.DetailHeight = 284
        Me.GridViewColaborador360_Segmentos.GridControl = Me.GridControlColaborador360_Segmentos
        Me.GridViewColaborador360_Segmentos.GroupCount = 1
        Me.GridViewColaborador360_Segmentos.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "SEGMENTO", Nothing, "(tiene {0} Segmentos Competitivos asignados)")})
        Me.GridViewColaborador360_Segmentos.Name = "GridViewColaborador360_Segmentos"
        Me.GridViewColaborador360_Segmentos.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridViewColaborador360_Segmentos.OptionsPrint.ExpandAllDetails = True
        Me.GridViewColaborador360_Segmentos.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumnSEGMENTOS_Colaborador, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumnSEGMENTOS_Segmento, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumnSEGMENTOS_Linea, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridColumnSEGMENTOS_Colaborador
        '
        Me.GridColumnSEGMENTOS_Colaborador.Caption = "Colaborador"
        Me.GridColumnSEGMENTOS_Colaborador.FieldName = "COLABORADOR"
        Me.GridColumnSEGMENTOS_Colaborador.MinWidth = 19
        Me.GridColumnSEGMENTOS_Colaborador.Name = "GridColumnSEGMENTOS_Colaborador"
        Me.GridColumnSEGMENTOS_Colaborador.Visible = True
        Me.GridColumnSEGMENTOS_Colaborador.VisibleIndex = 2
        Me.GridColumnSEGMENTOS_Colaborador.Width = 187
        '
        'GridColumnSEGMENTOS_Linea
        '
        Me.GridColumnSEGMENTOS_Linea.Caption = "Línea de negocio"
        Me.GridColumnSEGMENTOS_Linea.FieldName = "LINEA"
        Me.GridColumnSEGMENTOS_Linea.MinWidth = 19
        Me.GridColumnSEGMENTOS_Linea.Name = "GridColumnSEGMENTOS_Linea"
        Me.GridColumnSEGMENTOS_Linea.Visible = True
        Me.GridColumnSEGMENTOS_Linea.VisibleIndex = 1
        Me.GridColumnSEGMENTOS_Linea.Width = 354
        '
        'GridColumnSEGMENTOS_Segmento
        '
        Me.GridColumnSEGMENTOS_Segmento.Caption = "Segmento competitivo asignado"
        Me.GridColumnSEGMENTOS_Segmento.FieldName = "SEGMENTO"
        Me.GridColumnSEGMENTOS_Segmento.MinWidth = 19
        Me.GridColumnSEGMENTOS_Segmento.Name = "GridColumnSEGMENTOS_Segmento"
        Me.GridColumnSEGMENTOS_Segmento.Visible = True
        Me.GridColumnSEGMENTOS_Segmento.VisibleIndex = 0
        Me.GridColumnSEGMENTOS_Segmento.Width = 438
        '
        'WizardPage05_PesosRepresentacion
        '
        Me.WizardPage05_PesosRepresentacion.Controls.Add(Me.SplitContainerControlPesosRepresentacion)
        Me.WizardPage05_PesosRepresentacion.DescriptionText = "Detalle pesos de representación de visita de las zonas de visita asignadas al cola" & _
    "borador, correspondientes a la versión vigente."
        Me.WizardPage05_PesosRepresentacion.Margin = New System.Windows.Forms.Padding(2)
        Me.WizardPage05_PesosRepresentacion.Name = "WizardPage05_PesosRepresentacion"
        Me.WizardPage05_PesosRepresentacion.Size = New System.Drawing.Size(936, 515)
        Me.WizardPage05_PesosRepresentacion.Text = "Pesos de representación de visita"
        '
        'SplitContainerControlPesosRepresentacion
        '
        Me.SplitContainerControlPesosRepresentacion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlPesosRepresentacion.Horizontal = False
        Me.SplitContainerControlPesosRepresentacion.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControlPesosRepresentacion.Margin = New System.Windows.Forms.Padding(2)
        Me.SplitContainerControlPesosRepresentacion.Name = "SplitContainerControlPesosRepresentacion"
        '
        'SplitContainerControlPesosRepresentacion.Panel1
        '
        Me.SplitContainerControlPesosRepresentacion.Panel1.Controls.Add(Me.GroupControlPesosRepresentacion)
        Me.SplitContainerControlPesosRepresentacion.Panel1.Controls.Add(Me.LabelControl2)
        Me.SplitContainerControlPesosRepresentacion.Panel1.Text = "Panel1"
        '
        'SplitContainerControlPesosRepresentacion.Panel2
        '
        Me.SplitContainerControlPesosRepresentacion.Panel2.Controls.Add(Me.GridControlColaborador360_PesosRepresentacion)
        Me.SplitContainerControlPesosRepresentacion.Panel2.Text = "Panel2"
        Me.SplitContainerControlPesosRepresentacion.Size = New System.Drawing.Size(936, 515)
        Me.SplitContainerControlPesosRepresentacion.SplitterPosition = 34
        Me.SplitContainerControlPesosRepresentacion.TabIndex = 5
        '
        'GroupControlPesosRepresentacion
        '
        Me.GroupControlPesosRepresentacion.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupControlPesosRepresentacion.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupControlPesosRepresentacion.Appearance.Options.UseBackColor = True
        Me.GroupControlPesosRepresentacion.Controls.Add(Me.cmbversionPesosRepresentacion)
        Me.GroupControlPesosRepresentacion.Controls.Add(Me.ToggleSwitchPesosRepresentacion)
        Me.GroupControlPesosRepresentacion.Location = New System.Drawing.Point(566, 2)
        Me.GroupControlPesosRepresentacion.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupControlPesosRepresentacion.Name = "GroupControlPesosRepresentacion"
        Me.GroupControlPesosRepresentacion.ShowCaption = False
        Me.GroupControlPesosRepresentacion.Size = New System.Drawing.Size(308, 32)
        Me.GroupControlPesosRepresentacion.TabIndex = 99
        '
        'cmbversionPesosRepresentacion
        '
        Me.cmbversionPesosRepresentacion.Font = New System.Drawing.Font("Tahoma", 7.8!)
        Me.cmbversionPesosRepresentacion.FormattingEnabled = True
        Me.cmbversionPesosRepresentacion.Location = New System.Drawing.Point(6, 5)
        Me.cmbversionPesosRepresentacion.Name = "cmbversionPesosRepresentacion"
        Me.cmbversionPesosRepresentacion.Size = New System.Drawing.Size(114, 20)
        Me.cmbversionPesosRepresentacion.TabIndex = 96
        '
        'ToggleSwitchPesosRepresentacion
        '
        Me.ToggleSwitchPesosRepresentacion.Location = New System.Drawing.Point(124, 4)
        Me.ToggleSwitchPesosRepresentacion.Margin = New System.Windows.Forms.Padding(2)
        Me.ToggleSwitchPesosRepresentacion.Name = "ToggleSwitchPesosRepresentacion"
        Me.ToggleSwitchPesosRepresentacion.Properties.OffText = "No copiar pesos visita"
        Me.ToggleSwitchPesosRepresentacion.Properties.OnText = "Copiar pesos visita"
        Me.ToggleSwitchPesosRepresentacion.Size = New System.Drawing.Size(179, 24)
        Me.ToggleSwitchPesosRepresentacion.TabIndex = 97
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(356, 31)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "Pesos representación visita"
        '
        'GridControlColaborador360_PesosRepresentacion
        '
        Me.GridControlColaborador360_PesosRepresentacion.DataSource = Me.VAPPCOLABORADOR360PESOSREPRESENTACIONBindingSource
        Me.GridControlColaborador360_PesosRepresentacion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlColaborador360_PesosRepresentacion.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2)
        Me.GridControlColaborador360_PesosRepresentacion.Location = New System.Drawing.Point(0, 0)
        Me.GridControlColaborador360_PesosRepresentacion.MainView = Me.GridViewColaborador360_PesosRepresentacion
        Me.GridControlColaborador360_PesosRepresentacion.Margin = New System.Windows.Forms.Padding(2)
        Me.GridControlColaborador360_PesosRepresentacion.Name = "GridControlColaborador360_PesosRepresentacion"
        Me.GridControlColaborador360_PesosRepresentacion.Size = New System.Drawing.Size(936, 475)
        Me.GridControlColaborador360_PesosRepresentacion.TabIndex = 3
        Me.GridControlColaborador360_PesosRepresentacion.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewColaborador360_PesosRepresentacion})
        '
        'VAPPCOLABORADOR360PESOSREPRESENTACIONBindingSource
        '
        Me.VAPPCOLABORADOR360PESOSREPRESENTACIONBindingSource.DataMember = "V_APP_COLABORADOR360_PESOSREPRESENTACION"
        Me.VAPPCOLABORADOR360PESOSREPRESENTACIONBindingSource.DataSource = Me.DS_V_APP_COLABORADOR360_PESOSREPRESENTACION
        '
        'DS_V_APP_COLABORADOR360_PESOSREPRESENTACION
        '
        Me.DS_V_APP_COLABORADOR360_PESOSREPRESENTACION.DataSetName = "DS_V_APP_COLABORADOR360_PESOSREPRESENTACION"
        Me.DS_V_APP_COLABORADOR360_PESOSREPRESENTACION.EnforceConstraints = False
        Me.DS_V_APP_COLABORADOR360_PESOSREPRESENTACION.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridViewColaborador360_PesosRepresentacion
        '
        Me.GridViewColaborador360_PesosRepresentacion.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumnPESOSREPRESENTACION_Colaborador, Me.GridColumnPESOSREPRESENTACION_Linea, Me.GridColumnPESOSREPRESENTACION_Segmento, Me.GridColumnPESOSREPRESENTACION_SegmentoQueApoya, Me.GridColumnPESOSREPRESENTACION_TipoVisita, Me.GridColumnPESOSREPRESENTACION_Ciudad, Me.GridColumnPESOSREPRESENTACION_Poblacion, Me.GridColumnPESOSREPRESENTACION_PesoNormal, Me.GridColumnPESOSREPRESENTACION_PesoAjustado, Me.GridColumnPESOSREPRESENTACION_Factor})
        Me.GridViewColaborador360_PesosRepresentacion.DetailHeight = 284
        FormatConditionRuleExpression1.Appearance.ForeColor = System.Drawing.Color.Green
        FormatConditionRuleExpression1.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression1.Expression = "[TIPO_VISITA] = 'Sede'"
        GridFormatRule1.Column = Me.GridColumnPESOSREPRESENTACION_TipoVisita
        GridFormatRule1.Name = "FormatoSede"
        GridFormatRule1.Rule = FormatConditionRuleExpression1
        Me.GridViewColaborador360_PesosRepresentacion.FormatRules.Add(GridFormatRule1)
        Me.GridViewColaborador360_PesosRepresentacion.GridControl = Me.GridControlColaborador360_PesosRepresentacion
        Me.GridViewColaborador360_PesosRepresentacion.GroupCount = 3
        Me.GridViewColaborador360_PesosRepresentacion.Name = "GridViewColaborador360_PesosRepresentacion"
        Me.GridViewColaborador360_PesosRepresentacion.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridViewColaborador360_PesosRepresentacion.OptionsPrint.ExpandAllDetails = True
        Me.GridViewColaborador360_PesosRepresentacion.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumnPESOSREPRESENTACION_Colaborador, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumnPESOSREPRESENTACION_Linea, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumnPESOSREPRESENTACION_Segmento, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumnPESOSREPRESENTACION_SegmentoQueApoya, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumnPESOSREPRESENTACION_Poblacion, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumnPESOSREPRESENTACION_TipoVisita, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumnPESOSREPRESENTACION_Ciudad, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridColumnPESOSREPRESENTACION_Colaborador
        '
        Me.GridColumnPESOSREPRESENTACION_Colaborador.Caption = "Colaborador"
        Me.GridColumnPESOSREPRESENTACION_Colaborador.FieldName = "COLABORADOR"
        Me.GridColumnPESOSREPRESENTACION_Colaborador.MinWidth = 19
        Me.GridColumnPESOSREPRESENTACION_Colaborador.Name = "GridColumnPESOSREPRESENTACION_Colaborador"
        Me.GridColumnPESOSREPRESENTACION_Colaborador.Visible = True
        Me.GridColumnPESOSREPRESENTACION_Colaborador.VisibleIndex = 6
        Me.GridColumnPESOSREPRESENTACION_Colaborador.Width = 187
        '
        'GridColumnPESOSREPRESENTACION_Linea
        '
        Me.GridColumnPESOSREPRESENTACION_Linea.Caption = "Línea"
        Me.GridColumnPESOSREPRESENTACION_Linea.FieldName = "LINEA"
        Me.GridColumnPESOSREPRESENTACION_Linea.MinWidth = 19
        Me.GridColumnPESOSREPRESENTACION_Linea.Name = "GridColumnPESOSREPRESENTACION_Linea"
        Me.GridColumnPESOSREPRESENTACION_Linea.Visible = True
        Me.GridColumnPESOSREPRESENTACION_Linea.VisibleIndex = 2
        Me.GridColumnPESOSREPRESENTACION_Linea.Width = 70
        '
        'GridColumnPESOSREPRESENTACION_Segmento
        '
        Me.GridColumnPESOSREPRESENTACION_Segmento.Caption = "Segmento(apoyado)"
        Me.GridColumnPESOSREPRESENTACION_Segmento.FieldName = "SEGMENTO"
        Me.GridColumnPESOSREPRESENTACION_Segmento.MinWidth = 19
        Me.GridColumnPESOSREPRESENTACION_Segmento.Name = "GridColumnPESOSREPRESENTACION_Segmento"
        Me.GridColumnPESOSREPRESENTACION_Segmento.Visible = True
        Me.GridColumnPESOSREPRESENTACION_Segmento.VisibleIndex = 1
        Me.GridColumnPESOSREPRESENTACION_Segmento.Width = 70
        '
        'GridColumnPESOSREPRESENTACION_SegmentoQueApoya
        '
        Me.GridColumnPESOSREPRESENTACION_SegmentoQueApoya.Caption = "Segmento(APM que apoya)"
        Me.GridColumnPESOSREPRESENTACION_SegmentoQueApoya.FieldName = "SEGMENTO_QUEAPOYA"
        Me.GridColumnPESOSREPRESENTACION_SegmentoQueApoya.MinWidth = 19
        Me.GridColumnPESOSREPRESENTACION_SegmentoQueApoya.Name = "GridColumnPESOSREPRESENTACION_SegmentoQueApoya"
        Me.GridColumnPESOSREPRESENTACION_SegmentoQueApoya.Visible = True
        Me.GridColumnPESOSREPRESENTACION_SegmentoQueApoya.VisibleIndex = 0
        Me.GridColumnPESOSREPRESENTACION_SegmentoQueApoya.Width = 169
        '
        'GridColumnPESOSREPRESENTACION_Ciudad
        '
        Me.GridColumnPESOSREPRESENTACION_Ciudad.Caption = "Ciudad"
        Me.GridColumnPESOSREPRESENTACION_Ciudad.FieldName = "CIUDAD"
        Me.GridColumnPESOSREPRESENTACION_Ciudad.MinWidth = 19
        Me.GridColumnPESOSREPRESENTACION_Ciudad.Name = "GridColumnPESOSREPRESENTACION_Ciudad"
        Me.GridColumnPESOSREPRESENTACION_Ciudad.Visible = True
        Me.GridColumnPESOSREPRESENTACION_Ciudad.VisibleIndex = 1
        Me.GridColumnPESOSREPRESENTACION_Ciudad.Width = 90
        '
        'GridColumnPESOSREPRESENTACION_Poblacion
        '
        Me.GridColumnPESOSREPRESENTACION_Poblacion.Caption = "Población"
        Me.GridColumnPESOSREPRESENTACION_Poblacion.FieldName = "POBLACION"
        Me.GridColumnPESOSREPRESENTACION_Poblacion.MinWidth = 19
        Me.GridColumnPESOSREPRESENTACION_Poblacion.Name = "GridColumnPESOSREPRESENTACION_Poblacion"
        Me.GridColumnPESOSREPRESENTACION_Poblacion.Visible = True
        Me.GridColumnPESOSREPRESENTACION_Poblacion.VisibleIndex = 2
        Me.GridColumnPESOSREPRESENTACION_Poblacion.Width = 315
        '
        'GridColumnPESOSREPRESENTACION_PesoNormal
        '
        Me.GridColumnPESOSREPRESENTACION_PesoNormal.Caption = "% Normal"
        Me.GridColumnPESOSREPRESENTACION_PesoNormal.DisplayFormat.FormatString = "p2"
        Me.GridColumnPESOSREPRESENTACION_PesoNormal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumnPESOSREPRESENTACION_PesoNormal.FieldName = "PORCENTAJE_ORIGINAL"
        Me.GridColumnPESOSREPRESENTACION_PesoNormal.GroupFormat.FormatString = "p2"
        Me.GridColumnPESOSREPRESENTACION_PesoNormal.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumnPESOSREPRESENTACION_PesoNormal.MinWidth = 19
        Me.GridColumnPESOSREPRESENTACION_PesoNormal.Name = "GridColumnPESOSREPRESENTACION_PesoNormal"
        Me.GridColumnPESOSREPRESENTACION_PesoNormal.Visible = True
        Me.GridColumnPESOSREPRESENTACION_PesoNormal.VisibleIndex = 5
        Me.GridColumnPESOSREPRESENTACION_PesoNormal.Width = 73
        '
        'GridColumnPESOSREPRESENTACION_PesoAjustado
        '
        Me.GridColumnPESOSREPRESENTACION_PesoAjustado.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        Me.GridColumnPESOSREPRESENTACION_PesoAjustado.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumnPESOSREPRESENTACION_PesoAjustado.Caption = "% Ajustado"
        Me.GridColumnPESOSREPRESENTACION_PesoAjustado.DisplayFormat.FormatString = "p2"
        Me.GridColumnPESOSREPRESENTACION_PesoAjustado.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumnPESOSREPRESENTACION_PesoAjustado.FieldName = "PORCENTAJE_AJUSTADO"
        Me.GridColumnPESOSREPRESENTACION_PesoAjustado.GroupFormat.FormatString = "p2"
        Me.GridColumnPESOSREPRESENTACION_PesoAjustado.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumnPESOSREPRESENTACION_PesoAjustado.MinWidth = 19
        Me.GridColumnPESOSREPRESENTACION_PesoAjustado.Name = "GridColumnPESOSREPRESENTACION_PesoAjustado"
        Me.GridColumnPESOSREPRESENTACION_PesoAjustado.Visible = True
        Me.GridColumnPESOSREPRESENTACION_PesoAjustado.VisibleIndex = 6
        Me.GridColumnPESOSREPRESENTACION_PesoAjustado.Width = 79
        '
        'GridColumnPESOSREPRESENTACION_Factor
        '
        Me.GridColumnPESOSREPRESENTACION_Factor.Caption = "#Reps/S/P"
        Me.GridColumnPESOSREPRESENTACION_Factor.FieldName = "FACTOR_ORIGINAL"
        Me.GridColumnPESOSREPRESENTACION_Factor.MinWidth = 19
        Me.GridColumnPESOSREPRESENTACION_Factor.Name = "GridColumnPESOSREPRESENTACION_Factor"
        Me.GridColumnPESOSREPRESENTACION_Factor.Visible = True
        Me.GridColumnPESOSREPRESENTACION_Factor.VisibleIndex = 4
        Me.GridColumnPESOSREPRESENTACION_Factor.Width = 67
        '
        'WizardPage02_ZonasVisita
        '
        Me.WizardPage02_ZonasVisita.Controls.Add(Me.SplitContainerControlZonasVisita)
        Me.WizardPage02_ZonasVisita.DescriptionText = "Detalle de las zonas de visita asignadas al colaborador, correspondientes a la ve" & _
    "rsión vigente."
        Me.WizardPage02_ZonasVisita.Margin = New System.Windows.Forms.Padding(2)
        Me.WizardPage02_ZonasVisita.Name = "WizardPage02_ZonasVisita"
        Me.WizardPage02_ZonasVisita.Size = New System.Drawing.Size(936, 515)
        Me.WizardPage02_ZonasVisita.Text = "Estructura de fuerza de ventas"
        '
        'SplitContainerControlZonasVisita
        '
        Me.SplitContainerControlZonasVisita.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlZonasVisita.Horizontal = False
        Me.SplitContainerControlZonasVisita.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControlZonasVisita.Margin = New System.Windows.Forms.Padding(2)
        Me.SplitContainerControlZonasVisita.Name = "SplitContainerControlZonasVisita"
        '
        'SplitContainerControlZonasVisita.Panel1
        '
        Me.SplitContainerControlZonasVisita.Panel1.Controls.Add(Me.GroupControlZonasVisita)
        Me.SplitContainerControlZonasVisita.Panel1.Controls.Add(Me.LabelControl4)
        Me.SplitContainerControlZonasVisita.Panel1.Text = "Panel1"
        '
        'SplitContainerControlZonasVisita.Panel2
        '
        Me.SplitContainerControlZonasVisita.Panel2.Controls.Add(Me.GridControlColaborador360_ZonasVisita)
        Me.SplitContainerControlZonasVisita.Panel2.Text = "Panel2"
        Me.SplitContainerControlZonasVisita.Size = New System.Drawing.Size(936, 515)
        Me.SplitContainerControlZonasVisita.SplitterPosition = 34
        Me.SplitContainerControlZonasVisita.TabIndex = 5
        '
        'GroupControlZonasVisita
        '
        Me.GroupControlZonasVisita.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupControlZonasVisita.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupControlZonasVisita.Appearance.Options.UseBackColor = True
        Me.GroupControlZonasVisita.Controls.Add(Me.cmbversionZonasVisita)
        Me.GroupControlZonasVisita.Controls.Add(Me.ToggleSwitchZonasVisita)
        Me.GroupControlZonasVisita.Location = New System.Drawing.Point(566, 2)
        Me.GroupControlZonasVisita.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupControlZonasVisita.Name = "GroupControlZonasVisita"
        Me.GroupControlZonasVisita.ShowCaption = False
        Me.GroupControlZonasVisita.Size = New System.Drawing.Size(308, 32)
        Me.GroupControlZonasVisita.TabIndex = 98
        '
        'cmbversionZonasVisita
        '
        Me.cmbversionZonasVisita.Font = New System.Drawing.Font("Tahoma", 7.8!)
        Me.cmbversionZonasVisita.FormattingEnabled = True
        Me.cmbversionZonasVisita.Location = New System.Drawing.Point(6, 5)
        Me.cmbversionZonasVisita.Name = "cmbversionZonasVisita"
        Me.cmbversionZonasVisita.Size = New System.Drawing.Size(114, 20)
        Me.cmbversionZonasVisita.TabIndex = 96
        '
        'ToggleSwitchZonasVisita
        '
        Me.ToggleSwitchZonasVisita.Location = New System.Drawing.Point(124, 4)
        Me.ToggleSwitchZonasVisita.Margin = New System.Windows.Forms.Padding(2)
        Me.ToggleSwitchZonasVisita.Name = "ToggleSwitchZonasVisita"
        Me.ToggleSwitchZonasVisita.Properties.OffText = "No copiar zonas de visita"
        Me.ToggleSwitchZonasVisita.Properties.OnText = "Copiar zonas de visita"
        Me.ToggleSwitchZonasVisita.Size = New System.Drawing.Size(179, 24)
        Me.ToggleSwitchZonasVisita.TabIndex = 96
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(196, 31)
        Me.LabelControl4.TabIndex = 4
        Me.LabelControl4.Text = "Zonas de visita"
        '
        'GridControlColaborador360_ZonasVisita
        '
        Me.GridControlColaborador360_ZonasVisita.DataSource = Me.VAPPCOLABORADOR360POBLACIONESBindingSource
        Me.GridControlColaborador360_ZonasVisita.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlColaborador360_ZonasVisita.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2)
        Me.GridControlColaborador360_ZonasVisita.Location = New System.Drawing.Point(0, 0)
        Me.GridControlColaborador360_ZonasVisita.MainView = Me.GridViewColaborador360_ZonasVisita
        Me.GridControlColaborador360_ZonasVisita.Margin = New System.Windows.Forms.Padding(2)
        Me.GridControlColaborador360_ZonasVisita.Name = "GridControlColaborador360_ZonasVisita"
        Me.GridControlColaborador360_ZonasVisita.Size = New System.Drawing.Size(936, 475)
        Me.GridControlColaborador360_ZonasVisita.TabIndex = 3
        Me.GridControlColaborador360_ZonasVisita.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewColaborador360_ZonasVisita})
        '
        'VAPPCOLABORADOR360POBLACIONESBindingSource
        '
        Me.VAPPCOLABORADOR360POBLACIONESBindingSource.DataMember = "V_APP_COLABORADOR360_POBLACIONES"
        Me.VAPPCOLABORADOR360POBLACIONESBindingSource.DataSource = Me.DS_V_APP_COLABORADOR360_POBLACIONES
        '
        'DS_V_APP_COLABORADOR360_POBLACIONES
        '
        Me.DS_V_APP_COLABORADOR360_POBLACIONES.DataSetName = "DS_V_APP_COLABORADOR360_POBLACIONES"
        Me.DS_V_APP_COLABORADOR360_POBLACIONES.EnforceConstraints = False
        Me.DS_V_APP_COLABORADOR360_POBLACIONES.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridViewColaborador360_ZonasVisita
        '
        Me.GridViewColaborador360_ZonasVisita.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumnPOBXREP_Colaborador, Me.GridColumnPOBXREP_Region, Me.GridColumnPOBXREP_Provincia, Me.GridColumnPOBXREP_Ciudad, Me.GridColumnPOBXREP_Supervisor, Me.GridColumnPOBXREP_Poblacion, Me.GridColumnPOBXREP_TipoVisita})
        Me.GridViewColaborador360_ZonasVisita.DetailHeight = 284
        FormatConditionRuleExpression2.Appearance.ForeColor = System.Drawing.Color.Green
        FormatConditionRuleExpression2.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression2.Expression = "[TIPO_VISITA] = 'Sede'"
        GridFormatRule2.Column = Me.GridColumnPOBXREP_TipoVisita
        GridFormatRule2.Name = "FormatVisitaSEDE"
        GridFormatRule2.Rule = FormatConditionRuleExpression2
        Me.GridViewColaborador360_ZonasVisita.FormatRules.Add(GridFormatRule2)
        Me.GridViewColaborador360_ZonasVisita.GridControl = Me.GridControlColaborador360_ZonasVisita
        Me.GridViewColaborador360_ZonasVisita.GroupCount = 3
        Me.GridViewColaborador360_ZonasVisita.Name = "GridViewColaborador360_ZonasVisita"
        Me.GridViewColaborador360_ZonasVisita.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridViewColaborador360_ZonasVisita.OptionsPrint.ExpandAllDetails = True

    End Sub
End Class
