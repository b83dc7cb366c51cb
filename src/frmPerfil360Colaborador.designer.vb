Partial Class frmPerfil360Colaborador
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPerfil360Colaborador))
        Me.GridColumnPESOSREPRESENTACION_TipoVisita = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumnPOBXREP_TipoVisita = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TileViewColumn3 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn6 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn5 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn4 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colColaboradorOrigen_Colaborador = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colColaboradorOrigen_Foto = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colColaboradorOrigen_FuncionColaborador = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colColaboradorOrigen_Supervisor = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.WizardControlPerfil360 = New DevExpress.XtraWizard.WizardControl()
        Me.WelcomeWizard_P360PerfilColaborador = New DevExpress.XtraWizard.WelcomeWizardPage()
        Me.GridControlColaborador360_PerfilColaborador = New DevExpress.XtraGrid.GridControl()
        Me.VAPPCOLABORADOR360PERFILBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_V_APP_COLABORADOR360_PERFIL = New DS_V_APP_COLABORADOR360_PERFIL()
        Me.LayoutViewColaborador360_PerfilColaborador = New DevExpress.XtraGrid.Views.Layout.LayoutView()
        Me.colCOLABORADOR = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_colCOLABORADOR = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colFUNCION_COLABORADOR = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_colFUNCION_COLABORADOR = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colSUPERVISOR1 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_colSUPERVISOR1 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colFUNCION_SUPERVISOR = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_colFUNCION_SUPERVISOR = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colFOTO = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.layoutViewField_colFOTO = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.LayoutViewCard1 = New DevExpress.XtraGrid.Views.Layout.LayoutViewCard()
        Me.item1 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.item2 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.item3 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.item4 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.item5 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.item6 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.item7 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.item8 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.RepositoryItemImageEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageEdit()
        Me.CompletionWizardPageHeredarP360 = New DevExpress.XtraWizard.CompletionWizardPage()
        Me.GroupBoxEliminarConfiguracion = New System.Windows.Forms.GroupBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.btnEliminarConfiguracionFuente = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupBoxCopiarConfiguracion = New System.Windows.Forms.GroupBox()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.imageO = New System.Windows.Forms.PictureBox()
        Me.btnCopiarConfiguracionyMantenerConfRepFuente = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCopiarConfiguracionyBorrarConfRepFuente = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControlResumenAccionesHeredarP360 = New DevExpress.XtraGrid.GridControl()
        Me.GridViewResumenAccionesHeredarP360 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.WizardPage01_Segmentos = New DevExpress.XtraWizard.WizardPage()
        Me.SplitContainerControlSegmentosCompetitivos = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupControlSegmentosCompetitivos = New DevExpress.XtraEditors.GroupControl()
        Me.cmbversionSegmentosCompetitivos = New System.Windows.Forms.ComboBox()
        Me.ToggleSwitchSegmentosCompetitivos = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GridControlColaborador360_Segmentos = New DevExpress.XtraGrid.GridControl()
        Me.VAPPCOLABORADOR360SEGMENTOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_V_APP_COLABORADOR360_SEGMENTOS = New DS_V_APP_COLABORADOR360_SEGMENTOS()
        Me.GridViewColaborador360_Segmentos = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumnSEGMENTOS_Colaborador = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumnSEGMENTOS_Linea = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumnSEGMENTOS_Segmento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.WizardPage05_PesosRepresentacion = New DevExpress.XtraWizard.WizardPage()
        Me.SplitContainerControlPesosRepresentacion = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupControlPesosRepresentacion = New DevExpress.XtraEditors.GroupControl()
        Me.cmbversionPesosRepresentacion = New System.Windows.Forms.ComboBox()
        Me.ToggleSwitchPesosRepresentacion = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.GridControlColaborador360_PesosRepresentacion = New DevExpress.XtraGrid.GridControl()
        Me.VAPPCOLABORADOR360PESOSREPRESENTACIONBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_V_APP_COLABORADOR360_PESOSREPRESENTACION = New DS_V_APP_COLABORADOR360_PESOSREPRESENTACION()
        Me.GridViewColaborador360_PesosRepresentacion = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumnPESOSREPRESENTACION_Colaborador = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumnPESOSREPRESENTACION_Linea = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumnPESOSREPRESENTACION_Segmento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumnPESOSREPRESENTACION_SegmentoQueApoya = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumnPESOSREPRESENTACION_Ciudad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumnPESOSREPRESENTACION_Poblacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumnPESOSREPRESENTACION_PesoNormal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumnPESOSREPRESENTACION_PesoAjustado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumnPESOSREPRESENTACION_Factor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.WizardPage02_ZonasVisita = New DevExpress.XtraWizard.WizardPage()
        Me.SplitContainerControlZonasVisita = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupControlZonasVisita = New DevExpress.XtraEditors.GroupControl()
        Me.cmbversionZonasVisita = New System.Windows.Forms.ComboBox()
        Me.ToggleSwitchZonasVisita = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.GridControlColaborador360_ZonasVisita = New DevExpress.XtraGrid.GridControl()
        Me.VAPPCOLABORADOR360POBLACIONESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_V_APP_COLABORADOR360_POBLACIONES = New DS_V_APP_COLABORADOR360_POBLACIONES()
        Me.GridViewColaborador360_ZonasVisita = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumnPOBXREP_Colaborador = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumnPOBXREP_Region = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumnPOBXREP_Provincia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumnPOBXREP_Ciudad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumnPOBXREP_Supervisor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumnPOBXREP_Poblacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.WizardPage06_PesosComisiones = New DevExpress.XtraWizard.WizardPage()
        Me.SplitContainerControlPesosComisiones = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupControlPesosComisiones = New DevExpress.XtraEditors.GroupControl()
        Me.cmbversionPesosComisiones = New System.Windows.Forms.ComboBox()
        Me.ToggleSwitchPesosComisiones = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.GridControlColaborador360_PesosComisiones = New DevExpress.XtraGrid.GridControl()
        Me.VAPPCOLABORADOR360PESOSCOMISIONESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_V_APP_COLABORADOR360_PESOSCOMISIONES = New DS_V_APP_COLABORADOR360_PESOSCOMISIONES()
        Me.GridViewColaborador360_PesosComisiones = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumnPESOSCOMISIONES_Colaborador = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumnPESOSCOMISIONES_Linea = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumnPESOSCOMISIONES_Segmento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_BASE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_GIRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_BASE_NORMAL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_VENTA_GIRA_NORMAL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_AUDITORIA_MDO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_AUDITORIA_RX = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumnPESOSCOMISIONES_PESO_RELATIVO_RXoMDO_NORMAL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.WizardPage03_FicheroMedico = New DevExpress.XtraWizard.WizardPage()
        Me.SplitContainerControlFicheroMedico = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupControlFicheroMedico = New DevExpress.XtraEditors.GroupControl()
        Me.cmbversionFicheroMedico = New System.Windows.Forms.ComboBox()
        Me.ToggleSwitchFicheroMedico = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.GridControlColaborador360_FicheroMedico = New DevExpress.XtraGrid.GridControl()
        Me.VAPPCOLABORADOR360FICHEROMEDICOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_V_APP_COLABORADOR360_FICHEROMEDICO = New DS_V_APP_COLABORADOR360_FICHEROMEDICO()
        Me.GridViewColaborador360_FicheroMedico = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumnFICHERO_Colaborador = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumnFICHERO_Medico = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumnFICHERO_Especialidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumnFICHERO_Region = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumnFICHERO_Provincia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumnFICHERO_Ciudad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumnFICHERO_Poblacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.WizardPage04_Bricks = New DevExpress.XtraWizard.WizardPage()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupControlBricks = New DevExpress.XtraEditors.GroupControl()
        Me.cmbversionBricks = New System.Windows.Forms.ComboBox()
        Me.ToggleSwitchBricks = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.GridControlColaborador360_Bricks = New DevExpress.XtraGrid.GridControl()
        Me.VAPPCOLABORADOR360BRICKSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_V_APP_COLABORADOR360_BRICKS = New DS_V_APP_COLABORADOR360_BRICKS()
        Me.GridView_Bricks = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.WelcomeWizard_P360HeredaColaborador = New DevExpress.XtraWizard.WizardPage()
        Me.GridLookUpEditColaboradorDestino = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.VAPPCOLABORADOR360PERFIL_DestinoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TileView1 = New DevExpress.XtraGrid.Views.Tile.TileView()
        Me.TileViewColumn1 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn2 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.RepositoryItemPictureEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.RepositoryItemImageComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.RepositoryItemImageEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemImageEdit()
        Me.RepositoryItemPopupGalleryEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemPopupGalleryEdit()
        Me.PictureEdit2 = New DevExpress.XtraEditors.PictureEdit()
        Me.FotoColaboradorDestino = New DevExpress.XtraEditors.PictureEdit()
        Me.FotoColaboradorOrigen = New DevExpress.XtraEditors.PictureEdit()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.GridLookUpEditColaboradorOrigen = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.VAPPCOLABORADOR360PERFIL_OrigenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridLookUpEdit1View = New DevExpress.XtraGrid.Views.Tile.TileView()
        Me.colColaboradorOrigen_CodColab = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colColaboradorOrigen_CodSup = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.RepositoryItemPictureEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.RepositoryItemImageComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.RepositoryItemImageEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemImageEdit()
        Me.RepositoryItemPopupGalleryEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPopupGalleryEdit()
        Me.V_APP_COLABORADOR360_SEGMENTOSTableAdapter = New Pharma360.DS_V_APP_COLABORADOR360_SEGMENTOSTableAdapters.V_APP_COLABORADOR360_SEGMENTOSTableAdapter()
        Me.V_APP_COLABORADOR360_POBLACIONESTableAdapter = New Pharma360.DS_V_APP_COLABORADOR360_POBLACIONESTableAdapters.V_APP_COLABORADOR360_POBLACIONESTableAdapter()
        Me.V_APP_COLABORADOR360_PERFILTableAdapter = New Pharma360.DS_V_APP_COLABORADOR360_PERFILTableAdapters.V_APP_COLABORADOR360_PERFILTableAdapter()
        Me.V_APP_COLABORADOR360_PESOSREPRESENTACIONTableAdapter = New Pharma360.DS_V_APP_COLABORADOR360_PESOSREPRESENTACIONTableAdapters.V_APP_COLABORADOR360_PESOSREPRESENTACIONTableAdapter()
        Me.V_APP_COLABORADOR360_PESOSCOMISIONESTableAdapter = New Pharma360.DS_V_APP_COLABORADOR360_PESOSCOMISIONESTableAdapters.V_APP_COLABORADOR360_PESOSCOMISIONESTableAdapter()
        Me.V_APP_COLABORADOR360_FICHEROMEDICOTableAdapter = New Pharma360.DS_V_APP_COLABORADOR360_FICHEROMEDICOTableAdapters.V_APP_COLABORADOR360_FICHEROMEDICOTableAdapter()
        Me.V_APP_COLABORADOR360_BRICKSTableAdapter = New Pharma360.DS_V_APP_COLABORADOR360_BRICKSTableAdapters.V_APP_COLABORADOR360_BRICKSTableAdapter()
        Me.ToolTipControllerP360 = New DevExpress.Utils.ToolTipController(Me.components)
        CType(Me.WizardControlPerfil360, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardControlPerfil360.SuspendLayout()
        Me.WelcomeWizard_P360PerfilColaborador.SuspendLayout()
        CType(Me.GridControlColaborador360_PerfilColaborador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VAPPCOLABORADOR360PERFILBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_APP_COLABORADOR360_PERFIL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutViewColaborador360_PerfilColaborador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_colCOLABORADOR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_colFUNCION_COLABORADOR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_colSUPERVISOR1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_colFUNCION_SUPERVISOR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_colFOTO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutViewCard1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.item1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.item2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.item3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.item4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.item5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.item6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.item7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.item8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CompletionWizardPageHeredarP360.SuspendLayout()
        Me.GroupBoxEliminarConfiguracion.SuspendLayout()
        Me.GroupBoxCopiarConfiguracion.SuspendLayout()
        CType(Me.imageO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlResumenAccionesHeredarP360, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewResumenAccionesHeredarP360, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardPage01_Segmentos.SuspendLayout()
        CType(Me.SplitContainerControlSegmentosCompetitivos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlSegmentosCompetitivos.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlSegmentosCompetitivos.Panel1.SuspendLayout()
        CType(Me.SplitContainerControlSegmentosCompetitivos.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlSegmentosCompetitivos.Panel2.SuspendLayout()
        Me.SplitContainerControlSegmentosCompetitivos.SuspendLayout()
        CType(Me.GroupControlSegmentosCompetitivos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControlSegmentosCompetitivos.SuspendLayout()
        CType(Me.ToggleSwitchSegmentosCompetitivos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlColaborador360_Segmentos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VAPPCOLABORADOR360SEGMENTOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_APP_COLABORADOR360_SEGMENTOS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewColaborador360_Segmentos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardPage05_PesosRepresentacion.SuspendLayout()
        CType(Me.SplitContainerControlPesosRepresentacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlPesosRepresentacion.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlPesosRepresentacion.Panel1.SuspendLayout()
        CType(Me.SplitContainerControlPesosRepresentacion.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlPesosRepresentacion.Panel2.SuspendLayout()
        Me.SplitContainerControlPesosRepresentacion.SuspendLayout()
        CType(Me.GroupControlPesosRepresentacion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControlPesosRepresentacion.SuspendLayout()
        CType(Me.ToggleSwitchPesosRepresentacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlColaborador360_PesosRepresentacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VAPPCOLABORADOR360PESOSREPRESENTACIONBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_APP_COLABORADOR360_PESOSREPRESENTACION, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewColaborador360_PesosRepresentacion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardPage02_ZonasVisita.SuspendLayout()
        CType(Me.SplitContainerControlZonasVisita, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlZonasVisita.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlZonasVisita.Panel1.SuspendLayout()
        CType(Me.SplitContainerControlZonasVisita.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlZonasVisita.Panel2.SuspendLayout()
        Me.SplitContainerControlZonasVisita.SuspendLayout()
        CType(Me.GroupControlZonasVisita, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControlZonasVisita.SuspendLayout()
        CType(Me.ToggleSwitchZonasVisita.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlColaborador360_ZonasVisita, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VAPPCOLABORADOR360POBLACIONESBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_APP_COLABORADOR360_POBLACIONES, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewColaborador360_ZonasVisita, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardPage06_PesosComisiones.SuspendLayout()
        CType(Me.SplitContainerControlPesosComisiones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlPesosComisiones.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlPesosComisiones.Panel1.SuspendLayout()
        CType(Me.SplitContainerControlPesosComisiones.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlPesosComisiones.Panel2.SuspendLayout()
        Me.SplitContainerControlPesosComisiones.SuspendLayout()
        CType(Me.GroupControlPesosComisiones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControlPesosComisiones.SuspendLayout()
        CType(Me.ToggleSwitchPesosComisiones.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlColaborador360_PesosComisiones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VAPPCOLABORADOR360PESOSCOMISIONESBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_APP_COLABORADOR360_PESOSCOMISIONES, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewColaborador360_PesosComisiones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardPage03_FicheroMedico.SuspendLayout()
        CType(Me.SplitContainerControlFicheroMedico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlFicheroMedico.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlFicheroMedico.Panel1.SuspendLayout()
        CType(Me.SplitContainerControlFicheroMedico.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlFicheroMedico.Panel2.SuspendLayout()
        Me.SplitContainerControlFicheroMedico.SuspendLayout()
        CType(Me.GroupControlFicheroMedico, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControlFicheroMedico.SuspendLayout()
        CType(Me.ToggleSwitchFicheroMedico.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlColaborador360_FicheroMedico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VAPPCOLABORADOR360FICHEROMEDICOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_APP_COLABORADOR360_FICHEROMEDICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewColaborador360_FicheroMedico, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardPage04_Bricks.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel2.SuspendLayout()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.GroupControlBricks, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControlBricks.SuspendLayout()
        CType(Me.ToggleSwitchBricks.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlColaborador360_Bricks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VAPPCOLABORADOR360BRICKSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_APP_COLABORADOR360_BRICKS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView_Bricks, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WelcomeWizard_P360HeredaColaborador.SuspendLayout()
        CType(Me.GridLookUpEditColaboradorDestino.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VAPPCOLABORADOR360PERFIL_DestinoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TileView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPopupGalleryEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FotoColaboradorDestino.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FotoColaboradorOrigen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLookUpEditColaboradorOrigen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VAPPCOLABORADOR360PERFIL_OrigenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPopupGalleryEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridColumnPESOSREPRESENTACION_TipoVisita
        '
        Me.GridColumnPESOSREPRESENTACION_TipoVisita.Caption = "Tipo de visita"
        Me.GridColumnPESOSREPRESENTACION_TipoVisita.FieldName = "TIPO_VISITA"
        Me.GridColumnPESOSREPRESENTACION_TipoVisita.MinWidth = 19
        Me.GridColumnPESOSREPRESENTACION_TipoVisita.Name = "GridColumnPESOSREPRESENTACION_TipoVisita"
        Me.GridColumnPESOSREPRESENTACION_TipoVisita.Visible = True
        Me.GridColumnPESOSREPRESENTACION_TipoVisita.VisibleIndex = 3
        Me.GridColumnPESOSREPRESENTACION_TipoVisita.Width = 76
        '
        'GridColumnPOBXREP_TipoVisita
        '
        Me.GridColumnPOBXREP_TipoVisita.Caption = "Tipo de visita"
        Me.GridColumnPOBXREP_TipoVisita.FieldName = "TIPO_VISITA"
        Me.GridColumnPOBXREP_TipoVisita.MinWidth = 19
        Me.GridColumnPOBXREP_TipoVisita.Name = "GridColumnPOBXREP_TipoVisita"
        Me.GridColumnPOBXREP_TipoVisita.Visible = True
        Me.GridColumnPOBXREP_TipoVisita.VisibleIndex = 3
        Me.GridColumnPOBXREP_TipoVisita.Width = 85
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Tipo de visita"
        Me.GridColumn5.FieldName = "TIPOVISITA"
        Me.GridColumn5.MinWidth = 19
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        Me.GridColumn5.Width = 88
        '
        'TileViewColumn3
        '
        Me.TileViewColumn3.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.TileViewColumn3.AppearanceCell.Options.UseFont = True
        Me.TileViewColumn3.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.TileViewColumn3.AppearanceHeader.Options.UseFont = True
        Me.TileViewColumn3.Caption = "Colaborador"
        Me.TileViewColumn3.FieldName = "COLABORADOR"
        Me.TileViewColumn3.Name = "TileViewColumn3"
        Me.TileViewColumn3.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.TileViewColumn3.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.TileViewColumn3.OptionsFilter.FilterBySortField = DevExpress.Utils.DefaultBoolean.[True]
        Me.TileViewColumn3.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.List
        Me.TileViewColumn3.OptionsFilter.PopupExcelFilterDefaultTab = DevExpress.XtraGrid.Columns.ExcelFilterDefaultTab.Filters
        Me.TileViewColumn3.OptionsFilter.PopupExcelFilterTextFilters = DevExpress.XtraGrid.Columns.ExcelFilterTextFilters.AllFilters
        Me.TileViewColumn3.OptionsFilter.ShowEmptyDateFilter = True
        Me.TileViewColumn3.Visible = True
        Me.TileViewColumn3.VisibleIndex = 2
        '
        'TileViewColumn6
        '
        Me.TileViewColumn6.Caption = "Foto"
        Me.TileViewColumn6.FieldName = "FOTO"
        Me.TileViewColumn6.Name = "TileViewColumn6"
        Me.TileViewColumn6.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.TileViewColumn6.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.TileViewColumn6.Visible = True
        Me.TileViewColumn6.VisibleIndex = 5
        '
        'TileViewColumn5
        '
        Me.TileViewColumn5.Caption = "Funcion colaborador"
        Me.TileViewColumn5.FieldName = "FUNCION_COLABORADOR"
        Me.TileViewColumn5.Name = "TileViewColumn5"
        Me.TileViewColumn5.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.TileViewColumn5.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.TileViewColumn5.Visible = True
        Me.TileViewColumn5.VisibleIndex = 4
        '
        'TileViewColumn4
        '
        Me.TileViewColumn4.Caption = "Supervisor"
        Me.TileViewColumn4.FieldName = "SUPERVISOR"
        Me.TileViewColumn4.Name = "TileViewColumn4"
        Me.TileViewColumn4.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.TileViewColumn4.OptionsColumn.ShowCaption = True
        Me.TileViewColumn4.OptionsEditForm.Caption = "Supervisor"
        Me.TileViewColumn4.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.TileViewColumn4.Visible = True
        Me.TileViewColumn4.VisibleIndex = 3
        '
        'colColaboradorOrigen_Colaborador
        '
        Me.colColaboradorOrigen_Colaborador.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.colColaboradorOrigen_Colaborador.AppearanceCell.Options.UseFont = True
        Me.colColaboradorOrigen_Colaborador.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.colColaboradorOrigen_Colaborador.AppearanceHeader.Options.UseFont = True
        Me.colColaboradorOrigen_Colaborador.Caption = "Colaborador"
        Me.colColaboradorOrigen_Colaborador.FieldName = "COLABORADOR"
        Me.colColaboradorOrigen_Colaborador.Name = "colColaboradorOrigen_Colaborador"
        Me.colColaboradorOrigen_Colaborador.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colColaboradorOrigen_Colaborador.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colColaboradorOrigen_Colaborador.OptionsFilter.FilterBySortField = DevExpress.Utils.DefaultBoolean.[True]
        Me.colColaboradorOrigen_Colaborador.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.List
        Me.colColaboradorOrigen_Colaborador.OptionsFilter.PopupExcelFilterDefaultTab = DevExpress.XtraGrid.Columns.ExcelFilterDefaultTab.Filters
        Me.colColaboradorOrigen_Colaborador.OptionsFilter.PopupExcelFilterTextFilters = DevExpress.XtraGrid.Columns.ExcelFilterTextFilters.AllFilters
        Me.colColaboradorOrigen_Colaborador.OptionsFilter.ShowEmptyDateFilter = True
        Me.colColaboradorOrigen_Colaborador.Visible = True
        Me.colColaboradorOrigen_Colaborador.VisibleIndex = 2
        '
        'colColaboradorOrigen_Foto
        '
        Me.colColaboradorOrigen_Foto.Caption = "Foto"
        Me.colColaboradorOrigen_Foto.FieldName = "FOTO"
        Me.colColaboradorOrigen_Foto.Name = "colColaboradorOrigen_Foto"
        Me.colColaboradorOrigen_Foto.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colColaboradorOrigen_Foto.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colColaboradorOrigen_Foto.Visible = True
        Me.colColaboradorOrigen_Foto.VisibleIndex = 5
        '
        'colColaboradorOrigen_FuncionColaborador
        '
        Me.colColaboradorOrigen_FuncionColaborador.Caption = "Funcion colaborador"
        Me.colColaboradorOrigen_FuncionColaborador.FieldName = "FUNCION_COLABORADOR"
        Me.colColaboradorOrigen_FuncionColaborador.Name = "colColaboradorOrigen_FuncionColaborador"
        Me.colColaboradorOrigen_FuncionColaborador.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colColaboradorOrigen_FuncionColaborador.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colColaboradorOrigen_FuncionColaborador.Visible = True
        Me.colColaboradorOrigen_FuncionColaborador.VisibleIndex = 4
        '
        'colColaboradorOrigen_Supervisor
        '
        Me.colColaboradorOrigen_Supervisor.Caption = "Supervisor"
        Me.colColaboradorOrigen_Supervisor.FieldName = "SUPERVISOR"
        Me.colColaboradorOrigen_Supervisor.Name = "colColaboradorOrigen_Supervisor"
        Me.colColaboradorOrigen_Supervisor.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colColaboradorOrigen_Supervisor.OptionsColumn.ShowCaption = True
        Me.colColaboradorOrigen_Supervisor.OptionsEditForm.Caption = "Supervisor"
        Me.colColaboradorOrigen_Supervisor.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colColaboradorOrigen_Supervisor.Visible = True
        Me.colColaboradorOrigen_Supervisor.VisibleIndex = 3
        '
        'WizardControlPerfil360
        '
        Me.WizardControlPerfil360.Appearance.AeroWizardTitle.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WizardControlPerfil360.Appearance.AeroWizardTitle.Options.UseFont = True
        Me.WizardControlPerfil360.Controls.Add(Me.WelcomeWizard_P360PerfilColaborador)
        Me.WizardControlPerfil360.Controls.Add(Me.CompletionWizardPageHeredarP360)
        Me.WizardControlPerfil360.Controls.Add(Me.WizardPage01_Segmentos)
        Me.WizardControlPerfil360.Controls.Add(Me.WizardPage05_PesosRepresentacion)
        Me.WizardControlPerfil360.Controls.Add(Me.WizardPage02_ZonasVisita)
        Me.WizardControlPerfil360.Controls.Add(Me.WizardPage06_PesosComisiones)
        Me.WizardControlPerfil360.Controls.Add(Me.WizardPage03_FicheroMedico)
        Me.WizardControlPerfil360.Controls.Add(Me.WizardPage04_Bricks)
        Me.WizardControlPerfil360.Controls.Add(Me.WelcomeWizard_P360HeredaColaborador)
        Me.WizardControlPerfil360.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WizardControlPerfil360.HeaderImageOptions.Image = CType(resources.GetObject("WizardControlPerfil360.HeaderImageOptions.Image"), System.Drawing.Image)
        Me.WizardControlPerfil360.ImageOptions.ImageWidth = 139
        Me.WizardControlPerfil360.Margin = New System.Windows.Forms.Padding(2)
        Me.WizardControlPerfil360.MinimumSize = New System.Drawing.Size(75, 81)
        Me.WizardControlPerfil360.Name = "WizardControlPerfil360"
        Me.WizardControlPerfil360.Pages.AddRange(New DevExpress.XtraWizard.BaseWizardPage() {Me.WelcomeWizard_P360PerfilColaborador, Me.WelcomeWizard_P360HeredaColaborador, Me.WizardPage01_Segmentos, Me.WizardPage02_ZonasVisita, Me.WizardPage03_FicheroMedico, Me.WizardPage04_Bricks, Me.WizardPage05_PesosRepresentacion, Me.WizardPage06_PesosComisiones, Me.CompletionWizardPageHeredarP360})
        Me.WizardControlPerfil360.Size = New System.Drawing.Size(968, 660)
        Me.WizardControlPerfil360.Text = "Perfil Colaborador"
        Me.WizardControlPerfil360.TitleImageOptions.Image = CType(resources.GetObject("WizardControlPerfil360.TitleImageOptions.Image"), System.Drawing.Image)
        '
        'WelcomeWizard_P360PerfilColaborador
        '
        Me.WelcomeWizard_P360PerfilColaborador.Controls.Add(Me.GridControlColaborador360_PerfilColaborador)
        Me.WelcomeWizard_P360PerfilColaborador.Margin = New System.Windows.Forms.Padding(2)
        Me.WelcomeWizard_P360PerfilColaborador.Name = "WelcomeWizard_P360PerfilColaborador"
        Me.WelcomeWizard_P360PerfilColaborador.Size = New System.Drawing.Size(797, 527)
        Me.WelcomeWizard_P360PerfilColaborador.Text = "Perfil del colaborador"
        '
        'GridControlColaborador360_PerfilColaborador
        '
        Me.GridControlColaborador360_PerfilColaborador.DataSource = Me.VAPPCOLABORADOR360PERFILBindingSource
        Me.GridControlColaborador360_PerfilColaborador.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlColaborador360_PerfilColaborador.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2)
        Me.GridControlColaborador360_PerfilColaborador.Location = New System.Drawing.Point(0, 0)
        Me.GridControlColaborador360_PerfilColaborador.MainView = Me.LayoutViewColaborador360_PerfilColaborador
        Me.GridControlColaborador360_PerfilColaborador.Margin = New System.Windows.Forms.Padding(2)
        Me.GridControlColaborador360_PerfilColaborador.Name = "GridControlColaborador360_PerfilColaborador"
        Me.GridControlColaborador360_PerfilColaborador.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageEdit1, Me.RepositoryItemPictureEdit1})
        Me.GridControlColaborador360_PerfilColaborador.Size = New System.Drawing.Size(797, 527)
        Me.GridControlColaborador360_PerfilColaborador.TabIndex = 1
        Me.GridControlColaborador360_PerfilColaborador.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.LayoutViewColaborador360_PerfilColaborador})
        '
        'VAPPCOLABORADOR360PERFILBindingSource
        '
        Me.VAPPCOLABORADOR360PERFILBindingSource.DataMember = "V_APP_COLABORADOR360_PERFIL"
        Me.VAPPCOLABORADOR360PERFILBindingSource.DataSource = Me.DS_V_APP_COLABORADOR360_PERFIL
        '
        'DS_V_APP_COLABORADOR360_PERFIL
        '
        Me.DS_V_APP_COLABORADOR360_PERFIL.DataSetName = "DS_V_APP_COLABORADOR360_PERFIL"
        Me.DS_V_APP_COLABORADOR360_PERFIL.EnforceConstraints = False
        Me.DS_V_APP_COLABORADOR360_PERFIL.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LayoutViewColaborador360_PerfilColaborador
        '
        Me.LayoutViewColaborador360_PerfilColaborador.CardHorzInterval = 3
        Me.LayoutViewColaborador360_PerfilColaborador.CardMinSize = New System.Drawing.Size(634, 427)
        Me.LayoutViewColaborador360_PerfilColaborador.Columns.AddRange(New DevExpress.XtraGrid.Columns.LayoutViewColumn() {Me.colCOLABORADOR, Me.colFUNCION_COLABORADOR, Me.colSUPERVISOR1, Me.colFUNCION_SUPERVISOR, Me.colFOTO})
        Me.LayoutViewColaborador360_PerfilColaborador.DetailHeight = 284
        Me.LayoutViewColaborador360_PerfilColaborador.GridControl = Me.GridControlColaborador360_PerfilColaborador
        Me.LayoutViewColaborador360_PerfilColaborador.Name = "LayoutViewColaborador360_PerfilColaborador"
        Me.LayoutViewColaborador360_PerfilColaborador.OptionsBehavior.ScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Auto
        Me.LayoutViewColaborador360_PerfilColaborador.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colSUPERVISOR1, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.LayoutViewColaborador360_PerfilColaborador.TemplateCard = Me.LayoutViewCard1
        '
        'colCOLABORADOR
        '
        Me.colCOLABORADOR.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.colCOLABORADOR.AppearanceCell.Options.UseFont = True
        Me.colCOLABORADOR.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.colCOLABORADOR.AppearanceHeader.Options.UseFont = True
        Me.colCOLABORADOR.Caption = "Colaborador"
        Me.colCOLABORADOR.CustomizationCaption = "Colaborador"
        Me.colCOLABORADOR.FieldName = "COLABORADOR"
        Me.colCOLABORADOR.LayoutViewField = Me.layoutViewField_colCOLABORADOR
        Me.colCOLABORADOR.MinWidth = 19
        Me.colCOLABORADOR.Name = "colCOLABORADOR"
        Me.colCOLABORADOR.Width = 175
        '
        'layoutViewField_colCOLABORADOR
        '
        Me.layoutViewField_colCOLABORADOR.EditorPreferredWidth = 293
        Me.layoutViewField_colCOLABORADOR.Location = New System.Drawing.Point(0, 2)
        Me.layoutViewField_colCOLABORADOR.Name = "layoutViewField_colCOLABORADOR"
        Me.layoutViewField_colCOLABORADOR.Size = New System.Drawing.Size(475, 28)
        Me.layoutViewField_colCOLABORADOR.TextSize = New System.Drawing.Size(63, 13)
        '
        'colFUNCION_COLABORADOR
        '
        Me.colFUNCION_COLABORADOR.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.colFUNCION_COLABORADOR.AppearanceCell.Options.UseFont = True
        Me.colFUNCION_COLABORADOR.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.colFUNCION_COLABORADOR.AppearanceHeader.Options.UseFont = True
        Me.colFUNCION_COLABORADOR.Caption = "Función"
        Me.colFUNCION_COLABORADOR.CustomizationCaption = "Función"
        Me.colFUNCION_COLABORADOR.FieldName = "FUNCION_COLABORADOR"
        Me.colFUNCION_COLABORADOR.LayoutViewField = Me.layoutViewField_colFUNCION_COLABORADOR
        Me.colFUNCION_COLABORADOR.MinWidth = 19
        Me.colFUNCION_COLABORADOR.Name = "colFUNCION_COLABORADOR"
        Me.colFUNCION_COLABORADOR.Width = 175
        '
        'layoutViewField_colFUNCION_COLABORADOR
        '
        Me.layoutViewField_colFUNCION_COLABORADOR.EditorPreferredWidth = 250
        Me.layoutViewField_colFUNCION_COLABORADOR.Location = New System.Drawing.Point(487, 4)
        Me.layoutViewField_colFUNCION_COLABORADOR.Name = "layoutViewField_colFUNCION_COLABORADOR"
        Me.layoutViewField_colFUNCION_COLABORADOR.Size = New System.Drawing.Size(338, 26)
        Me.layoutViewField_colFUNCION_COLABORADOR.TextVisible = False
        '
        'colSUPERVISOR1
        '
        Me.colSUPERVISOR1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.colSUPERVISOR1.AppearanceCell.Options.UseFont = True
        Me.colSUPERVISOR1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.colSUPERVISOR1.AppearanceHeader.Options.UseFont = True
        Me.colSUPERVISOR1.Caption = "Supervisor"
        Me.colSUPERVISOR1.CustomizationCaption = "Supervisor"
        Me.colSUPERVISOR1.FieldName = "SUPERVISOR"
        Me.colSUPERVISOR1.LayoutViewField = Me.layoutViewField_colSUPERVISOR1
        Me.colSUPERVISOR1.MinWidth = 19
        Me.colSUPERVISOR1.Name = "colSUPERVISOR1"
        Me.colSUPERVISOR1.Width = 175
        '
        'layoutViewField_colSUPERVISOR1
        '
        Me.layoutViewField_colSUPERVISOR1.EditorPreferredWidth = 293
        Me.layoutViewField_colSUPERVISOR1.Location = New System.Drawing.Point(0, 52)
        Me.layoutViewField_colSUPERVISOR1.Name = "layoutViewField_colSUPERVISOR1"
        Me.layoutViewField_colSUPERVISOR1.Size = New System.Drawing.Size(475, 28)
        Me.layoutViewField_colSUPERVISOR1.TextSize = New System.Drawing.Size(63, 13)
        '
        'colFUNCION_SUPERVISOR
        '
        Me.colFUNCION_SUPERVISOR.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.colFUNCION_SUPERVISOR.AppearanceCell.Options.UseFont = True
        Me.colFUNCION_SUPERVISOR.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.colFUNCION_SUPERVISOR.AppearanceHeader.Options.UseFont = True
        Me.colFUNCION_SUPERVISOR.Caption = "Función"
        Me.colFUNCION_SUPERVISOR.CustomizationCaption = "Función"
        Me.colFUNCION_SUPERVISOR.FieldName = "FUNCION_SUPERVISOR"
        Me.colFUNCION_SUPERVISOR.LayoutViewField = Me.layoutViewField_colFUNCION_SUPERVISOR
        Me.colFUNCION_SUPERVISOR.MinWidth = 19
        Me.colFUNCION_SUPERVISOR.Name = "colFUNCION_SUPERVISOR"
        Me.colFUNCION_SUPERVISOR.Width = 105
        '
        'layoutViewField_colFUNCION_SUPERVISOR
        '
        Me.layoutViewField_colFUNCION_SUPERVISOR.EditorPreferredWidth = 252
        Me.layoutViewField_colFUNCION_SUPERVISOR.Location = New System.Drawing.Point(485, 52)
        Me.layoutViewField_colFUNCION_SUPERVISOR.Name = "layoutViewField_colFUNCION_SUPERVISOR"
        Me.layoutViewField_colFUNCION_SUPERVISOR.Size = New System.Drawing.Size(340, 26)
        Me.layoutViewField_colFUNCION_SUPERVISOR.TextVisible = False
        '
        'colFOTO
        '
        Me.colFOTO.ColumnEdit = Me.RepositoryItemPictureEdit1
        Me.colFOTO.CustomizationCaption = "."
        Me.colFOTO.FieldName = "FOTO"
        Me.colFOTO.LayoutViewField = Me.layoutViewField_colFOTO
        Me.colFOTO.MinWidth = 19
        Me.colFOTO.Name = "colFOTO"
        Me.colFOTO.Width = 247
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
        '
        'layoutViewField_colFOTO
        '
        Me.layoutViewField_colFOTO.EditorPreferredWidth = 616
        Me.layoutViewField_colFOTO.Location = New System.Drawing.Point(0, 122)
        Me.layoutViewField_colFOTO.Name = "layoutViewField_colFOTO"
        Me.layoutViewField_colFOTO.Size = New System.Drawing.Size(825, 26)
        Me.layoutViewField_colFOTO.StartNewLine = True
        Me.layoutViewField_colFOTO.TextVisible = False
        '
        'LayoutViewCard1
        '
        Me.LayoutViewCard1.CustomizationFormText = "TemplateCard"
        Me.LayoutViewCard1.HeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.LayoutViewCard1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.layoutViewField_colFUNCION_COLABORADOR, Me.layoutViewField_colFUNCION_SUPERVISOR, Me.item1, Me.item2, Me.layoutViewField_colFOTO, Me.item3, Me.layoutViewField_colCOLABORADOR, Me.layoutViewField_colSUPERVISOR1, Me.item4, Me.item5, Me.item6, Me.item7, Me.item8})
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class
