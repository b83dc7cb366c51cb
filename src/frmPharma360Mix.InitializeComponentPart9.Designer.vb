Partial Class frmPharma360Mix
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(frmPharma360Mix))
        PanelControl2.Location = New Point(7, 36)
        PanelControl2.Name = "PanelControl2"
        PanelControl2.Size = New Size(798, 93)
        PanelControl2.TabIndex = 5
        chk_Rotacion_unidades.Location = New Point(321, 57)
        chk_Rotacion_unidades.Name = "chk_Rotacion_unidades"
        chk_Rotacion_unidades.Properties.Appearance.ForeColor = Color.Navy
        chk_Rotacion_unidades.Properties.Appearance.Options.UseForeColor = True
        chk_Rotacion_unidades.Properties.Caption = "Uni (U)"
        chk_Rotacion_unidades.Size = New Size(68, 19)
        chk_Rotacion_unidades.TabIndex = 25
        chk_Ventas_unidades.EditValue = True
        chk_Ventas_unidades.Location = New Point(119, 56)
        chk_Ventas_unidades.Name = "chk_Ventas_unidades"
        chk_Ventas_unidades.Properties.Appearance.ForeColor = Color.Maroon
        chk_Ventas_unidades.Properties.Appearance.Options.UseForeColor = True
        chk_Ventas_unidades.Properties.Caption = "Uni (U)"
        chk_Ventas_unidades.Size = New Size(68, 19)
        chk_Ventas_unidades.TabIndex = 24
        chk_MercadoVentas_unidades.EditValue = True
        chk_MercadoVentas_unidades.Location = New Point(523, 56)
        chk_MercadoVentas_unidades.Name = "chk_MercadoVentas_unidades"
        chk_MercadoVentas_unidades.Properties.Appearance.ForeColor = Color.Green
        chk_MercadoVentas_unidades.Properties.Appearance.Options.UseForeColor = True
        chk_MercadoVentas_unidades.Properties.Caption = "Uni (U)"
        chk_MercadoVentas_unidades.Size = New Size(68, 19)
        chk_MercadoVentas_unidades.TabIndex = 22
        CheckButton4.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        CheckButton4.BackgroundImageLayout = ImageLayout.Center
        CheckButton4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        CheckButton4.ImageOptions.Image = My.Resources.Resources.SoloVentas_68
        CheckButton4.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        CheckButton4.Location = New Point(16, 5)
        CheckButton4.Name = "CheckButton4"
        CheckButton4.Size = New Size(99, 88)
        CheckButton4.TabIndex = 21
        chk_MercadoVentas_valores.EditValue = True
        chk_MercadoVentas_valores.Location = New Point(523, 21)
        chk_MercadoVentas_valores.Name = "chk_MercadoVentas_valores"
        chk_MercadoVentas_valores.Properties.Appearance.ForeColor = Color.Green
        chk_MercadoVentas_valores.Properties.Appearance.Options.UseForeColor = True
        chk_MercadoVentas_valores.Properties.Caption = "Val ($)"
        chk_MercadoVentas_valores.Size = New Size(68, 19)
        chk_MercadoVentas_valores.TabIndex = 9
        CheckButton3.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        CheckButton3.BackgroundImageLayout = ImageLayout.Center
        CheckButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        CheckButton3.ImageOptions.Image = My.Resources.Resources.SoloRotacion_68
        CheckButton3.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        CheckButton3.Location = New Point(218, 5)
        CheckButton3.Name = "CheckButton3"
        CheckButton3.Size = New Size(99, 88)
        CheckButton3.TabIndex = 20
        chk_Ventas_valores.EditValue = True
        chk_Ventas_valores.Location = New Point(119, 21)
        chk_Ventas_valores.Name = "chk_Ventas_valores"
        chk_Ventas_valores.Properties.Appearance.ForeColor = Color.Maroon
        chk_Ventas_valores.Properties.Appearance.Options.UseForeColor = True
        chk_Ventas_valores.Properties.Caption = "Val ($)"
        chk_Ventas_valores.Size = New Size(68, 19)
        chk_Ventas_valores.TabIndex = 11
        CheckButton1.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        CheckButton1.BackgroundImageLayout = ImageLayout.Center
        CheckButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        CheckButton1.ImageOptions.Image = My.Resources.Resources.Mercado_DDD_68
        CheckButton1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        CheckButton1.Location = New Point(420, 5)
        CheckButton1.Name = "CheckButton1"
        CheckButton1.Size = New Size(99, 88)
        CheckButton1.TabIndex = 18
        chk_Prescripciones.EditValue = True
        chk_Prescripciones.Location = New Point(725, 40)
        chk_Prescripciones.Name = "chk_Prescripciones"
        chk_Prescripciones.Properties.Appearance.ForeColor = Color.Blue
        chk_Prescripciones.Properties.Appearance.Options.UseForeColor = True
        chk_Prescripciones.Properties.Caption = "RX"
        chk_Prescripciones.Size = New Size(68, 19)
        chk_Prescripciones.TabIndex = 7
        CheckButton2.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        CheckButton2.BackgroundImageLayout = ImageLayout.Center
        CheckButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        CheckButton2.ImageOptions.Image = My.Resources.Resources.RX_pastillas_68
        CheckButton2.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        CheckButton2.Location = New Point(622, 5)
        CheckButton2.Name = "CheckButton2"
        CheckButton2.Size = New Size(99, 88)
        CheckButton2.TabIndex = 19
        chk_Rotacion_valores.Location = New Point(321, 21)
        chk_Rotacion_valores.Name = "chk_Rotacion_valores"
        chk_Rotacion_valores.Properties.Appearance.ForeColor = Color.Navy
        chk_Rotacion_valores.Properties.Appearance.Options.UseForeColor = True
        chk_Rotacion_valores.Properties.Caption = "Val ($)"
        chk_Rotacion_valores.Size = New Size(68, 19)
        chk_Rotacion_valores.TabIndex = 4
        LabelControl4.Location = New Point(3, 12)
        LabelControl4.Name = "LabelControl4"
        LabelControl4.Size = New Size(72, 13)
        LabelControl4.TabIndex = 3
        LabelControl4.Text = "Análisis rápido:"
        rgAnalisisRapidoPharmaMIX.EditValue = 4
        rgAnalisisRapidoPharmaMIX.Location = New Point(81, 4)
        rgAnalisisRapidoPharmaMIX.Name = "rgAnalisisRapidoPharmaMIX"
        rgAnalisisRapidoPharmaMIX.Properties.Appearance.BackColor = Color.Transparent
        rgAnalisisRapidoPharmaMIX.Properties.Appearance.ForeColor = Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(39, Byte), Integer))
        rgAnalisisRapidoPharmaMIX.Properties.Appearance.Options.UseBackColor = True
        rgAnalisisRapidoPharmaMIX.Properties.Appearance.Options.UseForeColor = True
        rgAnalisisRapidoPharmaMIX.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        rgAnalisisRapidoPharmaMIX.Properties.Columns = 6
        rgAnalisisRapidoPharmaMIX.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(5, "General"), New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Regional"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Supervisor FFVV"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Colaborador FFVV"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Linea Negocio"), New DevExpress.XtraEditors.Controls.RadioGroupItem(4, "Mcdo.  Competencia")})
        rgAnalisisRapidoPharmaMIX.Size = New Size(724, 28)
        rgAnalisisRapidoPharmaMIX.TabIndex = 1
        PivotGridField1.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        PivotGridField1.Appearance.Cell.BackColor = Color.GhostWhite
        PivotGridField1.Appearance.Cell.ForeColor = Color.Blue
        PivotGridField1.Appearance.Cell.Options.UseBackColor = True
        PivotGridField1.Appearance.Cell.Options.UseForeColor = True
        PivotGridField1.Appearance.CellGrandTotal.BackColor = Color.GhostWhite
        PivotGridField1.Appearance.CellGrandTotal.ForeColor = Color.Blue
        PivotGridField1.Appearance.CellGrandTotal.Options.UseBackColor = True
        PivotGridField1.Appearance.CellGrandTotal.Options.UseForeColor = True
        PivotGridField1.Appearance.CellTotal.BackColor = Color.GhostWhite
        PivotGridField1.Appearance.CellTotal.ForeColor = Color.Blue
        PivotGridField1.Appearance.CellTotal.Options.UseBackColor = True
        PivotGridField1.Appearance.CellTotal.Options.UseForeColor = True
        PivotGridField1.Appearance.Header.BackColor = Color.GhostWhite
        PivotGridField1.Appearance.Header.ForeColor = Color.Blue
        PivotGridField1.Appearance.Header.Options.UseBackColor = True
        PivotGridField1.Appearance.Header.Options.UseForeColor = True
        PivotGridField1.Appearance.Value.BackColor = Color.GhostWhite
        PivotGridField1.Appearance.Value.ForeColor = Color.Blue
        PivotGridField1.Appearance.Value.Options.UseBackColor = True
        PivotGridField1.Appearance.Value.Options.UseForeColor = True
        PivotGridField1.Appearance.ValueGrandTotal.BackColor = Color.GhostWhite
        PivotGridField1.Appearance.ValueGrandTotal.ForeColor = Color.Blue
        PivotGridField1.Appearance.ValueGrandTotal.Options.UseBackColor = True
        PivotGridField1.Appearance.ValueGrandTotal.Options.UseForeColor = True
        PivotGridField1.Appearance.ValueTotal.BackColor = Color.GhostWhite
        PivotGridField1.Appearance.ValueTotal.ForeColor = Color.Blue
        PivotGridField1.Appearance.ValueTotal.Options.UseBackColor = True
        PivotGridField1.Appearance.ValueTotal.Options.UseForeColor = True
        PivotGridField1.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        PivotGridField1.AreaIndex = 0
        PivotGridField1.Caption = "(RX) Lab Trim-Ant"
        PivotGridField1.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        PivotGridField1.FieldName = "PRESCRIPCIONES_LAB_ANT"
        PivotGridField1.Name = "PivotGridField1"
        PivotGridField1.Width = 98
        ImageCollection1.ImageStream = CType(resources.GetObject("ImageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        ImageCollection1.Images.SetKeyName(0, "RepresentanteHombre-icon-32.png")
        ImageCollection1.Images.SetKeyName(1, "RepresentanteMujer-icon-32.png")
        prn_ImpresionInformes.Links.AddRange(New Object() {PrintableComponentLinkPivotGridPharma360MIX})
        PrintableComponentLinkPivotGridPharma360MIX.Component = PivotGridControlP360MIX
        PrintableComponentLinkPivotGridPharma360MIX.Landscape = True
        PrintableComponentLinkPivotGridPharma360MIX.PageHeaderFooter = New DevExpress.XtraPrinting.PageHeaderFooter(New DevExpress.XtraPrinting.PageHeaderArea(New String() {"Pharma360Mix", "", ""}, New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0)), DevExpress.XtraPrinting.BrickAlignment.Near), Nothing)
        PrintableComponentLinkPivotGridPharma360MIX.PaperKind = DevExpress.Drawing.Printing.DXPaperKind.A4
        PrintableComponentLinkPivotGridPharma360MIX.PrintingSystemBase = prn_ImpresionInformes
        SP_GetFactP360MIXTableAdapter.ClearBeforeFill = True
        SplitContainerControlP360MIX.Dock = DockStyle.Fill
        SplitContainerControlP360MIX.Horizontal = False
        SplitContainerControlP360MIX.Location = New Point(0, 0)
        SplitContainerControlP360MIX.Name = "SplitContainerControlP360MIX"
        ' 
        ' SplitContainerControlP360MIX.Panel1
        ' 
        SplitContainerControlP360MIX.Panel1.Controls.Add(PanelControlPivotGridControlP360MIX)
        SplitContainerControlP360MIX.Panel1.Text = "Panel1"
        ' 
        ' SplitContainerControlP360MIX.Panel2
        ' 
        SplitContainerControlP360MIX.Panel2.Controls.Add(PivotGridControlP360MIX)
        SplitContainerControlP360MIX.Panel2.Text = "Panel2"
        SplitContainerControlP360MIX.Size = New Size(1599, 849)
        SplitContainerControlP360MIX.SplitterPosition = 146
        SplitContainerControlP360MIX.TabIndex = 20
        UserControlRecuperaryGrabarPlantillaCubosInformacion_P360MIX.BorderStyle = BorderStyle.Fixed3D
        UserControlRecuperaryGrabarPlantillaCubosInformacion_P360MIX.Location = New Point(821, 52)
        UserControlRecuperaryGrabarPlantillaCubosInformacion_P360MIX.Margin = New Padding(4)
        UserControlRecuperaryGrabarPlantillaCubosInformacion_P360MIX.Name = "UserControlRecuperaryGrabarPlantillaCubosInformacion_P360MIX"
        UserControlRecuperaryGrabarPlantillaCubosInformacion_P360MIX.Size = New Size(752, 65)
        UserControlRecuperaryGrabarPlantillaCubosInformacion_P360MIX.TabIndex = 111
        ' 
        ' frmPharma360Mix
        ' 
        AutoScaleDimensions = New SizeF(96F, 96F)
        AutoScaleMode = AutoScaleMode.Dpi
        AutoSize = True
        AutoSizeMode = AutoSizeMode.GrowAndShrink
        ClientSize = New Size(1599, 849)
        Controls.Add(SplitContainerControlP360MIX)
        Name = "frmPharma360Mix"
        StartPosition = FormStartPosition.CenterScreen
        Text = "P360°MIX (SellIn vs SellOut vs Audit.Mercado vs Audit.Prescripciones)"
        WindowState = FormWindowState.Maximized
        CType(PivotGridControlP360MIX, ComponentModel.ISupportInitialize).EndInit()
        CType(SP_GetFactP360MIXBindingSource, ComponentModel.ISupportInitialize).EndInit()
        CType(DS_SP_GetFactP360MIX, ComponentModel.ISupportInitialize).EndInit()
        CType(PanelControlPivotGridControlP360MIX, ComponentModel.ISupportInitialize).EndInit()
        PanelControlPivotGridControlP360MIX.ResumeLayout(False)
        PanelControlPivotGridControlP360MIX.PerformLayout()
        CType(PanelControl2, ComponentModel.ISupportInitialize).EndInit()
        PanelControl2.ResumeLayout(False)
        CType(chk_Rotacion_unidades.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(chk_Ventas_unidades.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(chk_MercadoVentas_unidades.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(chk_MercadoVentas_valores.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(chk_Ventas_valores.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(chk_Prescripciones.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(chk_Rotacion_valores.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(rgAnalisisRapidoPharmaMIX.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(ImageCollection1, ComponentModel.ISupportInitialize).EndInit()
        CType(prn_ImpresionInformes, ComponentModel.ISupportInitialize).EndInit()
        CType(SplitContainerControlP360MIX.Panel1, ComponentModel.ISupportInitialize).EndInit()
        SplitContainerControlP360MIX.Panel1.ResumeLayout(False)
        CType(SplitContainerControlP360MIX.Panel2, ComponentModel.ISupportInitialize).EndInit()
        SplitContainerControlP360MIX.Panel2.ResumeLayout(False)
        CType(SplitContainerControlP360MIX, ComponentModel.ISupportInitialize).EndInit()
        SplitContainerControlP360MIX.ResumeLayout(False)
        ResumeLayout(False)
    End Sub

End Class
