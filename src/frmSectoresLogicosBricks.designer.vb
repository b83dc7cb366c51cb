Partial Class frmSectoresLogicosBricks
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSectoresLogicosBricks))
        Dim EditorButtonImageOptions7 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions8 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions9 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject11 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject12 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.RepositoryItemCheckedComboBoxEditPoblacion = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.VINTERFASEPOBLACIONBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PoblacionDataSet = New Pharma360.PoblacionDataSet()
        Me.btnBotonGridSectoresLogicos = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.btnRefrescarSectoresBricks = New System.Windows.Forms.Button()
        Me.BindingNavigator2 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton98 = New System.Windows.Forms.ToolStripButton()
        Me.TSECTORBRICKBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_T_SECTOR_BRICK = New Pharma360.DS_T_SECTOR_BRICK()
        Me.ToolStripLabel15 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton99 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton100 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton101 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator43 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox15 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator44 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton102 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton103 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator45 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton104 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonGrabarSectoresLogicosBricks = New System.Windows.Forms.ToolStripButton()
        Me.GridControlSectoresLogicosBricks = New DevExpress.XtraGrid.GridControl()
        Me.GridViewSectoresLogicosBricks = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcod_sector = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpobl_cod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsector = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumnCopy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemButtonEditCopiaBloquesTerrotorialesDesdeZonaLogica = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.grpSectoresBricks = New System.Windows.Forms.GroupBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GridControlBricksxSectoresLogicos = New DevExpress.XtraGrid.GridControl()
        Me.TBRICKSXSECTORBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_T_BRICKSXSECTOR = New Pharma360.DS_T_BRICKSXSECTOR()
        Me.GridViewBricksxSectoresLogicos = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcod_sector1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckedComboBoxEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.colcod_brick = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemGridLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
        Me.VAPPBRICKBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_V_APP_BRICK = New Pharma360.DS_V_APP_BRICK()
        Me.RepositoryItemGridLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colbrick1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemPopupContainerEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit()
        Me.RepositoryItemCheckedComboBoxEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemCheckedComboBoxEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemCheckedComboBoxEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemCheckedComboBoxEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemCheckedComboBoxEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemCheckedComboBoxEdit7 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonGrabarCruceSectoresLogicosxBricks = New System.Windows.Forms.ToolStripButton()
        Me.T_SECTOR_BRICKTableAdapter = New Pharma360.DS_T_SECTOR_BRICKTableAdapters.T_SECTOR_BRICKTableAdapter()
        Me.T_BRICKSXSECTORTableAdapter = New Pharma360.DS_T_BRICKSXSECTORTableAdapters.T_BRICKSXSECTORTableAdapter()
        Me.DS_poblacion_ADM = New Pharma360.DS_poblacion_ADM()
        Me.DSpoblacionADMBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TPOBLACIONBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_POBLACIONTableAdapter = New Pharma360.DS_poblacion_ADMTableAdapters.T_POBLACIONTableAdapter()
        Me.V_INTERFASE_POBLACIONTableAdapter = New Pharma360.PoblacionDataSetTableAdapters.V_INTERFASE_POBLACIONTableAdapter()
        Me.V_APP_BRICKTableAdapter = New Pharma360.DS_V_APP_BRICKTableAdapters.V_APP_BRICKTableAdapter()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GridControlGridViewBricksxSectoresLogicosResumen = New DevExpress.XtraGrid.GridControl()
        Me.VAPPBRICKSXSECTORBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_V_APP_BRICKSXSECTOR = New Pharma360.DS_V_APP_BRICKSXSECTOR()
        Me.GridViewBricksxSectoresLogicosResumen = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colbrick = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsector1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCIUDAD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPROVINCIA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colREGION = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDISTRITO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPAIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPoblacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox3 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemPopupContainerEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit()
        Me.RepositoryItemCheckedComboBoxEdit9 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemCheckedComboBoxEdit10 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemCheckedComboBoxEdit11 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemCheckedComboBoxEdit12 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemCheckedComboBoxEdit13 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemComboBox4 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemCheckedComboBoxEdit8 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.V_APP_BRICKSXSECTORTableAdapter = New Pharma360.DS_V_APP_BRICKSXSECTORTableAdapters.V_APP_BRICKSXSECTORTableAdapter()
        Me.RepositoryItemButtonEditCopiarBloquesTerrotorialesDesdeZonaLogica = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.borrar = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        CType(Me.RepositoryItemCheckedComboBoxEditPoblacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VINTERFASEPOBLACIONBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PoblacionDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBotonGridSectoresLogicos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator2.SuspendLayout()
        CType(Me.TSECTORBRICKBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_T_SECTOR_BRICK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlSectoresLogicosBricks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewSectoresLogicosBricks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEditCopiaBloquesTerrotorialesDesdeZonaLogica, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSectoresBricks.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.GridControlBricksxSectoresLogicos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBRICKSXSECTORBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_T_BRICKSXSECTOR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewBricksxSectoresLogicos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VAPPBRICKBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_APP_BRICK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPopupContainerEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.DS_poblacion_ADM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSpoblacionADMBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPOBLACIONBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.GridControlGridViewBricksxSectoresLogicosResumen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VAPPBRICKSXSECTORBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_APP_BRICKSXSECTOR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewBricksxSectoresLogicosResumen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPopupContainerEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEditCopiarBloquesTerrotorialesDesdeZonaLogica, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.borrar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RepositoryItemCheckedComboBoxEditPoblacion
        '
        Me.RepositoryItemCheckedComboBoxEditPoblacion.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEditPoblacion.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEditPoblacion.DataSource = Me.VINTERFASEPOBLACIONBindingSource
        Me.RepositoryItemCheckedComboBoxEditPoblacion.DisplayMember = "POBLACION"
        Me.RepositoryItemCheckedComboBoxEditPoblacion.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxEditPoblacion.Name = "RepositoryItemCheckedComboBoxEditPoblacion"
        Me.RepositoryItemCheckedComboBoxEditPoblacion.ValueMember = "POBL_COD"
        '
        'VINTERFASEPOBLACIONBindingSource
        '
        Me.VINTERFASEPOBLACIONBindingSource.DataMember = "V_INTERFASE_POBLACION"
        Me.VINTERFASEPOBLACIONBindingSource.DataSource = Me.PoblacionDataSet
        '
        'PoblacionDataSet
        '
        Me.PoblacionDataSet.DataSetName = "PoblacionDataSet"
        Me.PoblacionDataSet.EnforceConstraints = False
        Me.PoblacionDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnBotonGridSectoresLogicos
        '
        Me.btnBotonGridSectoresLogicos.Appearance.Image = CType(resources.GetObject("btnBotonGridSectoresLogicos.Appearance.Image"), System.Drawing.Image)
        Me.btnBotonGridSectoresLogicos.Appearance.Options.UseImage = True
        Me.btnBotonGridSectoresLogicos.AutoHeight = False
        EditorButtonImageOptions7.Image = CType(resources.GetObject("EditorButtonImageOptions7.Image"), System.Drawing.Image)
        Me.btnBotonGridSectoresLogicos.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions7, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.btnBotonGridSectoresLogicos.Name = "btnBotonGridSectoresLogicos"
        Me.btnBotonGridSectoresLogicos.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'btnRefrescarSectoresBricks
        '
        Me.btnRefrescarSectoresBricks.Image = CType(resources.GetObject("btnRefrescarSectoresBricks.Image"), System.Drawing.Image)
        Me.btnRefrescarSectoresBricks.Location = New System.Drawing.Point(529, 19)
        Me.btnRefrescarSectoresBricks.Name = "btnRefrescarSectoresBricks"
        Me.btnRefrescarSectoresBricks.Size = New System.Drawing.Size(37, 30)
        Me.btnRefrescarSectoresBricks.TabIndex = 75
        Me.btnRefrescarSectoresBricks.UseVisualStyleBackColor = True
        '
        'BindingNavigator2
        '
        Me.BindingNavigator2.AddNewItem = Me.ToolStripButton98
        Me.BindingNavigator2.BindingSource = Me.TSECTORBRICKBindingSource
        Me.BindingNavigator2.CountItem = Me.ToolStripLabel15
        Me.BindingNavigator2.DeleteItem = Me.ToolStripButton99
        Me.BindingNavigator2.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigator2.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BindingNavigator2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton100, Me.ToolStripButton101, Me.ToolStripSeparator43, Me.ToolStripTextBox15, Me.ToolStripLabel15, Me.ToolStripSeparator44, Me.ToolStripButton102, Me.ToolStripButton103, Me.ToolStripSeparator45, Me.ToolStripButton98, Me.ToolStripButton99, Me.ToolStripButton104, Me.ToolStripButtonGrabarSectoresLogicosBricks})
        Me.BindingNavigator2.Location = New System.Drawing.Point(6, 21)
        Me.BindingNavigator2.MoveFirstItem = Me.ToolStripButton100
        Me.BindingNavigator2.MoveLastItem = Me.ToolStripButton103
        Me.BindingNavigator2.MoveNextItem = Me.ToolStripButton102
        Me.BindingNavigator2.MovePreviousItem = Me.ToolStripButton101
        Me.BindingNavigator2.Name = "BindingNavigator2"
        Me.BindingNavigator2.PositionItem = Me.ToolStripTextBox15
        Me.BindingNavigator2.Size = New System.Drawing.Size(310, 27)
        Me.BindingNavigator2.TabIndex = 74
        Me.BindingNavigator2.Text = "BindingNavigator1"
        '
        'ToolStripButton98
        '
        Me.ToolStripButton98.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton98.Image = CType(resources.GetObject("ToolStripButton98.Image"), System.Drawing.Image)
        Me.ToolStripButton98.Name = "ToolStripButton98"
        Me.ToolStripButton98.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton98.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton98.Text = "Add new"
        '
        'TSECTORBRICKBindingSource
        '
        Me.TSECTORBRICKBindingSource.DataMember = "T_SECTOR_BRICK"
        Me.TSECTORBRICKBindingSource.DataSource = Me.DS_T_SECTOR_BRICK
        '
        'DS_T_SECTOR_BRICK
        '
        Me.DS_T_SECTOR_BRICK.DataSetName = "DS_T_SECTOR_BRICK"
        Me.DS_T_SECTOR_BRICK.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripLabel15
        '
        Me.ToolStripLabel15.Name = "ToolStripLabel15"
        Me.ToolStripLabel15.Size = New System.Drawing.Size(37, 24)
        Me.ToolStripLabel15.Text = "de {0}"
        Me.ToolStripLabel15.ToolTipText = "Total number of items"
        '
        'ToolStripButton99
        '
        Me.ToolStripButton99.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton99.Image = CType(resources.GetObject("ToolStripButton99.Image"), System.Drawing.Image)
        Me.ToolStripButton99.Name = "ToolStripButton99"
        Me.ToolStripButton99.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton99.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton99.Text = "Delete"
        '
        'ToolStripButton100
        '
        Me.ToolStripButton100.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton100.Image = CType(resources.GetObject("ToolStripButton100.Image"), System.Drawing.Image)
        Me.ToolStripButton100.Name = "ToolStripButton100"
        Me.ToolStripButton100.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton100.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton100.Text = "Move first"
        '
        'ToolStripButton101
        '
        Me.ToolStripButton101.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton101.Image = CType(resources.GetObject("ToolStripButton101.Image"), System.Drawing.Image)
        Me.ToolStripButton101.Name = "ToolStripButton101"
        Me.ToolStripButton101.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton101.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton101.Text = "Move previous"
        '
        'ToolStripSeparator43
        '
        Me.ToolStripSeparator43.Name = "ToolStripSeparator43"
        Me.ToolStripSeparator43.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripTextBox15
        '
        Me.ToolStripTextBox15.AccessibleName = "Position"
        Me.ToolStripTextBox15.AutoSize = False
        Me.ToolStripTextBox15.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBox15.Name = "ToolStripTextBox15"
        Me.ToolStripTextBox15.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox15.Text = "0"
        Me.ToolStripTextBox15.ToolTipText = "Current position"
        '
        'ToolStripSeparator44
        '
        Me.ToolStripSeparator44.Name = "ToolStripSeparator44"
        Me.ToolStripSeparator44.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton102
        '
        Me.ToolStripButton102.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton102.Image = CType(resources.GetObject("ToolStripButton102.Image"), System.Drawing.Image)
        Me.ToolStripButton102.Name = "ToolStripButton102"
        Me.ToolStripButton102.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton102.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton102.Text = "Move next"
        '
        'ToolStripButton103
        '
        Me.ToolStripButton103.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton103.Image = CType(resources.GetObject("ToolStripButton103.Image"), System.Drawing.Image)
        Me.ToolStripButton103.Name = "ToolStripButton103"
        Me.ToolStripButton103.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton103.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton103.Text = "Move last"
        '
        'ToolStripSeparator45
        '
        Me.ToolStripSeparator45.Name = "ToolStripSeparator45"
        Me.ToolStripSeparator45.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton104
        '
        Me.ToolStripButton104.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton104.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton104.Name = "ToolStripButton104"
        Me.ToolStripButton104.Size = New System.Drawing.Size(23, 24)
        Me.ToolStripButton104.Text = "ToolStripButton1"
        '
        'ToolStripButtonGrabarSectoresLogicosBricks
        '
        Me.ToolStripButtonGrabarSectoresLogicosBricks.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonGrabarSectoresLogicosBricks.Image = My.Resources.Resources._4848_save
        Me.ToolStripButtonGrabarSectoresLogicosBricks.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonGrabarSectoresLogicosBricks.Name = "ToolStripButtonGrabarSectoresLogicosBricks"
        Me.ToolStripButtonGrabarSectoresLogicosBricks.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButtonGrabarSectoresLogicosBricks.Text = "Grabar Información"
        '
        'GridControlSectoresLogicosBricks
        '
        Me.GridControlSectoresLogicosBricks.DataSource = Me.TSECTORBRICKBindingSource
        Me.GridControlSectoresLogicosBricks.Location = New System.Drawing.Point(6, 54)
        Me.GridControlSectoresLogicosBricks.MainView = Me.GridViewSectoresLogicosBricks
        Me.GridControlSectoresLogicosBricks.Name = "GridControlSectoresLogicosBricks"
        Me.GridControlSectoresLogicosBricks.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemButtonEditCopiaBloquesTerrotorialesDesdeZonaLogica})
        Me.GridControlSectoresLogicosBricks.Size = New System.Drawing.Size(643, 278)
        Me.GridControlSectoresLogicosBricks.TabIndex = 76
        Me.GridControlSectoresLogicosBricks.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewSectoresLogicosBricks})
        '
        'GridViewSectoresLogicosBricks
        '
        Me.GridViewSectoresLogicosBricks.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewSectoresLogicosBricks.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewSectoresLogicosBricks.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewSectoresLogicosBricks.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridViewSectoresLogicosBricks.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewSectoresLogicosBricks.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridViewSectoresLogicosBricks.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewSectoresLogicosBricks.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridViewSectoresLogicosBricks.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewSectoresLogicosBricks.Appearance.Empty.Options.UseBackColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewSectoresLogicosBricks.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridViewSectoresLogicosBricks.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewSectoresLogicosBricks.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewSectoresLogicosBricks.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewSectoresLogicosBricks.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridViewSectoresLogicosBricks.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewSectoresLogicosBricks.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewSectoresLogicosBricks.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewSectoresLogicosBricks.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GridViewSectoresLogicosBricks.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewSectoresLogicosBricks.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewSectoresLogicosBricks.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewSectoresLogicosBricks.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.GridViewSectoresLogicosBricks.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewSectoresLogicosBricks.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.GridViewSectoresLogicosBricks.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewSectoresLogicosBricks.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewSectoresLogicosBricks.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewSectoresLogicosBricks.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewSectoresLogicosBricks.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewSectoresLogicosBricks.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewSectoresLogicosBricks.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewSectoresLogicosBricks.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridViewSectoresLogicosBricks.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridViewSectoresLogicosBricks.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridViewSectoresLogicosBricks.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.GridViewSectoresLogicosBricks.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridViewSectoresLogicosBricks.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewSectoresLogicosBricks.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewSectoresLogicosBricks.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.GroupPanel.Options.UseFont = True
        Me.GridViewSectoresLogicosBricks.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewSectoresLogicosBricks.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridViewSectoresLogicosBricks.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewSectoresLogicosBricks.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewSectoresLogicosBricks.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewSectoresLogicosBricks.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewSectoresLogicosBricks.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridViewSectoresLogicosBricks.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridViewSectoresLogicosBricks.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewSectoresLogicosBricks.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewSectoresLogicosBricks.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridViewSectoresLogicosBricks.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridViewSectoresLogicosBricks.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewSectoresLogicosBricks.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridViewSectoresLogicosBricks.Appearance.OddRow.Options.UseBackColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.OddRow.Options.UseForeColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridViewSectoresLogicosBricks.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridViewSectoresLogicosBricks.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewSectoresLogicosBricks.Appearance.Preview.Options.UseBackColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.Preview.Options.UseForeColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridViewSectoresLogicosBricks.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridViewSectoresLogicosBricks.Appearance.Row.Options.UseBackColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.Row.Options.UseForeColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridViewSectoresLogicosBricks.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewSectoresLogicosBricks.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.GridViewSectoresLogicosBricks.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewSectoresLogicosBricks.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewSectoresLogicosBricks.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewSectoresLogicosBricks.Appearance.VertLine.Options.UseBackColor = True
        Me.GridViewSectoresLogicosBricks.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcod_sector, Me.colpobl_cod, Me.colsector, Me.GridColumnCopy})
        Me.GridViewSectoresLogicosBricks.GridControl = Me.GridControlSectoresLogicosBricks
        Me.GridViewSectoresLogicosBricks.Name = "GridViewSectoresLogicosBricks"
        Me.GridViewSectoresLogicosBricks.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewSectoresLogicosBricks.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewSectoresLogicosBricks.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colsector, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colpobl_cod, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colcod_sector
        '
        Me.colcod_sector.Caption = "Código Sector"
        Me.colcod_sector.FieldName = "cod_sector"
        Me.colcod_sector.Name = "colcod_sector"
        Me.colcod_sector.OptionsColumn.AllowEdit = False
        Me.colcod_sector.OptionsColumn.ReadOnly = True
        Me.colcod_sector.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Me.colcod_sector.Width = 96
        '
        'colpobl_cod
        '
        Me.colpobl_cod.Caption = "Población Central"
        Me.colpobl_cod.ColumnEdit = Me.RepositoryItemCheckedComboBoxEditPoblacion
        Me.colpobl_cod.FieldName = "pobl_cod"
        Me.colpobl_cod.Name = "colpobl_cod"
        Me.colpobl_cod.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Me.colpobl_cod.Visible = True
        Me.colpobl_cod.VisibleIndex = 1
        Me.colpobl_cod.Width = 173
        '
        'colsector
        '
        Me.colsector.Caption = "Sector Lógico (denominación Geográfica)"
        Me.colsector.FieldName = "sector"
        Me.colsector.Name = "colsector"
        Me.colsector.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Me.colsector.Visible = True
        Me.colsector.VisibleIndex = 0
        Me.colsector.Width = 262
        '
        'GridColumnCopy
        '
        Me.GridColumnCopy.Caption = "Copiar Bloques Territoriales"
        Me.GridColumnCopy.ColumnEdit = Me.RepositoryItemButtonEditCopiaBloquesTerrotorialesDesdeZonaLogica
        Me.GridColumnCopy.Name = "GridColumnCopy"
        Me.GridColumnCopy.Visible = True
        Me.GridColumnCopy.VisibleIndex = 2
        Me.GridColumnCopy.Width = 171
        '
        'RepositoryItemButtonEditCopiaBloquesTerrotorialesDesdeZonaLogica
        '
        Me.RepositoryItemButtonEditCopiaBloquesTerrotorialesDesdeZonaLogica.AutoHeight = False
        Me.RepositoryItemButtonEditCopiaBloquesTerrotorialesDesdeZonaLogica.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.RepositoryItemButtonEditCopiaBloquesTerrotorialesDesdeZonaLogica.Name = "RepositoryItemButtonEditCopiaBloquesTerrotorialesDesdeZonaLogica"
        Me.RepositoryItemButtonEditCopiaBloquesTerrotorialesDesdeZonaLogica.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'grpSectoresBricks
        '
        Me.grpSectoresBricks.Controls.Add(Me.GridControlSectoresLogicosBricks)
        Me.grpSectoresBricks.Controls.Add(Me.btnRefrescarSectoresBricks)
        Me.grpSectoresBricks.Controls.Add(Me.BindingNavigator2)
        Me.grpSectoresBricks.Location = New System.Drawing.Point(1, 3)
        Me.grpSectoresBricks.Name = "grpSectoresBricks"
        Me.grpSectoresBricks.Size = New System.Drawing.Size(649, 338)
        Me.grpSectoresBricks.TabIndex = 77
        Me.grpSectoresBricks.TabStop = False
        Me.grpSectoresBricks.Text = "Sectores Lógicos o zonas comerciales de visita"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GridControlBricksxSectoresLogicos)
        Me.GroupBox1.Controls.Add(Me.BindingNavigator1)
        Me.GroupBox1.Location = New System.Drawing.Point(650, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(700, 338)
        Me.GroupBox1.TabIndex = 78
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Asociación de ""bloques territoriales"" a ""sectores lógicos"""
        '
        'GridControlBricksxSectoresLogicos
        '
        Me.GridControlBricksxSectoresLogicos.DataSource = Me.TBRICKSXSECTORBindingSource
        Me.GridControlBricksxSectoresLogicos.Location = New System.Drawing.Point(6, 54)
        Me.GridControlBricksxSectoresLogicos.MainView = Me.GridViewBricksxSectoresLogicos
        Me.GridControlBricksxSectoresLogicos.Name = "GridControlBricksxSectoresLogicos"
        Me.GridControlBricksxSectoresLogicos.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox2, Me.RepositoryItemPopupContainerEdit1, Me.RepositoryItemCheckedComboBoxEdit2, Me.RepositoryItemCheckedComboBoxEdit3, Me.RepositoryItemCheckedComboBoxEdit4, Me.RepositoryItemCheckedComboBoxEdit5, Me.RepositoryItemCheckedComboBoxEdit1, Me.RepositoryItemComboBox1, Me.RepositoryItemCheckedComboBoxEdit6, Me.RepositoryItemCheckedComboBoxEdit7, Me.RepositoryItemGridLookUpEdit1})
        Me.GridControlBricksxSectoresLogicos.Size = New System.Drawing.Size(694, 278)
        Me.GridControlBricksxSectoresLogicos.TabIndex = 76
        Me.GridControlBricksxSectoresLogicos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewBricksxSectoresLogicos})
        '
        'TBRICKSXSECTORBindingSource
        '
        Me.TBRICKSXSECTORBindingSource.DataMember = "T_BRICKSXSECTOR"
        Me.TBRICKSXSECTORBindingSource.DataSource = Me.DS_T_BRICKSXSECTOR
        '
        'DS_T_BRICKSXSECTOR
        '
        Me.DS_T_BRICKSXSECTOR.DataSetName = "DS_T_BRICKSXSECTOR"
        Me.DS_T_BRICKSXSECTOR.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridViewBricksxSectoresLogicos
        '
        Me.GridViewBricksxSectoresLogicos.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewBricksxSectoresLogicos.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewBricksxSectoresLogicos.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewBricksxSectoresLogicos.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridViewBricksxSectoresLogicos.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewBricksxSectoresLogicos.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridViewBricksxSectoresLogicos.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewBricksxSectoresLogicos.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridViewBricksxSectoresLogicos.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewBricksxSectoresLogicos.Appearance.Empty.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewBricksxSectoresLogicos.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridViewBricksxSectoresLogicos.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewBricksxSectoresLogicos.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewBricksxSectoresLogicos.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewBricksxSectoresLogicos.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridViewBricksxSectoresLogicos.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewBricksxSectoresLogicos.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewBricksxSectoresLogicos.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewBricksxSectoresLogicos.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GridViewBricksxSectoresLogicos.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewBricksxSectoresLogicos.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewBricksxSectoresLogicos.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewBricksxSectoresLogicos.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.GridViewBricksxSectoresLogicos.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewBricksxSectoresLogicos.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.GridViewBricksxSectoresLogicos.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewBricksxSectoresLogicos.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewBricksxSectoresLogicos.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewBricksxSectoresLogicos.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewBricksxSectoresLogicos.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewBricksxSectoresLogicos.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewBricksxSectoresLogicos.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewBricksxSectoresLogicos.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridViewBricksxSectoresLogicos.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridViewBricksxSectoresLogicos.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridViewBricksxSectoresLogicos.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.GridViewBricksxSectoresLogicos.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridViewBricksxSectoresLogicos.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewBricksxSectoresLogicos.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewBricksxSectoresLogicos.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.GroupPanel.Options.UseFont = True
        Me.GridViewBricksxSectoresLogicos.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewBricksxSectoresLogicos.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridViewBricksxSectoresLogicos.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewBricksxSectoresLogicos.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewBricksxSectoresLogicos.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewBricksxSectoresLogicos.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewBricksxSectoresLogicos.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridViewBricksxSectoresLogicos.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridViewBricksxSectoresLogicos.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewBricksxSectoresLogicos.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewBricksxSectoresLogicos.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridViewBricksxSectoresLogicos.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridViewBricksxSectoresLogicos.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewBricksxSectoresLogicos.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridViewBricksxSectoresLogicos.Appearance.OddRow.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.OddRow.Options.UseForeColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridViewBricksxSectoresLogicos.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridViewBricksxSectoresLogicos.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewBricksxSectoresLogicos.Appearance.Preview.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.Preview.Options.UseForeColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridViewBricksxSectoresLogicos.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridViewBricksxSectoresLogicos.Appearance.Row.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.Row.Options.UseForeColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridViewBricksxSectoresLogicos.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewBricksxSectoresLogicos.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.GridViewBricksxSectoresLogicos.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewBricksxSectoresLogicos.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewBricksxSectoresLogicos.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewBricksxSectoresLogicos.Appearance.VertLine.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcod_sector1, Me.colcod_brick})
        Me.GridViewBricksxSectoresLogicos.GridControl = Me.GridControlBricksxSectoresLogicos
        Me.GridViewBricksxSectoresLogicos.Name = "GridViewBricksxSectoresLogicos"
        Me.GridViewBricksxSectoresLogicos.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewBricksxSectoresLogicos.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewBricksxSectoresLogicos.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colcod_brick, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colcod_sector1, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colcod_sector1
        '
        Me.colcod_sector1.Caption = "Sector Lógico (denominación Geográfica)"
        Me.colcod_sector1.ColumnEdit = Me.RepositoryItemCheckedComboBoxEdit6
        Me.colcod_sector1.FieldName = "cod_sector"
        Me.colcod_sector1.Name = "colcod_sector1"
        Me.colcod_sector1.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Me.colcod_sector1.Visible = True
        Me.colcod_sector1.VisibleIndex = 0
        Me.colcod_sector1.Width = 232
        '
        'RepositoryItemCheckedComboBoxEdit6
        '
        Me.RepositoryItemCheckedComboBoxEdit6.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit6.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit6.DataSource = Me.TSECTORBRICKBindingSource
        Me.RepositoryItemCheckedComboBoxEdit6.DisplayMember = "sector"
        Me.RepositoryItemCheckedComboBoxEdit6.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxEdit6.Name = "RepositoryItemCheckedComboBoxEdit6"
        Me.RepositoryItemCheckedComboBoxEdit6.ValueMember = "cod_sector"
        '
        'colcod_brick
        '
        Me.colcod_brick.Caption = "Bloque territorial"
        Me.colcod_brick.ColumnEdit = Me.RepositoryItemGridLookUpEdit1
        Me.colcod_brick.FieldName = "cod_brick"
        Me.colcod_brick.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcod_brick.Name = "colcod_brick"
        Me.colcod_brick.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Me.colcod_brick.Visible = True
        Me.colcod_brick.VisibleIndex = 1
        Me.colcod_brick.Width = 382
        '
        'RepositoryItemGridLookUpEdit1
        '
        Me.RepositoryItemGridLookUpEdit1.AutoHeight = False
        Me.RepositoryItemGridLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemGridLookUpEdit1.DataSource = Me.VAPPBRICKBindingSource
        Me.RepositoryItemGridLookUpEdit1.DisplayMember = "brick"
        Me.RepositoryItemGridLookUpEdit1.Name = "RepositoryItemGridLookUpEdit1"
        Me.RepositoryItemGridLookUpEdit1.PopupFilterMode = DevExpress.XtraEditors.PopupFilterMode.StartsWith
        Me.RepositoryItemGridLookUpEdit1.PopupView = Me.RepositoryItemGridLookUpEdit1View
        Me.RepositoryItemGridLookUpEdit1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemGridLookUpEdit1.ValidateOnEnterKey = True
        Me.RepositoryItemGridLookUpEdit1.ValueMember = "cod_brick"
        '
        'VAPPBRICKBindingSource
        '
        Me.VAPPBRICKBindingSource.DataMember = "V_APP_BRICK"
        Me.VAPPBRICKBindingSource.DataSource = Me.DS_V_APP_BRICK
        '
        'DS_V_APP_BRICK
        '
        Me.DS_V_APP_BRICK.DataSetName = "DS_V_APP_BRICK"
        Me.DS_V_APP_BRICK.EnforceConstraints = False
        Me.DS_V_APP_BRICK.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RepositoryItemGridLookUpEdit1View
        '
        Me.RepositoryItemGridLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colbrick1})
        Me.RepositoryItemGridLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemGridLookUpEdit1View.Name = "RepositoryItemGridLookUpEdit1View"
        Me.RepositoryItemGridLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemGridLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'colbrick1
        '
        Me.colbrick1.Caption = "Bloque territorial"
        Me.colbrick1.FieldName = "brick"
        Me.colbrick1.Name = "colbrick1"
        Me.colbrick1.OptionsColumn.ReadOnly = True
        Me.colbrick1.Visible = True
        Me.colbrick1.VisibleIndex = 0
        '
        'RepositoryItemComboBox2
        '
        Me.RepositoryItemComboBox2.AutoHeight = False
        Me.RepositoryItemComboBox2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox2.Name = "RepositoryItemComboBox2"
        '
        'RepositoryItemPopupContainerEdit1
        '
        Me.RepositoryItemPopupContainerEdit1.AutoHeight = False
        Me.RepositoryItemPopupContainerEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemPopupContainerEdit1.Name = "RepositoryItemPopupContainerEdit1"
        '
        'RepositoryItemCheckedComboBoxEdit2
        '
        Me.RepositoryItemCheckedComboBoxEdit2.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit2.DisplayMember = "ITEM"
        Me.RepositoryItemCheckedComboBoxEdit2.Name = "RepositoryItemCheckedComboBoxEdit2"
        Me.RepositoryItemCheckedComboBoxEdit2.ValueMember = "ITEM_COD"
        '
        'RepositoryItemCheckedComboBoxEdit3
        '
        Me.RepositoryItemCheckedComboBoxEdit3.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit3.DisplayMember = "fantasiacomercial"
        Me.RepositoryItemCheckedComboBoxEdit3.Name = "RepositoryItemCheckedComboBoxEdit3"
        Me.RepositoryItemCheckedComboBoxEdit3.ValueMember = "distribuidor"
        '
        'RepositoryItemCheckedComboBoxEdit4
        '
        Me.RepositoryItemCheckedComboBoxEdit4.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit4.DisplayMember = "POBLACION"
        Me.RepositoryItemCheckedComboBoxEdit4.Name = "RepositoryItemCheckedComboBoxEdit4"
        Me.RepositoryItemCheckedComboBoxEdit4.ValueMember = "POBL_COD"
        '
        'RepositoryItemCheckedComboBoxEdit5
        '
        Me.RepositoryItemCheckedComboBoxEdit5.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit5.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit5.DisplayMember = "NOMBRE"
        Me.RepositoryItemCheckedComboBoxEdit5.Name = "RepositoryItemCheckedComboBoxEdit5"
        Me.RepositoryItemCheckedComboBoxEdit5.ValueMember = "COD_LINEA"
        '
        'RepositoryItemCheckedComboBoxEdit1
        '
        Me.RepositoryItemCheckedComboBoxEdit1.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit1.DisplayMember = "NOMBRE"
        Me.RepositoryItemCheckedComboBoxEdit1.Name = "RepositoryItemCheckedComboBoxEdit1"
        Me.RepositoryItemCheckedComboBoxEdit1.ValueMember = "CODIGO"
        '
        'RepositoryItemComboBox1
        '
        Me.RepositoryItemComboBox1.AutoHeight = False
        Me.RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox1.Items.AddRange(New Object() {"2013", "2014", "2015", "2016", "2017", "2018", "2019", "2020", "2021", "2022", "2023", "2024", "2025", "2026", "2027", "2028", "2029", "2030"})
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        '
        'RepositoryItemCheckedComboBoxEdit7
        '
        Me.RepositoryItemCheckedComboBoxEdit7.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit7.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit7.DataSource = Me.VAPPBRICKBindingSource
        Me.RepositoryItemCheckedComboBoxEdit7.DisplayMember = "brick"
        Me.RepositoryItemCheckedComboBoxEdit7.Name = "RepositoryItemCheckedComboBoxEdit7"
        Me.RepositoryItemCheckedComboBoxEdit7.ValueMember = "cod_brick"
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Me.ToolStripButton1
        Me.BindingNavigator1.BindingSource = Me.TBRICKSXSECTORBindingSource
        Me.BindingNavigator1.CountItem = Me.ToolStripLabel1
        Me.BindingNavigator1.DeleteItem = Me.ToolStripButton2
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigator1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripSeparator1, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator2, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripSeparator3, Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton7, Me.ToolStripButtonGrabarCruceSectoresLogicosxBricks})
        Me.BindingNavigator1.Location = New System.Drawing.Point(6, 21)
        Me.BindingNavigator1.MoveFirstItem = Me.ToolStripButton3
        Me.BindingNavigator1.MoveLastItem = Me.ToolStripButton6
        Me.BindingNavigator1.MoveNextItem = Me.ToolStripButton5
        Me.BindingNavigator1.MovePreviousItem = Me.ToolStripButton4
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.ToolStripTextBox1
        Me.BindingNavigator1.Size = New System.Drawing.Size(310, 27)
        Me.BindingNavigator1.TabIndex = 74
        Me.BindingNavigator1.Text = "BindingNavigator1"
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
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(37, 24)
        Me.ToolStripLabel1.Text = "de {0}"
        Me.ToolStripLabel1.ToolTipText = "Total number of items"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton2.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton2.Text = "Delete"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton3.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton3.Text = "Move first"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton4.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton4.Text = "Move previous"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "Position"
        Me.ToolStripTextBox1.AutoSize = False
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.ToolTipText = "Current position"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton5.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton5.Text = "Move next"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton6.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton6.Text = "Move last"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(23, 24)
        Me.ToolStripButton7.Text = "ToolStripButton1"
        '
        'ToolStripButtonGrabarCruceSectoresLogicosxBricks
        '
        Me.ToolStripButtonGrabarCruceSectoresLogicosxBricks.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonGrabarCruceSectoresLogicosxBricks.Image = My.Resources.Resources._4848_save
        Me.ToolStripButtonGrabarCruceSectoresLogicosxBricks.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonGrabarCruceSectoresLogicosxBricks.Name = "ToolStripButtonGrabarCruceSectoresLogicosxBricks"
        Me.ToolStripButtonGrabarCruceSectoresLogicosxBricks.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButtonGrabarCruceSectoresLogicosxBricks.Text = "Grabar Información"
        '
        'T_SECTOR_BRICKTableAdapter
        '
        Me.T_SECTOR_BRICKTableAdapter.ClearBeforeFill = True
        '
        'T_BRICKSXSECTORTableAdapter
        '
        Me.T_BRICKSXSECTORTableAdapter.ClearBeforeFill = True
        '
        'DS_poblacion_ADM
        '
        Me.DS_poblacion_ADM.DataSetName = "DS_poblacion_ADM"
        Me.DS_poblacion_ADM.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DSpoblacionADMBindingSource
        '
        Me.DSpoblacionADMBindingSource.DataSource = Me.DS_poblacion_ADM
        Me.DSpoblacionADMBindingSource.Position = 0
        '
        'TPOBLACIONBindingSource
        '
        Me.TPOBLACIONBindingSource.DataMember = "T_POBLACION"
        Me.TPOBLACIONBindingSource.DataSource = Me.DSpoblacionADMBindingSource
        '
        'T_POBLACIONTableAdapter
        '
        Me.T_POBLACIONTableAdapter.ClearBeforeFill = True
        '
        'V_INTERFASE_POBLACIONTableAdapter
        '
        Me.V_INTERFASE_POBLACIONTableAdapter.ClearBeforeFill = True
        '
        'V_APP_BRICKTableAdapter
        '
        Me.V_APP_BRICKTableAdapter.ClearBeforeFill = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GridControlGridViewBricksxSectoresLogicosResumen)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 347)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1350, 413)
        Me.GroupBox2.TabIndex = 79
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Visualización resumen de los bloques territoriales asociados a sectores lógicos, d" &
    "etalle a nivel geográfico"
        '
        'GridControlGridViewBricksxSectoresLogicosResumen
        '
        Me.GridControlGridViewBricksxSectoresLogicosResumen.DataSource = Me.VAPPBRICKSXSECTORBindingSource
        Me.GridControlGridViewBricksxSectoresLogicosResumen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlGridViewBricksxSectoresLogicosResumen.Location = New System.Drawing.Point(3, 17)
        Me.GridControlGridViewBricksxSectoresLogicosResumen.MainView = Me.GridViewBricksxSectoresLogicosResumen
        Me.GridControlGridViewBricksxSectoresLogicosResumen.Name = "GridControlGridViewBricksxSectoresLogicosResumen"
        Me.GridControlGridViewBricksxSectoresLogicosResumen.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox3, Me.RepositoryItemPopupContainerEdit2, Me.RepositoryItemCheckedComboBoxEdit9, Me.RepositoryItemCheckedComboBoxEdit10, Me.RepositoryItemCheckedComboBoxEdit11, Me.RepositoryItemCheckedComboBoxEdit12, Me.RepositoryItemCheckedComboBoxEdit13, Me.RepositoryItemComboBox4, Me.RepositoryItemCheckedComboBoxEdit8})
        Me.GridControlGridViewBricksxSectoresLogicosResumen.Size = New System.Drawing.Size(1344, 393)
        Me.GridControlGridViewBricksxSectoresLogicosResumen.TabIndex = 76
        Me.GridControlGridViewBricksxSectoresLogicosResumen.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewBricksxSectoresLogicosResumen})
        '
        'VAPPBRICKSXSECTORBindingSource
        '
        Me.VAPPBRICKSXSECTORBindingSource.DataMember = "V_APP_BRICKSXSECTOR"
        Me.VAPPBRICKSXSECTORBindingSource.DataSource = Me.DS_V_APP_BRICKSXSECTOR
        '
        'DS_V_APP_BRICKSXSECTOR
        '
        Me.DS_V_APP_BRICKSXSECTOR.DataSetName = "DS_V_APP_BRICKSXSECTOR"
        Me.DS_V_APP_BRICKSXSECTOR.EnforceConstraints = False
        Me.DS_V_APP_BRICKSXSECTOR.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridViewBricksxSectoresLogicosResumen
        '
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.Empty.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.GroupPanel.Options.UseFont = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.OddRow.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.OddRow.Options.UseForeColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.Preview.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.Preview.Options.UseForeColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.Row.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.Row.Options.UseForeColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewBricksxSectoresLogicosResumen.Appearance.VertLine.Options.UseBackColor = True
        Me.GridViewBricksxSectoresLogicosResumen.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colbrick, Me.colsector1, Me.colCIUDAD, Me.colPROVINCIA, Me.colREGION, Me.colDISTRITO, Me.colPAIS, Me.colPoblacion})
        Me.GridViewBricksxSectoresLogicosResumen.GridControl = Me.GridControlGridViewBricksxSectoresLogicosResumen
        Me.GridViewBricksxSectoresLogicosResumen.GroupCount = 1
        Me.GridViewBricksxSectoresLogicosResumen.Name = "GridViewBricksxSectoresLogicosResumen"
        Me.GridViewBricksxSectoresLogicosResumen.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewBricksxSectoresLogicosResumen.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewBricksxSectoresLogicosResumen.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colsector1, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colbrick, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPoblacion, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCIUDAD, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPROVINCIA, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colREGION, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colDISTRITO, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colbrick
        '
        Me.colbrick.Caption = "Bloque territorial"
        Me.colbrick.FieldName = "brick"
        Me.colbrick.Name = "colbrick"
        Me.colbrick.OptionsColumn.ReadOnly = True
        Me.colbrick.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Me.colbrick.Visible = True
        Me.colbrick.VisibleIndex = 0
        Me.colbrick.Width = 370
        '
        'colsector1
        '
        Me.colsector1.Caption = "Sector Lógico"
        Me.colsector1.FieldName = "sector"
        Me.colsector1.Name = "colsector1"
        Me.colsector1.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Me.colsector1.Visible = True
        Me.colsector1.VisibleIndex = 0
        Me.colsector1.Width = 182
        '
        'colCIUDAD
        '
        Me.colCIUDAD.Caption = "Ciudad"
        Me.colCIUDAD.FieldName = "CIUDAD"
        Me.colCIUDAD.Name = "colCIUDAD"
        Me.colCIUDAD.OptionsColumn.ReadOnly = True
        Me.colCIUDAD.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Me.colCIUDAD.Visible = True
        Me.colCIUDAD.VisibleIndex = 2
        Me.colCIUDAD.Width = 205
        '
        'colPROVINCIA
        '
        Me.colPROVINCIA.Caption = "Provincia"
        Me.colPROVINCIA.FieldName = "PROVINCIA"
        Me.colPROVINCIA.Name = "colPROVINCIA"
        Me.colPROVINCIA.OptionsColumn.ReadOnly = True
        Me.colPROVINCIA.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Me.colPROVINCIA.Visible = True
        Me.colPROVINCIA.VisibleIndex = 3
        Me.colPROVINCIA.Width = 139
        '
        'colREGION
        '
        Me.colREGION.Caption = "Región"
        Me.colREGION.FieldName = "REGION"
        Me.colREGION.Name = "colREGION"
        Me.colREGION.OptionsColumn.ReadOnly = True
        Me.colREGION.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Me.colREGION.Visible = True
        Me.colREGION.VisibleIndex = 4
        Me.colREGION.Width = 108
        '
        'colDISTRITO
        '
        Me.colDISTRITO.Caption = "Distrito"
        Me.colDISTRITO.FieldName = "DISTRITO"
        Me.colDISTRITO.Name = "colDISTRITO"
        Me.colDISTRITO.OptionsColumn.ReadOnly = True
        Me.colDISTRITO.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Me.colDISTRITO.Visible = True
        Me.colDISTRITO.VisibleIndex = 5
        Me.colDISTRITO.Width = 140
        '
        'colPAIS
        '
        Me.colPAIS.FieldName = "PAIS"
        Me.colPAIS.Name = "colPAIS"
        Me.colPAIS.OptionsColumn.ReadOnly = True
        '
        'colPoblacion
        '
        Me.colPoblacion.Caption = "Población"
        Me.colPoblacion.FieldName = "POBLACION"
        Me.colPoblacion.Name = "colPoblacion"
        Me.colPoblacion.OptionsColumn.ReadOnly = True
        Me.colPoblacion.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Me.colPoblacion.Visible = True
        Me.colPoblacion.VisibleIndex = 1
        Me.colPoblacion.Width = 292
        '
        'RepositoryItemComboBox3
        '
        Me.RepositoryItemComboBox3.AutoHeight = False
        Me.RepositoryItemComboBox3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox3.Name = "RepositoryItemComboBox3"
        '
        'RepositoryItemPopupContainerEdit2
        '
        Me.RepositoryItemPopupContainerEdit2.AutoHeight = False
        Me.RepositoryItemPopupContainerEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemPopupContainerEdit2.Name = "RepositoryItemPopupContainerEdit2"
        '
        'RepositoryItemCheckedComboBoxEdit9
        '
        Me.RepositoryItemCheckedComboBoxEdit9.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit9.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit9.DisplayMember = "ITEM"
        Me.RepositoryItemCheckedComboBoxEdit9.Name = "RepositoryItemCheckedComboBoxEdit9"
        Me.RepositoryItemCheckedComboBoxEdit9.ValueMember = "ITEM_COD"
        '
        'RepositoryItemCheckedComboBoxEdit10
        '
        Me.RepositoryItemCheckedComboBoxEdit10.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit10.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit10.DisplayMember = "fantasiacomercial"
        Me.RepositoryItemCheckedComboBoxEdit10.Name = "RepositoryItemCheckedComboBoxEdit10"
        Me.RepositoryItemCheckedComboBoxEdit10.ValueMember = "distribuidor"
        '
        'RepositoryItemCheckedComboBoxEdit11
        '
        Me.RepositoryItemCheckedComboBoxEdit11.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit11.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit11.DisplayMember = "POBLACION"
        Me.RepositoryItemCheckedComboBoxEdit11.Name = "RepositoryItemCheckedComboBoxEdit11"
        Me.RepositoryItemCheckedComboBoxEdit11.ValueMember = "POBL_COD"
        '
        'RepositoryItemCheckedComboBoxEdit12
        '
        Me.RepositoryItemCheckedComboBoxEdit12.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit12.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit12.DisplayMember = "NOMBRE"
        Me.RepositoryItemCheckedComboBoxEdit12.Name = "RepositoryItemCheckedComboBoxEdit12"
        Me.RepositoryItemCheckedComboBoxEdit12.ValueMember = "COD_LINEA"
        '
        'RepositoryItemCheckedComboBoxEdit13
        '
        Me.RepositoryItemCheckedComboBoxEdit13.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit13.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit13.DisplayMember = "NOMBRE"
        Me.RepositoryItemCheckedComboBoxEdit13.Name = "RepositoryItemCheckedComboBoxEdit13"
        Me.RepositoryItemCheckedComboBoxEdit13.ValueMember = "CODIGO"
        '
        'RepositoryItemComboBox4
        '
        Me.RepositoryItemComboBox4.AutoHeight = False
        Me.RepositoryItemComboBox4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox4.Items.AddRange(New Object() {"2013", "2014", "2015", "2016", "2017", "2018", "2019", "2020", "2021", "2022", "2023", "2024", "2025", "2026", "2027", "2028", "2029", "2030"})
        Me.RepositoryItemComboBox4.Name = "RepositoryItemComboBox4"
        '
        'RepositoryItemCheckedComboBoxEdit8
        '
        Me.RepositoryItemCheckedComboBoxEdit8.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit8.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit8.DataSource = Me.VINTERFASEPOBLACIONBindingSource
        Me.RepositoryItemCheckedComboBoxEdit8.DisplayMember = "POBLACION"
        Me.RepositoryItemCheckedComboBoxEdit8.Name = "RepositoryItemCheckedComboBoxEdit8"
        Me.RepositoryItemCheckedComboBoxEdit8.ValueMember = "POBL_COD"
        '
        'V_APP_BRICKSXSECTORTableAdapter
        '
        Me.V_APP_BRICKSXSECTORTableAdapter.ClearBeforeFill = True
        '
        'RepositoryItemButtonEditCopiarBloquesTerrotorialesDesdeZonaLogica
        '
        Me.RepositoryItemButtonEditCopiarBloquesTerrotorialesDesdeZonaLogica.Appearance.Options.UseImage = True
        Me.RepositoryItemButtonEditCopiarBloquesTerrotorialesDesdeZonaLogica.AppearanceDisabled.Options.UseImage = True
        Me.RepositoryItemButtonEditCopiarBloquesTerrotorialesDesdeZonaLogica.AppearanceFocused.Options.UseImage = True
        Me.RepositoryItemButtonEditCopiarBloquesTerrotorialesDesdeZonaLogica.AppearanceReadOnly.Options.UseImage = True
        Me.RepositoryItemButtonEditCopiarBloquesTerrotorialesDesdeZonaLogica.AutoHeight = False
        Me.RepositoryItemButtonEditCopiarBloquesTerrotorialesDesdeZonaLogica.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        EditorButtonImageOptions8.Image = CType(resources.GetObject("EditorButtonImageOptions8.Image"), System.Drawing.Image)
        EditorButtonImageOptions8.SvgImage = CType(resources.GetObject("EditorButtonImageOptions8.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.RepositoryItemButtonEditCopiarBloquesTerrotorialesDesdeZonaLogica.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions8, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.RepositoryItemButtonEditCopiarBloquesTerrotorialesDesdeZonaLogica.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.RepositoryItemButtonEditCopiarBloquesTerrotorialesDesdeZonaLogica.Name = "RepositoryItemButtonEditCopiarBloquesTerrotorialesDesdeZonaLogica"
        Me.RepositoryItemButtonEditCopiarBloquesTerrotorialesDesdeZonaLogica.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'borrar
        '
        Me.borrar.Appearance.Options.UseImage = True
        Me.borrar.AppearanceDisabled.Options.UseImage = True
        Me.borrar.AppearanceFocused.Options.UseImage = True
        Me.borrar.AppearanceReadOnly.Options.UseImage = True
        Me.borrar.AutoHeight = False
        Me.borrar.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        EditorButtonImageOptions9.Image = CType(resources.GetObject("EditorButtonImageOptions9.Image"), System.Drawing.Image)
        EditorButtonImageOptions9.SvgImage = CType(resources.GetObject("EditorButtonImageOptions9.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.borrar.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions9, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject9, SerializableAppearanceObject10, SerializableAppearanceObject11, SerializableAppearanceObject12, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.borrar.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.borrar.Name = "borrar"
        Me.borrar.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'frmSectoresLogicosBricks
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1350, 762)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.grpSectoresBricks)
        Me.Controls.Add(Me.GroupBox1)
        Me.MaximizeBox = False
        Me.Name = "frmSectoresLogicosBricks"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Asignación de bloques territoriales a sectores lógicos"
        CType(Me.RepositoryItemCheckedComboBoxEditPoblacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VINTERFASEPOBLACIONBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PoblacionDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBotonGridSectoresLogicos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator2.ResumeLayout(False)
        Me.BindingNavigator2.PerformLayout()
        CType(Me.TSECTORBRICKBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_T_SECTOR_BRICK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlSectoresLogicosBricks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewSectoresLogicosBricks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEditCopiaBloquesTerrotorialesDesdeZonaLogica, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSectoresBricks.ResumeLayout(False)
        Me.grpSectoresBricks.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.GridControlBricksxSectoresLogicos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBRICKSXSECTORBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_T_BRICKSXSECTOR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewBricksxSectoresLogicos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VAPPBRICKBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_V_APP_BRICK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPopupContainerEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.DS_poblacion_ADM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSpoblacionADMBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TPOBLACIONBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.GridControlGridViewBricksxSectoresLogicosResumen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VAPPBRICKSXSECTORBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_V_APP_BRICKSXSECTOR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewBricksxSectoresLogicosResumen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPopupContainerEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEditCopiarBloquesTerrotorialesDesdeZonaLogica, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.borrar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
