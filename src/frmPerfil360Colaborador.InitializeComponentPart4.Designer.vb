Partial Class frmPerfil360Colaborador
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPerfil360Colaborador))
        Dim TileViewItemElement3 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement4 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement5 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement6 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TableRowDefinition1 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TableRowDefinition2 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TableRowDefinition3 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TableRowDefinition4 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TileViewItemElement7 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement8 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement9 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement10 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        TileViewItemElement3.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileViewItemElement3.Appearance.Normal.Options.UseFont = True
        TileViewItemElement3.Appearance.Selected.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        TileViewItemElement3.Appearance.Selected.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileViewItemElement3.Appearance.Selected.Options.UseBackColor = True
        TileViewItemElement3.Appearance.Selected.Options.UseFont = True
        TileViewItemElement3.Column = TileViewColumn3
        TileViewItemElement3.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement3.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Squeeze
        TileViewItemElement3.Text = "colColaboradorOrigen_Colaborador"
        TileViewItemElement3.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement4.Column = TileViewColumn6
        TileViewItemElement4.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement4.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Squeeze
        TileViewItemElement4.RowIndex = 1
        TileViewItemElement4.Text = "colColaboradorOrigen_Foto"
        TileViewItemElement4.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement5.Column = TileViewColumn5
        TileViewItemElement5.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement5.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Squeeze
        TileViewItemElement5.RowIndex = 2
        TileViewItemElement5.Text = "colColaboradorOrigen_FuncionColaborador"
        TileViewItemElement5.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement6.Column = TileViewColumn4
        TileViewItemElement6.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement6.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Squeeze
        TileViewItemElement6.RowIndex = 3
        TileViewItemElement6.Text = "colColaboradorOrigen_Supervisor"
        TileViewItemElement6.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileView1.TileTemplate.Add(TileViewItemElement3)
        Me.TileView1.TileTemplate.Add(TileViewItemElement4)
        Me.TileView1.TileTemplate.Add(TileViewItemElement5)
        Me.TileView1.TileTemplate.Add(TileViewItemElement6)
        Me.TileViewColumn1.Caption = "Cod colaborador"
        Me.TileViewColumn1.FieldName = "COD_COLAB"
        Me.TileViewColumn1.Name = "TileViewColumn1"
        Me.TileViewColumn1.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.TileViewColumn1.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.TileViewColumn1.Visible = True
        Me.TileViewColumn1.VisibleIndex = 0
        Me.TileViewColumn2.Caption = "Cod supervisor"
        Me.TileViewColumn2.FieldName = "COD_SUP"
        Me.TileViewColumn2.Name = "TileViewColumn2"
        Me.TileViewColumn2.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.TileViewColumn2.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.TileViewColumn2.Visible = True
        Me.TileViewColumn2.VisibleIndex = 1
        Me.RepositoryItemPictureEdit3.Name = "RepositoryItemPictureEdit3"
        Me.RepositoryItemImageComboBox2.AutoHeight = False
        Me.RepositoryItemImageComboBox2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBox2.Name = "RepositoryItemImageComboBox2"
        Me.RepositoryItemImageEdit3.AutoHeight = False
        Me.RepositoryItemImageEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageEdit3.Name = "RepositoryItemImageEdit3"
        Me.RepositoryItemPopupGalleryEdit2.AutoHeight = False
        Me.RepositoryItemPopupGalleryEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemPopupGalleryEdit2.Name = "RepositoryItemPopupGalleryEdit2"
        Me.PictureEdit2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureEdit2.EditValue = My.Resources.Resources.TransferDataOrigenDestino
        Me.PictureEdit2.Location = New System.Drawing.Point(427, 314)
        Me.PictureEdit2.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureEdit2.Name = "PictureEdit2"
        Me.PictureEdit2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit2.Properties.InitialImageOptions.Image = CType(resources.GetObject("PictureEdit2.Properties.InitialImageOptions.Image"), System.Drawing.Image)
        Me.PictureEdit2.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.PictureEdit2.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit2.Size = New System.Drawing.Size(95, 38)
        Me.PictureEdit2.TabIndex = 15
        Me.FotoColaboradorDestino.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.FotoColaboradorDestino.Location = New System.Drawing.Point(519, 214)
        Me.FotoColaboradorDestino.Margin = New System.Windows.Forms.Padding(2)
        Me.FotoColaboradorDestino.Name = "FotoColaboradorDestino"
        Me.FotoColaboradorDestino.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.FotoColaboradorDestino.Properties.Appearance.Options.UseBackColor = True
        Me.FotoColaboradorDestino.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.FotoColaboradorDestino.Properties.InitialImageOptions.Image = CType(resources.GetObject("FotoColaboradorDestino.Properties.InitialImageOptions.Image"), System.Drawing.Image)
        Me.FotoColaboradorDestino.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.FotoColaboradorDestino.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.FotoColaboradorDestino.Size = New System.Drawing.Size(404, 267)
        Me.FotoColaboradorDestino.TabIndex = 13
        Me.FotoColaboradorOrigen.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.FotoColaboradorOrigen.Location = New System.Drawing.Point(16, 214)
        Me.FotoColaboradorOrigen.Margin = New System.Windows.Forms.Padding(2)
        Me.FotoColaboradorOrigen.Name = "FotoColaboradorOrigen"
        Me.FotoColaboradorOrigen.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.FotoColaboradorOrigen.Properties.Appearance.Options.UseBackColor = True
        Me.FotoColaboradorOrigen.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.FotoColaboradorOrigen.Properties.InitialImageOptions.Image = CType(resources.GetObject("FotoColaboradorOrigen.Properties.InitialImageOptions.Image"), System.Drawing.Image)
        Me.FotoColaboradorOrigen.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.FotoColaboradorOrigen.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.FotoColaboradorOrigen.Size = New System.Drawing.Size(413, 267)
        Me.FotoColaboradorOrigen.TabIndex = 12
        Me.PictureEdit1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(208, 42)
        Me.PictureEdit1.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.InitialImageOptions.Image = CType(resources.GetObject("PictureEdit1.Properties.InitialImageOptions.Image"), System.Drawing.Image)
        Me.PictureEdit1.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.PictureEdit1.Size = New System.Drawing.Size(526, 112)
        Me.PictureEdit1.TabIndex = 11
        Me.GridLookUpEditColaboradorOrigen.EditValue = "S"
        Me.GridLookUpEditColaboradorOrigen.Location = New System.Drawing.Point(16, 159)
        Me.GridLookUpEditColaboradorOrigen.Margin = New System.Windows.Forms.Padding(2)
        Me.GridLookUpEditColaboradorOrigen.Name = "GridLookUpEditColaboradorOrigen"
        Me.GridLookUpEditColaboradorOrigen.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.GridLookUpEditColaboradorOrigen.Properties.DataSource = Me.VAPPCOLABORADOR360PERFIL_OrigenBindingSource
        Me.GridLookUpEditColaboradorOrigen.Properties.DisplayMember = "COLABORADOR"
        Me.GridLookUpEditColaboradorOrigen.Properties.PopupView = Me.GridLookUpEdit1View
        Me.GridLookUpEditColaboradorOrigen.Properties.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPictureEdit2, Me.RepositoryItemImageComboBox1, Me.RepositoryItemImageEdit2, Me.RepositoryItemPopupGalleryEdit1})
        Me.GridLookUpEditColaboradorOrigen.Properties.ValueMember = "COD_COLAB"
        Me.GridLookUpEditColaboradorOrigen.Properties.ViewType = DevExpress.XtraEditors.Repository.GridLookUpViewType.TileView
        Me.GridLookUpEditColaboradorOrigen.Size = New System.Drawing.Size(413, 20)
        Me.GridLookUpEditColaboradorOrigen.TabIndex = 0
        '
        'VAPPCOLABORADOR360PERFIL_OrigenBindingSource
        '
        Me.VAPPCOLABORADOR360PERFIL_OrigenBindingSource.DataMember = "V_APP_COLABORADOR360_PERFIL"
        Me.VAPPCOLABORADOR360PERFIL_OrigenBindingSource.DataSource = Me.DS_V_APP_COLABORADOR360_PERFIL
        '
        'GridLookUpEdit1View
        '
        Me.GridLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colColaboradorOrigen_CodColab, Me.colColaboradorOrigen_CodSup, Me.colColaboradorOrigen_Colaborador, Me.colColaboradorOrigen_Supervisor, Me.colColaboradorOrigen_FuncionColaborador, Me.colColaboradorOrigen_Foto})
        Me.GridLookUpEdit1View.Name = "GridLookUpEdit1View"
        Me.GridLookUpEdit1View.OptionsBehavior.AllowMousePanning = False
        Me.GridLookUpEdit1View.OptionsBehavior.AllowSmoothScrolling = True
        Me.GridLookUpEdit1View.OptionsTiles.AllowPressAnimation = False
        Me.GridLookUpEdit1View.OptionsTiles.GroupTextPadding = New System.Windows.Forms.Padding(12, 8, 12, 8)
        Me.GridLookUpEdit1View.OptionsTiles.IndentBetweenGroups = 0
        Me.GridLookUpEdit1View.OptionsTiles.IndentBetweenItems = 0
        Me.GridLookUpEdit1View.OptionsTiles.ItemSize = New System.Drawing.Size(490, 338)
        Me.GridLookUpEdit1View.OptionsTiles.LayoutMode = DevExpress.XtraGrid.Views.Tile.TileViewLayoutMode.Table
        Me.GridLookUpEdit1View.OptionsTiles.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.GridLookUpEdit1View.OptionsTiles.Padding = New System.Windows.Forms.Padding(0)
        Me.GridLookUpEdit1View.OptionsTiles.RowCount = 0
        Me.GridLookUpEdit1View.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colColaboradorOrigen_Colaborador, DevExpress.Data.ColumnSortOrder.Ascending)})
        TableRowDefinition1.Length.Value = 28.0R
        TableRowDefinition2.Length.Value = 250.0R
        TableRowDefinition3.Length.Value = 20.0R
        TableRowDefinition4.Length.Value = 24.0R
        Me.GridLookUpEdit1View.TileRows.Add(TableRowDefinition1)
        Me.GridLookUpEdit1View.TileRows.Add(TableRowDefinition2)
        Me.GridLookUpEdit1View.TileRows.Add(TableRowDefinition3)
        Me.GridLookUpEdit1View.TileRows.Add(TableRowDefinition4)
        TileViewItemElement7.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileViewItemElement7.Appearance.Normal.Options.UseFont = True
        TileViewItemElement7.Appearance.Selected.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        TileViewItemElement7.Appearance.Selected.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileViewItemElement7.Appearance.Selected.Options.UseBackColor = True
        TileViewItemElement7.Appearance.Selected.Options.UseFont = True
        TileViewItemElement7.Column = Me.colColaboradorOrigen_Colaborador
        TileViewItemElement7.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement7.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Squeeze
        TileViewItemElement7.Text = "colColaboradorOrigen_Colaborador"
        TileViewItemElement7.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement8.Column = Me.colColaboradorOrigen_Foto
        TileViewItemElement8.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement8.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Squeeze
        TileViewItemElement8.RowIndex = 1
        TileViewItemElement8.Text = "colColaboradorOrigen_Foto"
        TileViewItemElement8.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement9.Column = Me.colColaboradorOrigen_FuncionColaborador
        TileViewItemElement9.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement9.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Squeeze
        TileViewItemElement9.RowIndex = 2
        TileViewItemElement9.Text = "colColaboradorOrigen_FuncionColaborador"
        TileViewItemElement9.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement10.Column = Me.colColaboradorOrigen_Supervisor
        TileViewItemElement10.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement10.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Squeeze
        TileViewItemElement10.RowIndex = 3
        TileViewItemElement10.Text = "colColaboradorOrigen_Supervisor"
        TileViewItemElement10.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.GridLookUpEdit1View.TileTemplate.Add(TileViewItemElement7)
        Me.GridLookUpEdit1View.TileTemplate.Add(TileViewItemElement8)
        Me.GridLookUpEdit1View.TileTemplate.Add(TileViewItemElement9)
        Me.GridLookUpEdit1View.TileTemplate.Add(TileViewItemElement10)
        '
        'colColaboradorOrigen_CodColab
        '
        Me.colColaboradorOrigen_CodColab.Caption = "Cod colaborador"
        Me.colColaboradorOrigen_CodColab.FieldName = "COD_COLAB"
        Me.colColaboradorOrigen_CodColab.Name = "colColaboradorOrigen_CodColab"
        Me.colColaboradorOrigen_CodColab.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colColaboradorOrigen_CodColab.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colColaboradorOrigen_CodColab.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colColaboradorOrigen_CodColab.Visible = True
        Me.colColaboradorOrigen_CodColab.VisibleIndex = 0
        '
        'colColaboradorOrigen_CodSup
        '
        Me.colColaboradorOrigen_CodSup.Caption = "Cod supervisor"
        Me.colColaboradorOrigen_CodSup.FieldName = "COD_SUP"
        Me.colColaboradorOrigen_CodSup.Name = "colColaboradorOrigen_CodSup"
        Me.colColaboradorOrigen_CodSup.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colColaboradorOrigen_CodSup.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colColaboradorOrigen_CodSup.Visible = True
        Me.colColaboradorOrigen_CodSup.VisibleIndex = 1
        '
        'RepositoryItemPictureEdit2
        '
        Me.RepositoryItemPictureEdit2.Name = "RepositoryItemPictureEdit2"
        '
        'RepositoryItemImageComboBox1
        '
        Me.RepositoryItemImageComboBox1.AutoHeight = False
        Me.RepositoryItemImageComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBox1.Name = "RepositoryItemImageComboBox1"
        '
        'RepositoryItemImageEdit2
        '
        Me.RepositoryItemImageEdit2.AutoHeight = False
        Me.RepositoryItemImageEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageEdit2.Name = "RepositoryItemImageEdit2"
        '
        'RepositoryItemPopupGalleryEdit1
        '
        Me.RepositoryItemPopupGalleryEdit1.AutoHeight = False
        Me.RepositoryItemPopupGalleryEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemPopupGalleryEdit1.Name = "RepositoryItemPopupGalleryEdit1"
        '
        'V_APP_COLABORADOR360_SEGMENTOSTableAdapter
        '
        Me.V_APP_COLABORADOR360_SEGMENTOSTableAdapter.ClearBeforeFill = True
        '
        'V_APP_COLABORADOR360_POBLACIONESTableAdapter
        '
        Me.V_APP_COLABORADOR360_POBLACIONESTableAdapter.ClearBeforeFill = True
        '
        'V_APP_COLABORADOR360_PERFILTableAdapter
        '
        Me.V_APP_COLABORADOR360_PERFILTableAdapter.ClearBeforeFill = True
        '
        'V_APP_COLABORADOR360_PESOSREPRESENTACIONTableAdapter
        '
        Me.V_APP_COLABORADOR360_PESOSREPRESENTACIONTableAdapter.ClearBeforeFill = True
        '
        'V_APP_COLABORADOR360_PESOSCOMISIONESTableAdapter
        '
        Me.V_APP_COLABORADOR360_PESOSCOMISIONESTableAdapter.ClearBeforeFill = True
        '
        'V_APP_COLABORADOR360_FICHEROMEDICOTableAdapter
        '
        Me.V_APP_COLABORADOR360_FICHEROMEDICOTableAdapter.ClearBeforeFill = True
        '
        'V_APP_COLABORADOR360_BRICKSTableAdapter
        '
        Me.V_APP_COLABORADOR360_BRICKSTableAdapter.ClearBeforeFill = True
        '
        'ToolTipControllerP360
        '
        Me.ToolTipControllerP360.IconSize = DevExpress.Utils.ToolTipIconSize.Small
        Me.ToolTipControllerP360.Rounded = True
        Me.ToolTipControllerP360.ToolTipType = DevExpress.Utils.ToolTipType.SuperTip
        '
        'frmPerfil360Colaborador
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(968, 660)
        Me.Controls.Add(Me.WizardControlPerfil360)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.Name = "frmPerfil360Colaborador"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Perfil360° Colaborador (Segmentos - Zonas de Visita - Pesos y Fichero Médico)"
        CType(Me.WizardControlPerfil360, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardControlPerfil360.ResumeLayout(False)
        Me.WelcomeWizard_P360PerfilColaborador.ResumeLayout(False)
        CType(Me.GridControlColaborador360_PerfilColaborador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VAPPCOLABORADOR360PERFILBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_V_APP_COLABORADOR360_PERFIL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutViewColaborador360_PerfilColaborador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_colCOLABORADOR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_colFUNCION_COLABORADOR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_colSUPERVISOR1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_colFUNCION_SUPERVISOR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_colFOTO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutViewCard1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.item1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.item2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.item3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.item4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.item5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.item6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.item7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.item8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CompletionWizardPageHeredarP360.ResumeLayout(False)
        Me.GroupBoxEliminarConfiguracion.ResumeLayout(False)
        Me.GroupBoxCopiarConfiguracion.ResumeLayout(False)
        CType(Me.imageO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlResumenAccionesHeredarP360, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewResumenAccionesHeredarP360, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardPage01_Segmentos.ResumeLayout(False)
        CType(Me.SplitContainerControlSegmentosCompetitivos.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlSegmentosCompetitivos.Panel1.ResumeLayout(False)
        Me.SplitContainerControlSegmentosCompetitivos.Panel1.PerformLayout()
        CType(Me.SplitContainerControlSegmentosCompetitivos.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlSegmentosCompetitivos.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControlSegmentosCompetitivos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlSegmentosCompetitivos.ResumeLayout(False)
        CType(Me.GroupControlSegmentosCompetitivos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlSegmentosCompetitivos.ResumeLayout(False)
        CType(Me.ToggleSwitchSegmentosCompetitivos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlColaborador360_Segmentos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VAPPCOLABORADOR360SEGMENTOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_V_APP_COLABORADOR360_SEGMENTOS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewColaborador360_Segmentos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardPage05_PesosRepresentacion.ResumeLayout(False)
        CType(Me.SplitContainerControlPesosRepresentacion.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPesosRepresentacion.Panel1.ResumeLayout(False)
        Me.SplitContainerControlPesosRepresentacion.Panel1.PerformLayout()
        CType(Me.SplitContainerControlPesosRepresentacion.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPesosRepresentacion.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControlPesosRepresentacion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPesosRepresentacion.ResumeLayout(False)
        CType(Me.GroupControlPesosRepresentacion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlPesosRepresentacion.ResumeLayout(False)
        CType(Me.ToggleSwitchPesosRepresentacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlColaborador360_PesosRepresentacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VAPPCOLABORADOR360PESOSREPRESENTACIONBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_V_APP_COLABORADOR360_PESOSREPRESENTACION, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewColaborador360_PesosRepresentacion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardPage02_ZonasVisita.ResumeLayout(False)
        CType(Me.SplitContainerControlZonasVisita.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlZonasVisita.Panel1.ResumeLayout(False)
        Me.SplitContainerControlZonasVisita.Panel1.PerformLayout()
        CType(Me.SplitContainerControlZonasVisita.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlZonasVisita.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControlZonasVisita, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlZonasVisita.ResumeLayout(False)
        CType(Me.GroupControlZonasVisita, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlZonasVisita.ResumeLayout(False)
        CType(Me.ToggleSwitchZonasVisita.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlColaborador360_ZonasVisita, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VAPPCOLABORADOR360POBLACIONESBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_V_APP_COLABORADOR360_POBLACIONES, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewColaborador360_ZonasVisita, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardPage06_PesosComisiones.ResumeLayout(False)
        CType(Me.SplitContainerControlPesosComisiones.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPesosComisiones.Panel1.ResumeLayout(False)
        Me.SplitContainerControlPesosComisiones.Panel1.PerformLayout()
        CType(Me.SplitContainerControlPesosComisiones.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPesosComisiones.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControlPesosComisiones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPesosComisiones.ResumeLayout(False)
        CType(Me.GroupControlPesosComisiones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlPesosComisiones.ResumeLayout(False)
        CType(Me.ToggleSwitchPesosComisiones.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlColaborador360_PesosComisiones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VAPPCOLABORADOR360PESOSCOMISIONESBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_V_APP_COLABORADOR360_PESOSCOMISIONES, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewColaborador360_PesosComisiones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardPage03_FicheroMedico.ResumeLayout(False)
        CType(Me.SplitContainerControlFicheroMedico.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlFicheroMedico.Panel1.ResumeLayout(False)
        Me.SplitContainerControlFicheroMedico.Panel1.PerformLayout()
        CType(Me.SplitContainerControlFicheroMedico.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlFicheroMedico.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControlFicheroMedico, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlFicheroMedico.ResumeLayout(False)
        CType(Me.GroupControlFicheroMedico, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlFicheroMedico.ResumeLayout(False)
        CType(Me.ToggleSwitchFicheroMedico.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlColaborador360_FicheroMedico, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VAPPCOLABORADOR360FICHEROMEDICOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_V_APP_COLABORADOR360_FICHEROMEDICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewColaborador360_FicheroMedico, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardPage04_Bricks.ResumeLayout(False)
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel1.ResumeLayout(False)
        Me.SplitContainerControl1.Panel1.PerformLayout()
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.GroupControlBricks, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlBricks.ResumeLayout(False)
        CType(Me.ToggleSwitchBricks.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlColaborador360_Bricks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VAPPCOLABORADOR360BRICKSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_V_APP_COLABORADOR360_BRICKS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView_Bricks, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WelcomeWizard_P360HeredaColaborador.ResumeLayout(False)
        CType(Me.GridLookUpEditColaboradorDestino.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VAPPCOLABORADOR360PERFIL_DestinoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TileView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPopupGalleryEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FotoColaboradorDestino.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FotoColaboradorOrigen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEditColaboradorOrigen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VAPPCOLABORADOR360PERFIL_OrigenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPopupGalleryEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
