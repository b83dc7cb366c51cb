Partial Class UserControlFiltrosGenerales
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserControlFiltrosGenerales))
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem1 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem7 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem2 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem8 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip7 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem9 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem3 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem10 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip8 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem11 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem6 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipTitleItem12 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip9 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem13 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem7 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipTitleItem14 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip10 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem15 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem8 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem4 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem16 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip11 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem17 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem9 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipTitleItem18 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Me.ImageCollection_FuerzaVentasIconos = New DevExpress.Utils.ImageCollection(Me.components)
        Me.VPanelFuerzaVentasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_V_PanelFuerzaVentas = New Pharma360.DS_V_PanelFuerzaVentas()
        Me.TreeList_SegmentosCompetitivos = New DevExpress.XtraTreeList.TreeList()
        Me.colCOD_SEG = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colDESC_COMPLETASEGMENTOPRODUCTO = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colLINEA = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colTIPO = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.VAPPJERARQUIASEGMENTOSCOMPETITIVOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_VAPP_JERARQUIASEGMENTOSCOMPETITIVOS = New Pharma360.DS_VAPP_JERARQUIASEGMENTOSCOMPETITIVOS()
        Me.V_PanelFuerzaVentasTableAdapter = New Pharma360.DS_V_PanelFuerzaVentasTableAdapters.V_PanelFuerzaVentasTableAdapter()
        Me.VAPP_JERARQUIASEGMENTOSCOMPETITIVOSTableAdapter = New Pharma360.DS_VAPP_JERARQUIASEGMENTOSCOMPETITIVOSTableAdapters.VAPP_JERARQUIASEGMENTOSCOMPETITIVOSTableAdapter()
        Me.TreeList_EstructuraGeograficaPoblaciones = New DevExpress.XtraTreeList.TreeList()
        Me.TreeList_EstructuraGeograficaPoblacion = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.VAPPJERARQUIAGEOGRAFICABindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_VAPP_JERARQUIAGEOGRAFICA = New Pharma360.DS_VAPP_JERARQUIAGEOGRAFICA()
        Me.VAPPJERARQUIAFECHASEJECUCIONBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_VAPPJERARQUIAFECHASEJECUCION = New Pharma360.DS_VAPPJERARQUIAFECHASEJECUCION()
        Me.VAPP_JERARQUIAFECHASEJECUCIONTableAdapter = New Pharma360.DS_VAPPJERARQUIAFECHASEJECUCIONTableAdapters.VAPP_JERARQUIAFECHASEJECUCIONTableAdapter()
        Me.RepositoryItemDateEditMes = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.TreeListColumn3 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.TreeList_FechasEjecucionesProcesos = New DevExpress.XtraTreeList.TreeList()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.TreeList_EstructuraFuerzaVentas = New DevExpress.XtraTreeList.TreeList()
        Me.colcolaborador = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colcolaboradorfuncion = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.btnFiltroMercado = New DevExpress.XtraEditors.SimpleButton()
        Me.btnFiltroRX = New DevExpress.XtraEditors.SimpleButton()
        Me.btnFiltrosPlanVentasRotacion = New DevExpress.XtraEditors.SimpleButton()
        Me.btnFiltrosRotacion = New DevExpress.XtraEditors.SimpleButton()
        Me.btnFiltrosVentas = New DevExpress.XtraEditors.SimpleButton()
        Me.CheckedComboBoxEditTipoPlanaFiltrar = New DevExpress.XtraEditors.RadioGroup()
        Me.CheckEdit_EstructuraFuerzaVentas = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_EstructuraGeograficaPoblaciones = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit_SegmentosCompetitivos = New DevExpress.XtraEditors.CheckEdit()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.VAPP_JERARQUIAGEOGRAFICATableAdapter = New Pharma360.DS_VAPP_JERARQUIAGEOGRAFICATableAdapters.VAPP_JERARQUIAGEOGRAFICATableAdapter()
        Me.btnFiltroPharma360MIX = New DevExpress.XtraEditors.SimpleButton()
        Me.btnFiltroDashboards = New DevExpress.XtraEditors.SimpleButton()
        Me.btnmostrarColaboradoresHistoricos = New DevExpress.XtraEditors.SimpleButton()
        Me.OpcionesComparacionPeriodos = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControlDetalleSeleccion = New DevExpress.XtraEditors.LabelControl()
        Me.RadioGroupOpcionComparacionPeriodo = New DevExpress.XtraEditors.RadioGroup()
        Me.CheckEdit_AgruparCubos = New DevExpress.XtraEditors.CheckEdit()
        Me.UserControlSliderDashboardsP360 = New Pharma360.UserControlSliderDashboards()
        Me.SplitContainerControl_FiltrosPrincipalInferior = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SplitContainerControl_SuperiorModulosIzquierda = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SplitContainerControl_SuperiorModulosDerecha = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupControlBotonesAnaliticos = New DevExpress.XtraEditors.GroupControl()
        Me.SplitContainerControl_Inferior1_Fechas = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SplitContainerControl4 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SplitContainerControl_Inferior2_Segmentos = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SplitContainerControl6 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SplitContainerControl_Inferior3_EquiposFFVV = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SplitContainerControl7 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SplitContainerControl8 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.ToolTipController2 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.PictureEditLogoEmpresaImplementacion = New DevExpress.XtraEditors.PictureEdit()
        Me.PictureEditLogoGalteria = New DevExpress.XtraEditors.PictureEdit()
        CType(Me.ImageCollection_FuerzaVentasIconos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VPanelFuerzaVentasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_PanelFuerzaVentas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TreeList_SegmentosCompetitivos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VAPPJERARQUIASEGMENTOSCOMPETITIVOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_VAPP_JERARQUIASEGMENTOSCOMPETITIVOS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TreeList_EstructuraGeograficaPoblaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VAPPJERARQUIAGEOGRAFICABindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_VAPP_JERARQUIAGEOGRAFICA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VAPPJERARQUIAFECHASEJECUCIONBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_VAPPJERARQUIAFECHASEJECUCION, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEditMes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEditMes.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TreeList_FechasEjecucionesProcesos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TreeList_EstructuraFuerzaVentas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckedComboBoxEditTipoPlanaFiltrar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit_EstructuraFuerzaVentas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit_EstructuraGeograficaPoblaciones.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit_SegmentosCompetitivos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpcionesComparacionPeriodos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OpcionesComparacionPeriodos.SuspendLayout()
        CType(Me.RadioGroupOpcionComparacionPeriodo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit_AgruparCubos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl_FiltrosPrincipalInferior, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl_FiltrosPrincipalInferior.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl_FiltrosPrincipalInferior.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl_FiltrosPrincipalInferior.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl_FiltrosPrincipalInferior.Panel2.SuspendLayout()
        Me.SplitContainerControl_FiltrosPrincipalInferior.SuspendLayout()
        CType(Me.SplitContainerControl_SuperiorModulosIzquierda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl_SuperiorModulosIzquierda.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl_SuperiorModulosIzquierda.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl_SuperiorModulosIzquierda.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl_SuperiorModulosIzquierda.Panel2.SuspendLayout()
        Me.SplitContainerControl_SuperiorModulosIzquierda.SuspendLayout()
        CType(Me.SplitContainerControl_SuperiorModulosDerecha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl_SuperiorModulosDerecha.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl_SuperiorModulosDerecha.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl_SuperiorModulosDerecha.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl_SuperiorModulosDerecha.Panel2.SuspendLayout()
        Me.SplitContainerControl_SuperiorModulosDerecha.SuspendLayout()
        CType(Me.GroupControlBotonesAnaliticos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControlBotonesAnaliticos.SuspendLayout()
        CType(Me.SplitContainerControl_Inferior1_Fechas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl_Inferior1_Fechas.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl_Inferior1_Fechas.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl_Inferior1_Fechas.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl_Inferior1_Fechas.Panel2.SuspendLayout()
        Me.SplitContainerControl_Inferior1_Fechas.SuspendLayout()
        CType(Me.SplitContainerControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl4.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl4.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl4.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl4.Panel2.SuspendLayout()
        Me.SplitContainerControl4.SuspendLayout()
        CType(Me.SplitContainerControl_Inferior2_Segmentos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl_Inferior2_Segmentos.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl_Inferior2_Segmentos.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl_Inferior2_Segmentos.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl_Inferior2_Segmentos.Panel2.SuspendLayout()
        Me.SplitContainerControl_Inferior2_Segmentos.SuspendLayout()
        CType(Me.SplitContainerControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl6.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl6.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl6.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl6.Panel2.SuspendLayout()
        Me.SplitContainerControl6.SuspendLayout()
        CType(Me.SplitContainerControl_Inferior3_EquiposFFVV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl_Inferior3_EquiposFFVV.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl_Inferior3_EquiposFFVV.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl_Inferior3_EquiposFFVV.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl_Inferior3_EquiposFFVV.Panel2.SuspendLayout()
        Me.SplitContainerControl_Inferior3_EquiposFFVV.SuspendLayout()
        CType(Me.SplitContainerControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl7.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl7.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl7.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl7.Panel2.SuspendLayout()
        Me.SplitContainerControl7.SuspendLayout()
        CType(Me.SplitContainerControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl8.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl8.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl8.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl8.Panel2.SuspendLayout()
        Me.SplitContainerControl8.SuspendLayout()
        CType(Me.PictureEditLogoEmpresaImplementacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEditLogoGalteria.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageCollection_FuerzaVentasIconos
        '
        Me.ImageCollection_FuerzaVentasIconos.ImageStream = CType(resources.GetObject("ImageCollection_FuerzaVentasIconos.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection_FuerzaVentasIconos.Images.SetKeyName(0, "Flecha-derecha-32.png")
        Me.ImageCollection_FuerzaVentasIconos.Images.SetKeyName(1, "RepresentanteHombre-icon-32.png")
        Me.ImageCollection_FuerzaVentasIconos.Images.SetKeyName(2, "RepresentanteMujer-icon-32.png")
        Me.ImageCollection_FuerzaVentasIconos.Images.SetKeyName(3, "SupervisorHombre-icon-32.png")
        Me.ImageCollection_FuerzaVentasIconos.Images.SetKeyName(4, "SupervisorMujer-icon-32.png")
        Me.ImageCollection_FuerzaVentasIconos.Images.SetKeyName(5, "Gerentes-icon-32.png")
        '
        'VPanelFuerzaVentasBindingSource
        '
        Me.VPanelFuerzaVentasBindingSource.DataMember = "V_PanelFuerzaVentas"
        Me.VPanelFuerzaVentasBindingSource.DataSource = Me.DS_V_PanelFuerzaVentas
        '
        'DS_V_PanelFuerzaVentas
        '
        Me.DS_V_PanelFuerzaVentas.DataSetName = "DS_V_PanelFuerzaVentas"
        Me.DS_V_PanelFuerzaVentas.EnforceConstraints = False
        Me.DS_V_PanelFuerzaVentas.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TreeList_SegmentosCompetitivos
        '
        Me.TreeList_SegmentosCompetitivos.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TreeList_SegmentosCompetitivos.Appearance.Empty.BackColor2 = System.Drawing.Color.White
        Me.TreeList_SegmentosCompetitivos.Appearance.Empty.Options.UseBackColor = True
        Me.TreeList_SegmentosCompetitivos.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.TreeList_SegmentosCompetitivos.Appearance.EvenRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.TreeList_SegmentosCompetitivos.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.TreeList_SegmentosCompetitivos.Appearance.EvenRow.Options.UseBackColor = True
        Me.TreeList_SegmentosCompetitivos.Appearance.EvenRow.Options.UseBorderColor = True
        Me.TreeList_SegmentosCompetitivos.Appearance.EvenRow.Options.UseForeColor = True
        Me.TreeList_SegmentosCompetitivos.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.TreeList_SegmentosCompetitivos.Appearance.FocusedCell.Options.UseForeColor = True
        Me.TreeList_SegmentosCompetitivos.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TreeList_SegmentosCompetitivos.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TreeList_SegmentosCompetitivos.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.TreeList_SegmentosCompetitivos.Appearance.FocusedRow.Options.UseBackColor = True
        Me.TreeList_SegmentosCompetitivos.Appearance.FocusedRow.Options.UseFont = True
        Me.TreeList_SegmentosCompetitivos.Appearance.FocusedRow.Options.UseForeColor = True
        Me.TreeList_SegmentosCompetitivos.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.TreeList_SegmentosCompetitivos.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.TreeList_SegmentosCompetitivos.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.TreeList_SegmentosCompetitivos.Appearance.FooterPanel.Options.UseBackColor = True
        Me.TreeList_SegmentosCompetitivos.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.TreeList_SegmentosCompetitivos.Appearance.FooterPanel.Options.UseForeColor = True
        Me.TreeList_SegmentosCompetitivos.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.TreeList_SegmentosCompetitivos.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.TreeList_SegmentosCompetitivos.Appearance.GroupButton.Options.UseBackColor = True
        Me.TreeList_SegmentosCompetitivos.Appearance.GroupButton.Options.UseBorderColor = True
        Me.TreeList_SegmentosCompetitivos.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.TreeList_SegmentosCompetitivos.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.TreeList_SegmentosCompetitivos.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.TreeList_SegmentosCompetitivos.Appearance.GroupFooter.Options.UseBackColor = True
        Me.TreeList_SegmentosCompetitivos.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.TreeList_SegmentosCompetitivos.Appearance.GroupFooter.Options.UseForeColor = True
        Me.TreeList_SegmentosCompetitivos.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.TreeList_SegmentosCompetitivos.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.TreeList_SegmentosCompetitivos.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.TreeList_SegmentosCompetitivos.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.TreeList_SegmentosCompetitivos.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.TreeList_SegmentosCompetitivos.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.TreeList_SegmentosCompetitivos.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.TreeList_SegmentosCompetitivos.Appearance.HideSelectionRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.TreeList_SegmentosCompetitivos.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.TreeList_SegmentosCompetitivos.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.TreeList_SegmentosCompetitivos.Appearance.HideSelectionRow.Options.UseBorderColor = True
        Me.TreeList_SegmentosCompetitivos.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.TreeList_SegmentosCompetitivos.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.TreeList_SegmentosCompetitivos.Appearance.HorzLine.Options.UseBackColor = True
        Me.TreeList_SegmentosCompetitivos.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TreeList_SegmentosCompetitivos.Appearance.OddRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TreeList_SegmentosCompetitivos.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.TreeList_SegmentosCompetitivos.Appearance.OddRow.Options.UseBackColor = True
        Me.TreeList_SegmentosCompetitivos.Appearance.OddRow.Options.UseBorderColor = True
        Me.TreeList_SegmentosCompetitivos.Appearance.OddRow.Options.UseForeColor = True
        Me.TreeList_SegmentosCompetitivos.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TreeList_SegmentosCompetitivos.Appearance.Preview.BorderColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TreeList_SegmentosCompetitivos.Appearance.Preview.Font = New System.Drawing.Font("Verdana", 7.5!)
        Me.TreeList_SegmentosCompetitivos.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.TreeList_SegmentosCompetitivos.Appearance.Preview.Options.UseBackColor = True
        Me.TreeList_SegmentosCompetitivos.Appearance.Preview.Options.UseBorderColor = True
        Me.TreeList_SegmentosCompetitivos.Appearance.Preview.Options.UseFont = True
        Me.TreeList_SegmentosCompetitivos.Appearance.Preview.Options.UseForeColor = True
        Me.TreeList_SegmentosCompetitivos.Appearance.Row.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TreeList_SegmentosCompetitivos.Appearance.Row.BorderColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TreeList_SegmentosCompetitivos.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.TreeList_SegmentosCompetitivos.Appearance.Row.Options.UseBackColor = True
        Me.TreeList_SegmentosCompetitivos.Appearance.Row.Options.UseBorderColor = True
        Me.TreeList_SegmentosCompetitivos.Appearance.Row.Options.UseForeColor = True
        Me.TreeList_SegmentosCompetitivos.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TreeList_SegmentosCompetitivos.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TreeList_SegmentosCompetitivos.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.TreeList_SegmentosCompetitivos.Appearance.SelectedRow.Options.UseBackColor = True
        Me.TreeList_SegmentosCompetitivos.Appearance.SelectedRow.Options.UseFont = True
        Me.TreeList_SegmentosCompetitivos.Appearance.SelectedRow.Options.UseForeColor = True
        Me.TreeList_SegmentosCompetitivos.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.TreeList_SegmentosCompetitivos.Appearance.VertLine.Options.UseBackColor = True
        Me.TreeList_SegmentosCompetitivos.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.colCOD_SEG, Me.colDESC_COMPLETASEGMENTOPRODUCTO, Me.colLINEA, Me.colTIPO})
        Me.TreeList_SegmentosCompetitivos.ColumnsImageList = Me.ImageCollection_FuerzaVentasIconos
        Me.TreeList_SegmentosCompetitivos.Cursor = System.Windows.Forms.Cursors.Default
        Me.TreeList_SegmentosCompetitivos.DataSource = Me.VAPPJERARQUIASEGMENTOSCOMPETITIVOSBindingSource
        Me.TreeList_SegmentosCompetitivos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeList_SegmentosCompetitivos.ImageIndexFieldName = ""
        Me.TreeList_SegmentosCompetitivos.KeyFieldName = "DESC_COMPLETASEGMENTOPRODUCTO"
        Me.TreeList_SegmentosCompetitivos.Location = New System.Drawing.Point(0, 0)
        Me.TreeList_SegmentosCompetitivos.Name = "TreeList_SegmentosCompetitivos"
        Me.TreeList_SegmentosCompetitivos.OptionsBehavior.PopulateServiceColumns = True
        Me.TreeList_SegmentosCompetitivos.OptionsSelection.MultiSelect = True
        Me.TreeList_SegmentosCompetitivos.OptionsView.EnableAppearanceEvenRow = True
        Me.TreeList_SegmentosCompetitivos.OptionsView.EnableAppearanceOddRow = True
        Me.TreeList_SegmentosCompetitivos.OptionsView.ShowIndicator = False
        Me.TreeList_SegmentosCompetitivos.ParentFieldName = "LINEA"
        Me.TreeList_SegmentosCompetitivos.SelectImageList = Me.ImageCollection_FuerzaVentasIconos
        Me.TreeList_SegmentosCompetitivos.ShowButtonMode = DevExpress.XtraTreeList.ShowButtonModeEnum.ShowForFocusedRow
        Me.TreeList_SegmentosCompetitivos.Size = New System.Drawing.Size(338, 571)
        Me.TreeList_SegmentosCompetitivos.StateImageList = Me.ImageCollection_FuerzaVentasIconos
        Me.TreeList_SegmentosCompetitivos.TabIndex = 9
        '
        'colCOD_SEG
        '
        Me.colCOD_SEG.FieldName = "COD_SEG"
        Me.colCOD_SEG.Format.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCOD_SEG.Name = "colCOD_SEG"
        Me.colCOD_SEG.Width = 96
        '
        'colDESC_COMPLETASEGMENTOPRODUCTO
        '
        Me.colDESC_COMPLETASEGMENTOPRODUCTO.Caption = "Estructura Segmentos Competitivos"
        Me.colDESC_COMPLETASEGMENTOPRODUCTO.FieldName = "DESC_COMPLETASEGMENTOPRODUCTO"
        Me.colDESC_COMPLETASEGMENTOPRODUCTO.MinWidth = 71
        Me.colDESC_COMPLETASEGMENTOPRODUCTO.Name = "colDESC_COMPLETASEGMENTOPRODUCTO"
        Me.colDESC_COMPLETASEGMENTOPRODUCTO.Visible = True
        Me.colDESC_COMPLETASEGMENTOPRODUCTO.VisibleIndex = 0
        Me.colDESC_COMPLETASEGMENTOPRODUCTO.Width = 189
        '
        'colLINEA
        '
        Me.colLINEA.Caption = "Línea"
        Me.colLINEA.FieldName = "LINEA"
        Me.colLINEA.Name = "colLINEA"
        Me.colLINEA.Width = 97
        '
        'colTIPO
        '
        Me.colTIPO.FieldName = "TIPO"
        Me.colTIPO.Name = "colTIPO"
        Me.colTIPO.Width = 64
        '
        'VAPPJERARQUIASEGMENTOSCOMPETITIVOSBindingSource
        '
        Me.VAPPJERARQUIASEGMENTOSCOMPETITIVOSBindingSource.DataMember = "VAPP_JERARQUIASEGMENTOSCOMPETITIVOS"
        Me.VAPPJERARQUIASEGMENTOSCOMPETITIVOSBindingSource.DataSource = Me.DS_VAPP_JERARQUIASEGMENTOSCOMPETITIVOS
        '
        'DS_VAPP_JERARQUIASEGMENTOSCOMPETITIVOS
        '
        Me.DS_VAPP_JERARQUIASEGMENTOSCOMPETITIVOS.DataSetName = "DS_VAPP_JERARQUIASEGMENTOSCOMPETITIVOS"
        Me.DS_VAPP_JERARQUIASEGMENTOSCOMPETITIVOS.EnforceConstraints = False
        Me.DS_VAPP_JERARQUIASEGMENTOSCOMPETITIVOS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'V_PanelFuerzaVentasTableAdapter
        '
        Me.V_PanelFuerzaVentasTableAdapter.ClearBeforeFill = True
        '
        'VAPP_JERARQUIASEGMENTOSCOMPETITIVOSTableAdapter
        '
        Me.VAPP_JERARQUIASEGMENTOSCOMPETITIVOSTableAdapter.ClearBeforeFill = True
        '
        'TreeList_EstructuraGeograficaPoblaciones
        '
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.Empty.BackColor2 = System.Drawing.Color.White
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.Empty.Options.UseBackColor = True
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.EvenRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.EvenRow.Options.UseBackColor = True
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.EvenRow.Options.UseBorderColor = True
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.EvenRow.Options.UseForeColor = True
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.FocusedCell.Options.UseForeColor = True
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.FocusedRow.Options.UseBackColor = True
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.FocusedRow.Options.UseFont = True
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.FooterPanel.Options.UseBackColor = True
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.FooterPanel.Options.UseForeColor = True
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.GroupButton.Options.UseBackColor = True
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.GroupButton.Options.UseBorderColor = True
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.GroupFooter.Options.UseBackColor = True
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.GroupFooter.Options.UseForeColor = True
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.HideSelectionRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.HideSelectionRow.Options.UseBorderColor = True
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.HorzLine.Options.UseBackColor = True
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.OddRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.OddRow.Options.UseBackColor = True
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.OddRow.Options.UseBorderColor = True
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.OddRow.Options.UseForeColor = True
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.Preview.BorderColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.Preview.Font = New System.Drawing.Font("Verdana", 7.5!)
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.Preview.Options.UseBackColor = True
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.Preview.Options.UseBorderColor = True
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.Preview.Options.UseFont = True
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.Preview.Options.UseForeColor = True
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.Row.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.Row.BorderColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.Row.Options.UseBackColor = True
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.Row.Options.UseBorderColor = True
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.Row.Options.UseForeColor = True
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.SelectedRow.Options.UseBackColor = True
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.SelectedRow.Options.UseFont = True
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.SelectedRow.Options.UseForeColor = True
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.TreeList_EstructuraGeograficaPoblaciones.Appearance.VertLine.Options.UseBackColor = True
        Me.TreeList_EstructuraGeograficaPoblaciones.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.TreeList_EstructuraGeograficaPoblacion})
        Me.TreeList_EstructuraGeograficaPoblaciones.ColumnsImageList = Me.ImageCollection_FuerzaVentasIconos
        Me.TreeList_EstructuraGeograficaPoblaciones.Cursor = System.Windows.Forms.Cursors.Default
        Me.TreeList_EstructuraGeograficaPoblaciones.DataSource = Me.VAPPJERARQUIAGEOGRAFICABindingSource1
        Me.TreeList_EstructuraGeograficaPoblaciones.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeList_EstructuraGeograficaPoblaciones.ImageIndexFieldName = ""
        Me.TreeList_EstructuraGeograficaPoblaciones.KeyFieldName = "POBLACIONHIJA"
        Me.TreeList_EstructuraGeograficaPoblaciones.Location = New System.Drawing.Point(0, 0)
        Me.TreeList_EstructuraGeograficaPoblaciones.Name = "TreeList_EstructuraGeograficaPoblaciones"
        Me.TreeList_EstructuraGeograficaPoblaciones.OptionsBehavior.PopulateServiceColumns = True
        Me.TreeList_EstructuraGeograficaPoblaciones.OptionsSelection.MultiSelect = True
        Me.TreeList_EstructuraGeograficaPoblaciones.OptionsView.EnableAppearanceEvenRow = True
        Me.TreeList_EstructuraGeograficaPoblaciones.OptionsView.EnableAppearanceOddRow = True
        Me.TreeList_EstructuraGeograficaPoblaciones.OptionsView.ShowIndicator = False
        Me.TreeList_EstructuraGeograficaPoblaciones.ParentFieldName = "POBLACIONPADRE"
        Me.TreeList_EstructuraGeograficaPoblaciones.SelectImageList = Me.ImageCollection_FuerzaVentasIconos
        Me.TreeList_EstructuraGeograficaPoblaciones.ShowButtonMode = DevExpress.XtraTreeList.ShowButtonModeEnum.ShowForFocusedRow
        Me.TreeList_EstructuraGeograficaPoblaciones.Size = New System.Drawing.Size(419, 571)
        Me.TreeList_EstructuraGeograficaPoblaciones.StateImageList = Me.ImageCollection_FuerzaVentasIconos
        Me.TreeList_EstructuraGeograficaPoblaciones.TabIndex = 11
        '
        'TreeList_EstructuraGeograficaPoblacion
        '
        Me.TreeList_EstructuraGeograficaPoblacion.Caption = "Estructura Geográfica País"
        Me.TreeList_EstructuraGeograficaPoblacion.FieldName = "POBLACIONHIJA"
        Me.TreeList_EstructuraGeograficaPoblacion.MinWidth = 52
        Me.TreeList_EstructuraGeograficaPoblacion.Name = "TreeList_EstructuraGeograficaPoblacion"
        Me.TreeList_EstructuraGeograficaPoblacion.OptionsColumn.AllowEdit = False
        Me.TreeList_EstructuraGeograficaPoblacion.OptionsColumn.ReadOnly = True
        Me.TreeList_EstructuraGeograficaPoblacion.SortOrder = System.Windows.Forms.SortOrder.Ascending
        Me.TreeList_EstructuraGeograficaPoblacion.Visible = True
        Me.TreeList_EstructuraGeograficaPoblacion.VisibleIndex = 0
        Me.TreeList_EstructuraGeograficaPoblacion.Width = 88
        '
        'VAPPJERARQUIAGEOGRAFICABindingSource1
        '
        Me.VAPPJERARQUIAGEOGRAFICABindingSource1.DataMember = "VAPP_JERARQUIAGEOGRAFICA"
        Me.VAPPJERARQUIAGEOGRAFICABindingSource1.DataSource = Me.DS_VAPP_JERARQUIAGEOGRAFICA
        '
        'DS_VAPP_JERARQUIAGEOGRAFICA
        '
        Me.DS_VAPP_JERARQUIAGEOGRAFICA.DataSetName = "DS_VAPP_JERARQUIAGEOGRAFICA"
        Me.DS_VAPP_JERARQUIAGEOGRAFICA.EnforceConstraints = False
        Me.DS_VAPP_JERARQUIAGEOGRAFICA.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VAPPJERARQUIAFECHASEJECUCIONBindingSource
        '
        Me.VAPPJERARQUIAFECHASEJECUCIONBindingSource.DataMember = "VAPP_JERARQUIAFECHASEJECUCION"
        Me.VAPPJERARQUIAFECHASEJECUCIONBindingSource.DataSource = Me.DS_VAPPJERARQUIAFECHASEJECUCION
        '
        'DS_VAPPJERARQUIAFECHASEJECUCION
        '
        Me.DS_VAPPJERARQUIAFECHASEJECUCION.DataSetName = "DS_VAPPJERARQUIAFECHASEJECUCION"
        Me.DS_VAPPJERARQUIAFECHASEJECUCION.EnforceConstraints = False
        Me.DS_VAPPJERARQUIAFECHASEJECUCION.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VAPP_JERARQUIAFECHASEJECUCIONTableAdapter
        '
        Me.VAPP_JERARQUIAFECHASEJECUCIONTableAdapter.ClearBeforeFill = True
        '
        'RepositoryItemDateEditMes
        '
        Me.RepositoryItemDateEditMes.AutoHeight = False
        Me.RepositoryItemDateEditMes.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEditMes.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.RepositoryItemDateEditMes.DisplayFormat.FormatString = "MMMM yyyy"
        Me.RepositoryItemDateEditMes.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.RepositoryItemDateEditMes.EditFormat.FormatString = "MMMM yyyy"
        Me.RepositoryItemDateEditMes.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.RepositoryItemDateEditMes.Mask.EditMask = "MMMM yyyy"
        Me.RepositoryItemDateEditMes.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Custom
        Me.RepositoryItemDateEditMes.Name = "RepositoryItemDateEditMes"
        '
        'TreeListColumn3
        '
        Me.TreeListColumn3.Caption = "Fecha ejecuciones procesos"
        Me.TreeListColumn3.FieldName = "FECHAHIJA"
        Me.TreeListColumn3.Format.FormatString = "MMMM yyyy"
        Me.TreeListColumn3.Format.FormatType = DevExpress.Utils.FormatType.Custom
        Me.TreeListColumn3.MinWidth = 71
        Me.TreeListColumn3.Name = "TreeListColumn3"
        Me.TreeListColumn3.OptionsColumn.AllowEdit = False
        Me.TreeListColumn3.OptionsColumn.ReadOnly = True
        Me.TreeListColumn3.SortOrder = System.Windows.Forms.SortOrder.Descending
        Me.TreeListColumn3.Visible = True
        Me.TreeListColumn3.VisibleIndex = 0
        Me.TreeListColumn3.Width = 277
        '
        'TreeList_FechasEjecucionesProcesos
        '
        Me.TreeList_FechasEjecucionesProcesos.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TreeList_FechasEjecucionesProcesos.Appearance.Empty.BackColor2 = System.Drawing.Color.White
        Me.TreeList_FechasEjecucionesProcesos.Appearance.Empty.Options.UseBackColor = True
        Me.TreeList_FechasEjecucionesProcesos.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.TreeList_FechasEjecucionesProcesos.Appearance.EvenRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.TreeList_FechasEjecucionesProcesos.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.TreeList_FechasEjecucionesProcesos.Appearance.EvenRow.Options.UseBackColor = True
        Me.TreeList_FechasEjecucionesProcesos.Appearance.EvenRow.Options.UseBorderColor = True
        Me.TreeList_FechasEjecucionesProcesos.Appearance.EvenRow.Options.UseForeColor = True
        Me.TreeList_FechasEjecucionesProcesos.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.TreeList_FechasEjecucionesProcesos.Appearance.FocusedCell.Options.UseForeColor = True
        Me.TreeList_FechasEjecucionesProcesos.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TreeList_FechasEjecucionesProcesos.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TreeList_FechasEjecucionesProcesos.Appearance.FocusedRow.Options.UseBackColor = True
        Me.TreeList_FechasEjecucionesProcesos.Appearance.FocusedRow.Options.UseFont = True
        Me.TreeList_FechasEjecucionesProcesos.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.TreeList_FechasEjecucionesProcesos.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.TreeList_FechasEjecucionesProcesos.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.TreeList_FechasEjecucionesProcesos.Appearance.FooterPanel.Options.UseBackColor = True
        Me.TreeList_FechasEjecucionesProcesos.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.TreeList_FechasEjecucionesProcesos.Appearance.FooterPanel.Options.UseForeColor = True
        Me.TreeList_FechasEjecucionesProcesos.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.TreeList_FechasEjecucionesProcesos.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.TreeList_FechasEjecucionesProcesos.Appearance.GroupButton.Options.UseBackColor = True
        Me.TreeList_FechasEjecucionesProcesos.Appearance.GroupButton.Options.UseBorderColor = True
        Me.TreeList_FechasEjecucionesProcesos.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.TreeList_FechasEjecucionesProcesos.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.TreeList_FechasEjecucionesProcesos.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.TreeList_FechasEjecucionesProcesos.Appearance.GroupFooter.Options.UseBackColor = True
        Me.TreeList_FechasEjecucionesProcesos.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.TreeList_FechasEjecucionesProcesos.Appearance.GroupFooter.Options.UseForeColor = True
        Me.TreeList_FechasEjecucionesProcesos.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.TreeList_FechasEjecucionesProcesos.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.TreeList_FechasEjecucionesProcesos.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.TreeList_FechasEjecucionesProcesos.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.TreeList_FechasEjecucionesProcesos.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.TreeList_FechasEjecucionesProcesos.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.TreeList_FechasEjecucionesProcesos.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.TreeList_FechasEjecucionesProcesos.Appearance.HideSelectionRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.TreeList_FechasEjecucionesProcesos.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.TreeList_FechasEjecucionesProcesos.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.TreeList_FechasEjecucionesProcesos.Appearance.HideSelectionRow.Options.UseBorderColor = True
        Me.TreeList_FechasEjecucionesProcesos.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.TreeList_FechasEjecucionesProcesos.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.TreeList_FechasEjecucionesProcesos.Appearance.HorzLine.Options.UseBackColor = True
        Me.TreeList_FechasEjecucionesProcesos.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TreeList_FechasEjecucionesProcesos.Appearance.OddRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TreeList_FechasEjecucionesProcesos.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.TreeList_FechasEjecucionesProcesos.Appearance.OddRow.Options.UseBackColor = True
        Me.TreeList_FechasEjecucionesProcesos.Appearance.OddRow.Options.UseBorderColor = True
        Me.TreeList_FechasEjecucionesProcesos.Appearance.OddRow.Options.UseForeColor = True
        Me.TreeList_FechasEjecucionesProcesos.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TreeList_FechasEjecucionesProcesos.Appearance.Preview.BorderColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TreeList_FechasEjecucionesProcesos.Appearance.Preview.Font = New System.Drawing.Font("Verdana", 7.5!)
        Me.TreeList_FechasEjecucionesProcesos.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.TreeList_FechasEjecucionesProcesos.Appearance.Preview.Options.UseBackColor = True
        Me.TreeList_FechasEjecucionesProcesos.Appearance.Preview.Options.UseBorderColor = True
        Me.TreeList_FechasEjecucionesProcesos.Appearance.Preview.Options.UseFont = True
        Me.TreeList_FechasEjecucionesProcesos.Appearance.Preview.Options.UseForeColor = True
        Me.TreeList_FechasEjecucionesProcesos.Appearance.Row.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TreeList_FechasEjecucionesProcesos.Appearance.Row.BorderColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TreeList_FechasEjecucionesProcesos.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.TreeList_FechasEjecucionesProcesos.Appearance.Row.Options.UseBackColor = True
        Me.TreeList_FechasEjecucionesProcesos.Appearance.Row.Options.UseBorderColor = True
        Me.TreeList_FechasEjecucionesProcesos.Appearance.Row.Options.UseForeColor = True
        Me.TreeList_FechasEjecucionesProcesos.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TreeList_FechasEjecucionesProcesos.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TreeList_FechasEjecucionesProcesos.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.TreeList_FechasEjecucionesProcesos.Appearance.SelectedRow.Options.UseBackColor = True
        Me.TreeList_FechasEjecucionesProcesos.Appearance.SelectedRow.Options.UseFont = True
        Me.TreeList_FechasEjecucionesProcesos.Appearance.SelectedRow.Options.UseForeColor = True
        Me.TreeList_FechasEjecucionesProcesos.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.TreeList_FechasEjecucionesProcesos.Appearance.VertLine.Options.UseBackColor = True
        Me.TreeList_FechasEjecucionesProcesos.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.TreeListColumn3})
        Me.TreeList_FechasEjecucionesProcesos.ColumnsImageList = Me.ImageCollection_FuerzaVentasIconos
        Me.TreeList_FechasEjecucionesProcesos.Cursor = System.Windows.Forms.Cursors.Default
        Me.TreeList_FechasEjecucionesProcesos.DataSource = Me.VAPPJERARQUIAFECHASEJECUCIONBindingSource
        Me.TreeList_FechasEjecucionesProcesos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeList_FechasEjecucionesProcesos.ImageIndexFieldName = ""
        Me.TreeList_FechasEjecucionesProcesos.KeyFieldName = "FECHAHIJA"
        Me.TreeList_FechasEjecucionesProcesos.Location = New System.Drawing.Point(0, 0)
        Me.TreeList_FechasEjecucionesProcesos.Name = "TreeList_FechasEjecucionesProcesos"
        Me.TreeList_FechasEjecucionesProcesos.OptionsBehavior.PopulateServiceColumns = True
        Me.TreeList_FechasEjecucionesProcesos.OptionsSelection.MultiSelect = True
        Me.TreeList_FechasEjecucionesProcesos.OptionsView.EnableAppearanceEvenRow = True
        Me.TreeList_FechasEjecucionesProcesos.OptionsView.EnableAppearanceOddRow = True
        Me.TreeList_FechasEjecucionesProcesos.OptionsView.ShowIndicator = False
        Me.TreeList_FechasEjecucionesProcesos.ParentFieldName = ""
        Me.TreeList_FechasEjecucionesProcesos.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemDateEditMes})
        Me.TreeList_FechasEjecucionesProcesos.SelectImageList = Me.ImageCollection_FuerzaVentasIconos
        Me.TreeList_FechasEjecucionesProcesos.ShowButtonMode = DevExpress.XtraTreeList.ShowButtonModeEnum.ShowForFocusedRow
        Me.TreeList_FechasEjecucionesProcesos.Size = New System.Drawing.Size(272, 291)
        Me.TreeList_FechasEjecucionesProcesos.StateImageList = Me.ImageCollection_FuerzaVentasIconos
        Me.TreeList_FechasEjecucionesProcesos.TabIndex = 12
        '
        'ToolTipController1
        '
        Me.ToolTipController1.ToolTipType = DevExpress.Utils.ToolTipType.SuperTip
        '
        'TreeList_EstructuraFuerzaVentas
        '
        Me.TreeList_EstructuraFuerzaVentas.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TreeList_EstructuraFuerzaVentas.Appearance.Empty.BackColor2 = System.Drawing.Color.White
        Me.TreeList_EstructuraFuerzaVentas.Appearance.Empty.Options.UseBackColor = True
        Me.TreeList_EstructuraFuerzaVentas.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.TreeList_EstructuraFuerzaVentas.Appearance.EvenRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.TreeList_EstructuraFuerzaVentas.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.TreeList_EstructuraFuerzaVentas.Appearance.EvenRow.Options.UseBackColor = True
        Me.TreeList_EstructuraFuerzaVentas.Appearance.EvenRow.Options.UseBorderColor = True
        Me.TreeList_EstructuraFuerzaVentas.Appearance.EvenRow.Options.UseForeColor = True
        Me.TreeList_EstructuraFuerzaVentas.Appearance.FocusedCell.BackColor = System.Drawing.Color.White
        Me.TreeList_EstructuraFuerzaVentas.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.TreeList_EstructuraFuerzaVentas.Appearance.FocusedCell.Options.UseBackColor = True
        Me.TreeList_EstructuraFuerzaVentas.Appearance.FocusedCell.Options.UseForeColor = True
        Me.TreeList_EstructuraFuerzaVentas.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.TreeList_EstructuraFuerzaVentas.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.TreeList_EstructuraFuerzaVentas.Appearance.FocusedRow.Options.UseBackColor = True
        Me.TreeList_EstructuraFuerzaVentas.Appearance.FocusedRow.Options.UseForeColor = True
        Me.TreeList_EstructuraFuerzaVentas.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.TreeList_EstructuraFuerzaVentas.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.TreeList_EstructuraFuerzaVentas.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.TreeList_EstructuraFuerzaVentas.Appearance.FooterPanel.Options.UseBackColor = True
        Me.TreeList_EstructuraFuerzaVentas.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.TreeList_EstructuraFuerzaVentas.Appearance.FooterPanel.Options.UseForeColor = True
        Me.TreeList_EstructuraFuerzaVentas.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.TreeList_EstructuraFuerzaVentas.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.TreeList_EstructuraFuerzaVentas.Appearance.GroupButton.Options.UseBackColor = True
        Me.TreeList_EstructuraFuerzaVentas.Appearance.GroupButton.Options.UseBorderColor = True
        Me.TreeList_EstructuraFuerzaVentas.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.TreeList_EstructuraFuerzaVentas.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.TreeList_EstructuraFuerzaVentas.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.TreeList_EstructuraFuerzaVentas.Appearance.GroupFooter.Options.UseBackColor = True
        Me.TreeList_EstructuraFuerzaVentas.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.TreeList_EstructuraFuerzaVentas.Appearance.GroupFooter.Options.UseForeColor = True
        Me.TreeList_EstructuraFuerzaVentas.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.TreeList_EstructuraFuerzaVentas.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.TreeList_EstructuraFuerzaVentas.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.TreeList_EstructuraFuerzaVentas.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.TreeList_EstructuraFuerzaVentas.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.TreeList_EstructuraFuerzaVentas.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.TreeList_EstructuraFuerzaVentas.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.TreeList_EstructuraFuerzaVentas.Appearance.HideSelectionRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.TreeList_EstructuraFuerzaVentas.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.TreeList_EstructuraFuerzaVentas.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.TreeList_EstructuraFuerzaVentas.Appearance.HideSelectionRow.Options.UseBorderColor = True
        Me.TreeList_EstructuraFuerzaVentas.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.TreeList_EstructuraFuerzaVentas.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.TreeList_EstructuraFuerzaVentas.Appearance.HorzLine.Options.UseBackColor = True
        Me.TreeList_EstructuraFuerzaVentas.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TreeList_EstructuraFuerzaVentas.Appearance.OddRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TreeList_EstructuraFuerzaVentas.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.TreeList_EstructuraFuerzaVentas.Appearance.OddRow.Options.UseBackColor = True
        Me.TreeList_EstructuraFuerzaVentas.Appearance.OddRow.Options.UseBorderColor = True
        Me.TreeList_EstructuraFuerzaVentas.Appearance.OddRow.Options.UseForeColor = True
        Me.TreeList_EstructuraFuerzaVentas.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TreeList_EstructuraFuerzaVentas.Appearance.Preview.BorderColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TreeList_EstructuraFuerzaVentas.Appearance.Preview.Font = New System.Drawing.Font("Verdana", 7.5!)
        Me.TreeList_EstructuraFuerzaVentas.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.TreeList_EstructuraFuerzaVentas.Appearance.Preview.Options.UseBackColor = True
        Me.TreeList_EstructuraFuerzaVentas.Appearance.Preview.Options.UseBorderColor = True
        Me.TreeList_EstructuraFuerzaVentas.Appearance.Preview.Options.UseFont = True
        Me.TreeList_EstructuraFuerzaVentas.Appearance.Preview.Options.UseForeColor = True
        Me.TreeList_EstructuraFuerzaVentas.Appearance.Row.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TreeList_EstructuraFuerzaVentas.Appearance.Row.BorderColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TreeList_EstructuraFuerzaVentas.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.TreeList_EstructuraFuerzaVentas.Appearance.Row.Options.UseBackColor = True
        Me.TreeList_EstructuraFuerzaVentas.Appearance.Row.Options.UseBorderColor = True
        Me.TreeList_EstructuraFuerzaVentas.Appearance.Row.Options.UseForeColor = True
        Me.TreeList_EstructuraFuerzaVentas.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TreeList_EstructuraFuerzaVentas.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.TreeList_EstructuraFuerzaVentas.Appearance.SelectedRow.Options.UseBackColor = True
        Me.TreeList_EstructuraFuerzaVentas.Appearance.SelectedRow.Options.UseForeColor = True
        Me.TreeList_EstructuraFuerzaVentas.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.TreeList_EstructuraFuerzaVentas.Appearance.VertLine.Options.UseBackColor = True
        Me.TreeList_EstructuraFuerzaVentas.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.colcolaborador, Me.colcolaboradorfuncion})
        Me.TreeList_EstructuraFuerzaVentas.ColumnsImageList = Me.ImageCollection_FuerzaVentasIconos
        Me.TreeList_EstructuraFuerzaVentas.Cursor = System.Windows.Forms.Cursors.Default
        Me.TreeList_EstructuraFuerzaVentas.DataSource = Me.VPanelFuerzaVentasBindingSource
        Me.TreeList_EstructuraFuerzaVentas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeList_EstructuraFuerzaVentas.ImageIndexFieldName = ""
        Me.TreeList_EstructuraFuerzaVentas.KeyFieldName = "colaborador"
        Me.TreeList_EstructuraFuerzaVentas.Location = New System.Drawing.Point(0, 0)
        Me.TreeList_EstructuraFuerzaVentas.Name = "TreeList_EstructuraFuerzaVentas"
        Me.TreeList_EstructuraFuerzaVentas.OptionsBehavior.PopulateServiceColumns = True
        Me.TreeList_EstructuraFuerzaVentas.OptionsSelection.MultiSelect = True
        Me.TreeList_EstructuraFuerzaVentas.OptionsView.EnableAppearanceEvenRow = True
        Me.TreeList_EstructuraFuerzaVentas.OptionsView.EnableAppearanceOddRow = True
        Me.TreeList_EstructuraFuerzaVentas.OptionsView.ShowIndicator = False
        Me.TreeList_EstructuraFuerzaVentas.ParentFieldName = "supervisor"
        Me.TreeList_EstructuraFuerzaVentas.SelectImageList = Me.ImageCollection_FuerzaVentasIconos
        Me.TreeList_EstructuraFuerzaVentas.ShowButtonMode = DevExpress.XtraTreeList.ShowButtonModeEnum.ShowForFocusedRow
        Me.TreeList_EstructuraFuerzaVentas.Size = New System.Drawing.Size(326, 571)
        Me.TreeList_EstructuraFuerzaVentas.StateImageList = Me.ImageCollection_FuerzaVentasIconos
        Me.TreeList_EstructuraFuerzaVentas.TabIndex = 93
        '
        'colcolaborador
        '
        Me.colcolaborador.Caption = "Estructura equipo FFVV"
        Me.colcolaborador.FieldName = "colaborador"
        Me.colcolaborador.MinWidth = 52
        Me.colcolaborador.Name = "colcolaborador"
        Me.colcolaborador.OptionsColumn.AllowEdit = False
        Me.colcolaborador.OptionsColumn.ReadOnly = True
        Me.colcolaborador.SortOrder = System.Windows.Forms.SortOrder.Ascending
        Me.colcolaborador.Visible = True
        Me.colcolaborador.VisibleIndex = 0
        Me.colcolaborador.Width = 240
        '
        'colcolaboradorfuncion
        '
        Me.colcolaboradorfuncion.Caption = "Función"
        Me.colcolaboradorfuncion.FieldName = "funcion"
        Me.colcolaboradorfuncion.Name = "colcolaboradorfuncion"
        Me.colcolaboradorfuncion.OptionsColumn.AllowEdit = False
        Me.colcolaboradorfuncion.OptionsColumn.ReadOnly = True
        Me.colcolaboradorfuncion.Visible = True
        Me.colcolaboradorfuncion.VisibleIndex = 1
        Me.colcolaboradorfuncion.Width = 154
        '
        'btnFiltroMercado
        '
        Me.btnFiltroMercado.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnFiltroMercado.Appearance.Options.UseBackColor = True
        Me.btnFiltroMercado.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnFiltroMercado.ImageOptions.Image = My.Resources.Resources.Mercado_DDD_68
        Me.btnFiltroMercado.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnFiltroMercado.Location = New System.Drawing.Point(608, 32)
        Me.btnFiltroMercado.Name = "btnFiltroMercado"
        Me.btnFiltroMercado.Size = New System.Drawing.Size(70, 70)
        ToolTipTitleItem1.Appearance.Image = My.Resources.Resources.Mercado_DDD_32
        ToolTipTitleItem1.Appearance.Options.UseImage = True
        ToolTipTitleItem1.ImageOptions.Image = My.Resources.Resources.Mercado_DDD_32
        ToolTipTitleItem1.Text = "Información Mercado de Ventas"
        ToolTipItem1.LeftIndent = 6
        ToolTipTitleItem2.LeftIndent = 6
        ToolTipTitleItem2.Text = "Información de auditoría del Mercado de Ventas"
        SuperToolTip3.Items.Add(ToolTipTitleItem1)
        SuperToolTip3.Items.Add(ToolTipItem1)
        SuperToolTip3.Items.Add(ToolTipTitleItem2)
        Me.btnFiltroMercado.SuperTip = SuperToolTip3
        Me.btnFiltroMercado.TabIndex = 96
        '
        'btnFiltroRX
        '
        Me.btnFiltroRX.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnFiltroRX.Appearance.Options.UseBackColor = True
        Me.btnFiltroRX.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnFiltroRX.ImageOptions.Image = My.Resources.Resources.RX_pastillas_68
        Me.btnFiltroRX.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnFiltroRX.Location = New System.Drawing.Point(749, 32)
        Me.btnFiltroRX.Name = "btnFiltroRX"
        Me.btnFiltroRX.Size = New System.Drawing.Size(70, 70)
        ToolTipTitleItem3.Appearance.Image = My.Resources.Resources.RX_pastillas_32
        ToolTipTitleItem3.Appearance.Options.UseImage = True
        ToolTipTitleItem3.ImageOptions.Image = My.Resources.Resources.RX_pastillas_32
        ToolTipTitleItem3.Text = "Información Mercado Prescriptiv" &
    "o"
        ToolTipItem2.LeftIndent = 6
        ToolTipTitleItem4.LeftIndent = 6
        ToolTipTitleItem4.Text = "Información de auditoría del Mercado Prescriptivo"
        SuperToolTip4.Items.Add(ToolTipTitleItem3)
        SuperToolTip4.Items.Add(ToolTipItem2)
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        Me.btnFiltroRX.SuperTip = SuperToolTip4
        Me.btnFiltroRX.TabIndex = 98
        '
        'btnFiltrosPlanVentasRotacion
        '
        Me.btnFiltrosPlanVentasRotacion.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnFiltrosPlanVentasRotacion.Appearance.Options.UseBackColor = True
        Me.btnFiltrosPlanVentasRotacion.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnFiltrosPlanVentasRotacion.ImageOptions.Image = My.Resources.Resources.PlanVentasRotacion_68
        Me.btnFiltrosPlanVentasRotacion.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnFiltrosPlanVentasRotacion.Location = New System.Drawing.Point(467, 32)
        Me.btnFiltrosPlanVentasRotacion.Name = "btnFiltrosPlanVentasRotacion"
        Me.btnFiltrosPlanVentasRotacion.Size = New System.Drawing.Size(70, 70)
        ToolTipTitleItem5.Appearance.Image = My.Resources.Resources.PlanVentasRotacion_32
        ToolTipTitleItem5.Appearance.Options.UseImage = True
        ToolTipTitleItem5.ImageOptions.Image = My.Resources.Resources.PlanVentasRotacion_32
        ToolTipTitleItem5.Text = "Presupuesto de Ventas / Rotación"
        ToolTipItem3.LeftIndent = 6
        ToolTipTitleItem6.LeftIndent = 6
        ToolTipTitleItem6.Text = "Presupuesto de Ventas(SELLIN) / Rotación(SELLOUT)"
        SuperToolTip5.Items.Add(ToolTipTitleItem5)
        SuperToolTip5.Items.Add(ToolTipItem3)
        SuperToolTip5.Items.Add(ToolTipSeparatorItem1)
        SuperToolTip5.Items.Add(ToolTipTitleItem6)
        Me.btnFiltrosPlanVentasRotacion.SuperTip = SuperToolTip5
        Me.btnFiltrosPlanVentasRotacion.TabIndex = 99
        '
        'btnFiltrosRotacion
        '
        Me.btnFiltrosRotacion.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnFiltrosRotacion.Appearance.Options.UseBackColor = True
        Me.btnFiltrosRotacion.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnFiltrosRotacion.ImageOptions.Image = My.Resources.Resources.SoloRotacion_68
        Me.btnFiltrosRotacion.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnFiltrosRotacion.Location = New System.Drawing.Point(326, 32)
        Me.btnFiltrosRotacion.Name = "btnFiltrosRotacion"
        Me.btnFiltrosRotacion.Size = New System.Drawing.Size(70, 70)
        ToolTipTitleItem7.Appearance.Image = My.Resources.Resources.SoloRotacion_32
        ToolTipTitleItem7.Appearance.Options.UseImage = True
        ToolTipTitleItem7.ImageOptions.Image = My.Resources.Resources.SoloRotacion_32
        ToolTipTitleItem7.Text = "Cubo de Rotación"
        ToolTipItem4.LeftIndent = 6
        ToolTipTitleItem8.LeftIndent = 6
        ToolTipTitleItem8.Text = "Cubo de Información Rotación (Sell OUT)"
        SuperToolTip6.Items.Add(ToolTipTitleItem7)
        SuperToolTip6.Items.Add(ToolTipItem4)
        SuperToolTip6.Items.Add(ToolTipSeparatorItem2)
        SuperToolTip6.Items.Add(ToolTipTitleItem8)
        Me.btnFiltrosRotacion.SuperTip = SuperToolTip6
        Me.btnFiltrosRotacion.TabIndex = 100
        '
        'btnFiltrosVentas
        '
        Me.btnFiltrosVentas.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnFiltrosVentas.Appearance.Options.UseBackColor = True
        Me.btnFiltrosVentas.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnFiltrosVentas.ImageOptions.Image = My.Resources.Resources.SoloVentas_68
        Me.btnFiltrosVentas.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnFiltrosVentas.Location = New System.Drawing.Point(185, 32)
        Me.btnFiltrosVentas.Name = "btnFiltrosVentas"
        Me.btnFiltrosVentas.Size = New System.Drawing.Size(70, 70)
        SuperToolTip7.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem9.Appearance.Image = My.Resources.Resources.SoloVentas_32
        ToolTipTitleItem9.Appearance.Options.UseImage = True
        ToolTipTitleItem9.ImageOptions.Image = My.Resources.Resources.SoloVentas_32
        ToolTipTitleItem9.Text = "Cubo de Ventas"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = resources.GetString("ToolTipItem5.Text")
        ToolTipTitleItem10.LeftIndent = 6
        ToolTipTitleItem10.Text = "Cubo de Información Ventas (Sell IN)"
        SuperToolTip7.Items.Add(ToolTipTitleItem9)
        SuperToolTip7.Items.Add(ToolTipItem5)
        SuperToolTip7.Items.Add(ToolTipSeparatorItem3)
        SuperToolTip7.Items.Add(ToolTipTitleItem10)
        Me.btnFiltrosVentas.SuperTip = SuperToolTip7
        Me.btnFiltrosVentas.TabIndex = 101
        Me.btnFiltrosVentas.ToolTipController = Me.ToolTipController1
        '
        'CheckedComboBoxEditTipoPlanaFiltrar
        '
        Me.CheckedComboBoxEditTipoPlanaFiltrar.EditValue = "TODOS"
        Me.CheckedComboBoxEditTipoPlanaFiltrar.Location = New System.Drawing.Point(233, 101)
        Me.CheckedComboBoxEditTipoPlanaFiltrar.Name = "CheckedComboBoxEditTipoPlanaFiltrar"
        Me.CheckedComboBoxEditTipoPlanaFiltrar.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.CheckedComboBoxEditTipoPlanaFiltrar.Properties.Appearance.Options.UseFont = True
        Me.CheckedComboBoxEditTipoPlanaFiltrar.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CheckedComboBoxEditTipoPlanaFiltrar.Properties.Columns = 3
        Me.CheckedComboBoxEditTipoPlanaFiltrar.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.CheckedComboBoxEditTipoPlanaFiltrar.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("VENTA DIRECTA", "Ventas (Sell In)"), New DevExpress.XtraEditors.Controls.RadioGroupItem("ROTACION", "Rotación (Sell Out)"), New DevExpress.XtraEditors.Controls.RadioGroupItem("TODOS", "Ventas y Rotación")})
        Me.CheckedComboBoxEditTipoPlanaFiltrar.Size = New System.Drawing.Size(626, 18)
        Me.CheckedComboBoxEditTipoPlanaFiltrar.TabIndex = 103
        '
        'CheckEdit_EstructuraFuerzaVentas
        '
        Me.CheckEdit_EstructuraFuerzaVentas.Dock = System.Windows.Forms.DockStyle.Left
        Me.CheckEdit_EstructuraFuerzaVentas.Location = New System.Drawing.Point(0, 0)
        Me.CheckEdit_EstructuraFuerzaVentas.Name = "CheckEdit_EstructuraFuerzaVentas"
        Me.CheckEdit_EstructuraFuerzaVentas.Properties.Caption = "Filtrar por Equipo de Ventas"
        Me.CheckEdit_EstructuraFuerzaVentas.Size = New System.Drawing.Size(157, 20)
        Me.CheckEdit_EstructuraFuerzaVentas.TabIndex = 104
        '
        'CheckEdit_EstructuraGeograficaPoblaciones
        '
        Me.CheckEdit_EstructuraGeograficaPoblaciones.Dock = System.Windows.Forms.DockStyle.Left
        Me.CheckEdit_EstructuraGeograficaPoblaciones.Location = New System.Drawing.Point(0, 0)
        Me.CheckEdit_EstructuraGeograficaPoblaciones.Name = "CheckEdit_EstructuraGeograficaPoblaciones"
        Me.CheckEdit_EstructuraGeograficaPoblaciones.Properties.Caption = "Filtrar por Estructura Geográfic" &
    "a"
        Me.CheckEdit_EstructuraGeograficaPoblaciones.Size = New System.Drawing.Size(179, 20)
        Me.CheckEdit_EstructuraGeograficaPoblaciones.TabIndex = 105
        '
        'CheckEdit_SegmentosCompetitivos
        '
        Me.CheckEdit_SegmentosCompetitivos.Dock = System.Windows.Forms.DockStyle.Left
        Me.CheckEdit_SegmentosCompetitivos.Location = New System.Drawing.Point(0, 0)
        Me.CheckEdit_SegmentosCompetitivos.Name = "CheckEdit_SegmentosCompetitivos"
        Me.CheckEdit_SegmentosCompetitivos.Properties.Caption = "Filtrar por Segmentos Competitiv" &
    "os"
        Me.CheckEdit_SegmentosCompetitivos.Size = New System.Drawing.Size(193, 20)
        Me.CheckEdit_SegmentosCompetitivos.TabIndex = 106
        '
        'VAPP_JERARQUIAGEOGRAFICATableAdapter
        '
        Me.VAPP_JERARQUIAGEOGRAFICATableAdapter.ClearBeforeFill = True
        '
        'btnFiltroPharma360MIX
        '
        Me.btnFiltroPharma360MIX.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnFiltroPharma360MIX.Appearance.Options.UseBackColor = True
        Me.btnFiltroPharma360MIX.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnFiltroPharma360MIX.ImageOptions.Image = My.Resources.Resources.PHARMA360MIX_68
        Me.btnFiltroPharma360MIX.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnFiltroPharma360MIX.Location = New System.Drawing.Point(890, 32)
        Me.btnFiltroPharma360MIX.Name = "btnFiltroPharma360MIX"
        Me.btnFiltroPharma360MIX.Size = New System.Drawing.Size(70, 70)
        ToolTipTitleItem11.Appearance.Image = My.Resources.Resources.PHARMA360MIX_321
        ToolTipTitleItem11.Appearance.Options.UseImage = True
        ToolTipTitleItem11.ImageOptions.Image = My.Resources.Resources.PHARMA360MIX_321
        ToolTipTitleItem11.Text = "Pharma360 Mix"
        ToolTipItem6.LeftIndent = 6
        ToolTipTitleItem12.LeftIndent = 6
        ToolTipTitleItem12.Text = "Información combinada de todas las fuentes de análisis, ventas, rotación, mercado " &
    "y Prescripciones."
        SuperToolTip8.Items.Add(ToolTipTitleItem11)
        SuperToolTip8.Items.Add(ToolTipItem6)
        SuperToolTip8.Items.Add(ToolTipTitleItem12)
        Me.btnFiltroPharma360MIX.SuperTip = SuperToolTip8
        Me.btnFiltroPharma360MIX.TabIndex = 108
        '
        'btnFiltroDashboards
        '
        Me.btnFiltroDashboards.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnFiltroDashboards.Appearance.Options.UseBackColor = True
        Me.btnFiltroDashboards.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnFiltroDashboards.ImageOptions.Image = My.Resources.Resources.TableroControl360_68
        Me.btnFiltroDashboards.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnFiltroDashboards.Location = New System.Drawing.Point(44, 32)
        Me.btnFiltroDashboards.Name = "btnFiltroDashboards"
        Me.btnFiltroDashboards.Size = New System.Drawing.Size(70, 70)
        ToolTipTitleItem13.Appearance.Image = My.Resources.Resources.TableroControl360_32
        ToolTipTitleItem13.Appearance.Options.UseImage = True
        ToolTipTitleItem13.ImageOptions.Image = My.Resources.Resources.TableroControl360_32
        ToolTipTitleItem13.Text = "Dashboards "
        ToolTipItem7.LeftIndent = 6
        ToolTipItem7.Text = "Dashboards" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "En esta sección se observarán D" &
    "ashboards que representan información interactiva de Líneas de productos, Fuerza" &
    "s de Ventas, geográficos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        ToolTipTitleItem14.LeftIndent = 6
        ToolTipTitleItem14.Text = "Dahboards Interactivos históricos"
        SuperToolTip9.Items.Add(ToolTipTitleItem13)
        SuperToolTip9.Items.Add(ToolTipItem7)
        SuperToolTip9.Items.Add(ToolTipTitleItem14)
        Me.btnFiltroDashboards.SuperTip = SuperToolTip9
        Me.btnFiltroDashboards.TabIndex = 109
        '
        'btnmostrarColaboradoresHistoricos
        '
        Me.btnmostrarColaboradoresHistoricos.ImageOptions.Image = My.Resources.Resources.VendedorHistorico
        Me.btnmostrarColaboradoresHistoricos.Location = New System.Drawing.Point(880, -38)
        Me.btnmostrarColaboradoresHistoricos.Name = "btnmostrarColaboradoresHistoricos"
        Me.btnmostrarColaboradoresHistoricos.Size = New System.Drawing.Size(55, 32)
        ToolTipTitleItem15.Appearance.Image = My.Resources.Resources.VendedorHistorico
        ToolTipTitleItem15.Appearance.Options.UseImage = True
        ToolTipTitleItem15.ImageOptions.Image = My.Resources.Resources.VendedorHistorico
        ToolTipTitleItem15.Text = "Cargar todos los Colaboradores"
        ToolTipItem8.LeftIndent = 6
        ToolTipItem8.Text = "Esta opción carga todos los colaboradores históricos de la FFVV. Use esta función," &
    " si desea hacer consultas de representantes del equipo que ya no están en la empr" &
    "esa."
        ToolTipTitleItem16.LeftIndent = 6
        ToolTipTitleItem16.Text = "Histórico de Fuerza de Ventas"
        SuperToolTip10.Items.Add(ToolTipTitleItem15)
        SuperToolTip10.Items.Add(ToolTipItem8)
        SuperToolTip10.Items.Add(ToolTipSeparatorItem4)
        SuperToolTip10.Items.Add(ToolTipTitleItem16)
        Me.btnmostrarColaboradoresHistoricos.SuperTip = SuperToolTip10
        Me.btnmostrarColaboradoresHistoricos.TabIndex = 111
        Me.btnmostrarColaboradoresHistoricos.ToolTipController = Me.ToolTipController1
        '
        'OpcionesComparacionPeriodos
        '
        Me.OpcionesComparacionPeriodos.AllowTouchScroll = True
        Me.OpcionesComparacionPeriodos.CaptionImageOptions.Image = My.Resources.Resources.Calendar_icon
        Me.OpcionesComparacionPeriodos.Controls.Add(Me.LabelControlDetalleSeleccion)
        Me.OpcionesComparacionPeriodos.Controls.Add(Me.RadioGroupOpcionComparacionPeriodo)
        Me.OpcionesComparacionPeriodos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OpcionesComparacionPeriodos.FireScrollEventOnMouseWheel = True
        Me.OpcionesComparacionPeriodos.Location = New System.Drawing.Point(0, 19)
        Me.OpcionesComparacionPeriodos.Name = "OpcionesComparacionPeriodos"
        Me.OpcionesComparacionPeriodos.Size = New System.Drawing.Size(272, 281)
        Me.OpcionesComparacionPeriodos.TabIndex = 114
        Me.OpcionesComparacionPeriodos.Text = "Comparar periodos pre-establecidos:"
        '
        'LabelControlDetalleSeleccion
        '
        Me.LabelControlDetalleSeleccion.Location = New System.Drawing.Point(28, 152)
        Me.LabelControlDetalleSeleccion.Name = "LabelControlDetalleSeleccion"
        Me.LabelControlDetalleSeleccion.Size = New System.Drawing.Size(0, 13)
        Me.LabelControlDetalleSeleccion.TabIndex = 48
        '
        'RadioGroupOpcionComparacionPeriodo
        '
        Me.RadioGroupOpcionComparacionPeriodo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioGroupOpcionComparacionPeriodo.EditValue = "MLY"
        Me.RadioGroupOpcionComparacionPeriodo.Location = New System.Drawing.Point(2, 39)
        Me.RadioGroupOpcionComparacionPeriodo.Name = "RadioGroupOpcionComparacionPeriodo"
        Me.RadioGroupOpcionComparacionPeriodo.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("MAT", "MAT   vs   MAT-1      (Moving annual total)", True, "MAT (Moving annual total)"), New DevExpress.XtraEditors.Controls.RadioGroupItem("YTD", "YTD   vs   YTD-1        (Year to date)", True, "YTD (Year-to-date)    "), New DevExpress.XtraEditors.Controls.RadioGroupItem("QTD", "QTD   vs   QTD-1      (Quarter to date)", True, "QTD (Quarter-to-date)"), New DevExpress.XtraEditors.Controls.RadioGroupItem("TRI", "TRI   vs   TRI Ant      (Trimestre Móvil)", True, "TRI   vs    TRI Ant    (Trimestre Móvil)"), New DevExpress.XtraEditors.Controls.RadioGroupItem("MTD", "MTD   vs   MTD Ant   (Mes actual vs Mes ant)", True, "MTD (Month-to-date)"), New DevExpress.XtraEditors.Controls.RadioGroupItem("MLY", "MTD   vs   MLY          (Mes actual vs Mes año ant)", True, "MES    vs    MLY")})
        Me.RadioGroupOpcionComparacionPeriodo.Size = New System.Drawing.Size(268, 240)
        Me.RadioGroupOpcionComparacionPeriodo.TabIndex = 0
        Me.RadioGroupOpcionComparacionPeriodo.ToolTipController = Me.ToolTipController1
        Me.RadioGroupOpcionComparacionPeriodo.ToolTipTitle = "Periodos"
        '
        'CheckEdit_AgruparCubos
        '
        Me.CheckEdit_AgruparCubos.Dock = System.Windows.Forms.DockStyle.Top
        Me.CheckEdit_AgruparCubos.Location = New System.Drawing.Point(0, 0)
        Me.CheckEdit_AgruparCubos.Name = "CheckEdit_AgruparCubos"
        Me.CheckEdit_AgruparCubos.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.CheckEdit_AgruparCubos.Properties.Appearance.ForeColor = System.Drawing.Color.SteelBlue
        Me.CheckEdit_AgruparCubos.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit_AgruparCubos.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit_AgruparCubos.Properties.Caption = "¿Información será consolidada?"
        Me.CheckEdit_AgruparCubos.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.CheckEdit_AgruparCubos.Size = New System.Drawing.Size(272, 19)
        ToolTipTitleItem17.Text = "Agrupación de consultas a cubos de información." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Consolidada: Información mas desagregada" &
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NO Consolidado: Mayor detalle de información"
        ToolTipItem9.LeftIndent = 6
        ToolTipTitleItem18.LeftIndent = 6
        ToolTipTitleItem18.Text = "No seleccionar esta opción, para obtener la información al mínimo nivel de detall" &
    "e."
        SuperToolTip11.Items.Add(ToolTipTitleItem17)
        SuperToolTip11.Items.Add(ToolTipItem9)
        SuperToolTip11.Items.Add(ToolTipTitleItem18)
        Me.CheckEdit_AgruparCubos.SuperTip = SuperToolTip11
        Me.CheckEdit_AgruparCubos.TabIndex = 115
        Me.CheckEdit_AgruparCubos.Visible = False
        '
        'UserControlSliderDashboardsP360
        '
        Me.UserControlSliderDashboardsP360.Location = New System.Drawing.Point(0, 129)
        Me.UserControlSliderDashboardsP360.Margin = New System.Windows.Forms.Padding(4)
        Me.UserControlSliderDashboardsP360.myNombreDashboardaEjecutar = "Dashboards\dashboardLineas.xml"
        Me.UserControlSliderDashboardsP360.myTipoDashboard = "P360_REPORT"
        Me.UserControlSliderDashboardsP360.myURIDashboardaEjecutar = "ScreenReportesyAnalyticaP360"
        Me.UserControlSliderDashboardsP360.Name = "UserControlSliderDashboardsP360"
        Me.UserControlSliderDashboardsP360.Size = New System.Drawing.Size(1379, 595)
        Me.UserControlSliderDashboardsP360.TabIndex = 118
        '
        'SplitContainerControl_FiltrosPrincipalInferior
        '
        Me.SplitContainerControl_FiltrosPrincipalInferior.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl_FiltrosPrincipalInferior.Horizontal = False
        Me.SplitContainerControl_FiltrosPrincipalInferior.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl_FiltrosPrincipalInferior.Name = "SplitContainerControl_FiltrosPrincipalInferior"
        '
        'SplitContainerControl_FiltrosPrincipalInferior.Panel1
        '
        Me.SplitContainerControl_FiltrosPrincipalInferior.Panel1.Controls.Add(Me.SplitContainerControl_SuperiorModulosIzquierda)
        Me.SplitContainerControl_FiltrosPrincipalInferior.Panel1.Text = "Panel1"
        '
        'SplitContainerControl_FiltrosPrincipalInferior.Panel2
        '
        Me.SplitContainerControl_FiltrosPrincipalInferior.Panel2.Controls.Add(Me.SplitContainerControl_Inferior1_Fechas)
        Me.SplitContainerControl_FiltrosPrincipalInferior.Panel2.Controls.Add(Me.btnmostrarColaboradoresHistoricos)
        Me.SplitContainerControl_FiltrosPrincipalInferior.Panel2.Text = "Panel2"
        Me.SplitContainerControl_FiltrosPrincipalInferior.Size = New System.Drawing.Size(1379, 730)
        Me.SplitContainerControl_FiltrosPrincipalInferior.SplitterPosition = 123
        Me.SplitContainerControl_FiltrosPrincipalInferior.TabIndex = 120
        '
        'SplitContainerControl_SuperiorModulosIzquierda
        '
        Me.SplitContainerControl_SuperiorModulosIzquierda.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl_SuperiorModulosIzquierda.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl_SuperiorModulosIzquierda.Name = "SplitContainerControl_SuperiorModulosIzquierda"
        '
        'SplitContainerControl_SuperiorModulosIzquierda.Panel1
        '
        Me.SplitContainerControl_SuperiorModulosIzquierda.Panel1.Controls.Add(Me.PictureEditLogoEmpresaImplementacion)
        Me.SplitContainerControl_SuperiorModulosIzquierda.Panel1.Text = "Panel1"
        '
        'SplitContainerControl_SuperiorModulosIzquierda.Panel2
        '
        Me.SplitContainerControl_SuperiorModulosIzquierda.Panel2.Controls.Add(Me.SplitContainerControl_SuperiorModulosDerecha)
        Me.SplitContainerControl_SuperiorModulosIzquierda.Panel2.Text = "Panel2"
        Me.SplitContainerControl_SuperiorModulosIzquierda.Size = New System.Drawing.Size(1379, 123)
        Me.SplitContainerControl_SuperiorModulosIzquierda.SplitterPosition = 176
        Me.SplitContainerControl_SuperiorModulosIzquierda.TabIndex = 120
        '
        'SplitContainerControl_SuperiorModulosDerecha
        '
        Me.SplitContainerControl_SuperiorModulosDerecha.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl_SuperiorModulosDerecha.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl_SuperiorModulosDerecha.Name = "SplitContainerControl_SuperiorModulosDerecha"
        '
        'SplitContainerControl_SuperiorModulosDerecha.Panel1
        '
        Me.SplitContainerControl_SuperiorModulosDerecha.Panel1.Controls.Add(Me.GroupControlBotonesAnaliticos)
        Me.SplitContainerControl_SuperiorModulosDerecha.Panel1.Text = "Panel1"
        '
        'SplitContainerControl_SuperiorModulosDerecha.Panel2
        '
        Me.SplitContainerControl_SuperiorModulosDerecha.Panel2.Controls.Add(Me.PictureEditLogoGalteria)
        Me.SplitContainerControl_SuperiorModulosDerecha.Panel2.Text = "Panel2"
        Me.SplitContainerControl_SuperiorModulosDerecha.Size = New System.Drawing.Size(1195, 123)
        Me.SplitContainerControl_SuperiorModulosDerecha.SplitterPosition = 1017
        Me.SplitContainerControl_SuperiorModulosDerecha.TabIndex = 0
        '
        'GroupControlBotonesAnaliticos
        '
        Me.GroupControlBotonesAnaliticos.Controls.Add(Me.btnFiltrosRotacion)
        Me.GroupControlBotonesAnaliticos.Controls.Add(Me.CheckedComboBoxEditTipoPlanaFiltrar)
        Me.GroupControlBotonesAnaliticos.Controls.Add(Me.btnFiltroPharma360MIX)
        Me.GroupControlBotonesAnaliticos.Controls.Add(Me.btnFiltroMercado)
        Me.GroupControlBotonesAnaliticos.Controls.Add(Me.btnFiltrosPlanVentasRotacion)
        Me.GroupControlBotonesAnaliticos.Controls.Add(Me.btnFiltroRX)
        Me.GroupControlBotonesAnaliticos.Controls.Add(Me.btnFiltrosVentas)
        Me.GroupControlBotonesAnaliticos.Controls.Add(Me.btnFiltroDashboards)
        Me.GroupControlBotonesAnaliticos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControlBotonesAnaliticos.Location = New System.Drawing.Point(0, 0)
        Me.GroupControlBotonesAnaliticos.Name = "GroupControlBotonesAnaliticos"
        Me.GroupControlBotonesAnaliticos.Size = New System.Drawing.Size(1017, 123)
        Me.GroupControlBotonesAnaliticos.TabIndex = 0
        Me.GroupControlBotonesAnaliticos.Text = "Cubos de Información y Dashboards P360°"
        '
        'SplitContainerControl_Inferior1_Fechas
        '
        Me.SplitContainerControl_Inferior1_Fechas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl_Inferior1_Fechas.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl_Inferior1_Fechas.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SplitContainerControl_Inferior1_Fechas.Name = "SplitContainerControl_Inferior1_Fechas"
        '
        'SplitContainerControl_Inferior1_Fechas.Panel1
        '
        Me.SplitContainerControl_Inferior1_Fechas.Panel1.Controls.Add(Me.SplitContainerControl4)
        Me.SplitContainerControl_Inferior1_Fechas.Panel1.Text = "Panel1"
        '
        'SplitContainerControl_Inferior1_Fechas.Panel2
        '
        Me.SplitContainerControl_Inferior1_Fechas.Panel2.Controls.Add(Me.SplitContainerControl_Inferior2_Segmentos)
        Me.SplitContainerControl_Inferior1_Fechas.Panel2.Text = "Panel2"
        Me.SplitContainerControl_Inferior1_Fechas.Size = New System.Drawing.Size(1379, 599)
        Me.SplitContainerControl_Inferior1_Fechas.SplitterPosition = 272
        Me.SplitContainerControl_Inferior1_Fechas.TabIndex = 119
        '
        'SplitContainerControl4
        '
        Me.SplitContainerControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl4.Horizontal = False
        Me.SplitContainerControl4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SplitContainerControl4.Name = "SplitContainerControl4"
        '
        'SplitContainerControl4.Panel1
        '
        Me.SplitContainerControl4.Panel1.Controls.Add(Me.TreeList_FechasEjecucionesProcesos)
        Me.SplitContainerControl4.Panel1.Text = "Panel1"
        '
        'SplitContainerControl4.Panel2
        '
        Me.SplitContainerControl4.Panel2.Controls.Add(Me.OpcionesComparacionPeriodos)
        Me.SplitContainerControl4.Panel2.Controls.Add(Me.CheckEdit_AgruparCubos)
        Me.SplitContainerControl4.Panel2.Text = "Panel2"
        Me.SplitContainerControl4.Size = New System.Drawing.Size(272, 599)
        Me.SplitContainerControl4.SplitterPosition = 291
        Me.SplitContainerControl4.TabIndex = 116
        '
        'SplitContainerControl_Inferior2_Segmentos
        '
        Me.SplitContainerControl_Inferior2_Segmentos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl_Inferior2_Segmentos.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl_Inferior2_Segmentos.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SplitContainerControl_Inferior2_Segmentos.Name = "SplitContainerControl_Inferior2_Segmentos"
        '
        'SplitContainerControl_Inferior2_Segmentos.Panel1
        '
        Me.SplitContainerControl_Inferior2_Segmentos.Panel1.Controls.Add(Me.SplitContainerControl6)
        Me.SplitContainerControl_Inferior2_Segmentos.Panel1.Text = "Panel1"
        '
        'SplitContainerControl_Inferior2_Segmentos.Panel2
        '
        Me.SplitContainerControl_Inferior2_Segmentos.Panel2.Controls.Add(Me.SplitContainerControl_Inferior3_EquiposFFVV)
        Me.SplitContainerControl_Inferior2_Segmentos.Panel2.Text = "Panel2"
        Me.SplitContainerControl_Inferior2_Segmentos.Size = New System.Drawing.Size(1099, 599)
        Me.SplitContainerControl_Inferior2_Segmentos.SplitterPosition = 338
        Me.SplitContainerControl_Inferior2_Segmentos.TabIndex = 0
        '
        'SplitContainerControl6
        '
        Me.SplitContainerControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl6.Horizontal = False
        Me.SplitContainerControl6.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SplitContainerControl6.Name = "SplitContainerControl6"
        '
        'SplitContainerControl6.Panel1
        '
        Me.SplitContainerControl6.Panel1.Controls.Add(Me.CheckEdit_SegmentosCompetitivos)
        Me.SplitContainerControl6.Panel1.Text = "Panel1"
        '
        'SplitContainerControl6.Panel2
        '
        Me.SplitContainerControl6.Panel2.Controls.Add(Me.TreeList_SegmentosCompetitivos)
        Me.SplitContainerControl6.Panel2.Text = "Panel2"
        Me.SplitContainerControl6.Size = New System.Drawing.Size(338, 599)
        Me.SplitContainerControl6.SplitterPosition = 20
        Me.SplitContainerControl6.TabIndex = 10
        '
        'SplitContainerControl_Inferior3_EquiposFFVV
        '
        Me.SplitContainerControl_Inferior3_EquiposFFVV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl_Inferior3_EquiposFFVV.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl_Inferior3_EquiposFFVV.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SplitContainerControl_Inferior3_EquiposFFVV.Name = "SplitContainerControl_Inferior3_EquiposFFVV"
        '
        'SplitContainerControl_Inferior3_EquiposFFVV.Panel1
        '
        Me.SplitContainerControl_Inferior3_EquiposFFVV.Panel1.Controls.Add(Me.SplitContainerControl7)
        Me.SplitContainerControl_Inferior3_EquiposFFVV.Panel1.Text = "Panel1"
        '
        'SplitContainerControl_Inferior3_EquiposFFVV.Panel2
        '
        Me.SplitContainerControl_Inferior3_EquiposFFVV.Panel2.Controls.Add(Me.SplitContainerControl8)
        Me.SplitContainerControl_Inferior3_EquiposFFVV.Panel2.Text = "Panel2"
        Me.SplitContainerControl_Inferior3_EquiposFFVV.Size = New System.Drawing.Size(753, 599)
        Me.SplitContainerControl_Inferior3_EquiposFFVV.SplitterPosition = 326
        Me.SplitContainerControl_Inferior3_EquiposFFVV.TabIndex = 94
        '
        'SplitContainerControl7
        '
        Me.SplitContainerControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl7.Horizontal = False
        Me.SplitContainerControl7.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SplitContainerControl7.Name = "SplitContainerControl7"
        '
        'SplitContainerControl7.Panel1
        '
        Me.SplitContainerControl7.Panel1.Controls.Add(Me.CheckEdit_EstructuraFuerzaVentas)
        Me.SplitContainerControl7.Panel1.Text = "Panel1"
        '
        'SplitContainerControl7.Panel2
        '
        Me.SplitContainerControl7.Panel2.Controls.Add(Me.TreeList_EstructuraFuerzaVentas)
        Me.SplitContainerControl7.Panel2.Text = "Panel2"
        Me.SplitContainerControl7.Size = New System.Drawing.Size(326, 599)
        Me.SplitContainerControl7.SplitterPosition = 20
        Me.SplitContainerControl7.TabIndex = 94
        '
        'SplitContainerControl8
        '
        Me.SplitContainerControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl8.Horizontal = False
        Me.SplitContainerControl8.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SplitContainerControl8.Name = "SplitContainerControl8"
        '
        'SplitContainerControl8.Panel1
        '
        Me.SplitContainerControl8.Panel1.Controls.Add(Me.CheckEdit_EstructuraGeograficaPoblaciones)
        Me.SplitContainerControl8.Panel1.Text = "Panel1"
        '
        'SplitContainerControl8.Panel2
        '
        Me.SplitContainerControl8.Panel2.Controls.Add(Me.TreeList_EstructuraGeograficaPoblaciones)
        Me.SplitContainerControl8.Panel2.Text = "Panel2"
        Me.SplitContainerControl8.Size = New System.Drawing.Size(419, 599)
        Me.SplitContainerControl8.SplitterPosition = 20
        Me.SplitContainerControl8.TabIndex = 12
        '
        'PictureEditLogoEmpresaImplementacion
        '
        Me.PictureEditLogoEmpresaImplementacion.EditValue = resources.GetObject("PictureEditLogoEmpresaImplementacion.EditValue")
        Me.PictureEditLogoEmpresaImplementacion.Location = New System.Drawing.Point(11, 34)
        Me.PictureEditLogoEmpresaImplementacion.Name = "PictureEditLogoEmpresaImplementacion"
        Me.PictureEditLogoEmpresaImplementacion.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEditLogoEmpresaImplementacion.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.PictureEditLogoEmpresaImplementacion.Size = New System.Drawing.Size(150, 67)
        Me.PictureEditLogoEmpresaImplementacion.TabIndex = 120
        '
        'PictureEditLogoGalteria
        '
        Me.PictureEditLogoGalteria.EditValue = resources.GetObject("PictureEditLogoGalteria.EditValue")
        Me.PictureEditLogoGalteria.Location = New System.Drawing.Point(10, 34)
        Me.PictureEditLogoGalteria.Name = "PictureEditLogoGalteria"
        Me.PictureEditLogoGalteria.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEditLogoGalteria.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.PictureEditLogoGalteria.Size = New System.Drawing.Size(150, 67)
        Me.PictureEditLogoGalteria.TabIndex = 121
        '
        'UserControlFiltrosGenerales
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.UserControlSliderDashboardsP360)
        Me.Controls.Add(Me.SplitContainerControl_FiltrosPrincipalInferior)
        Me.Name = "UserControlFiltrosGenerales"
        Me.Size = New System.Drawing.Size(1379, 730)
        CType(Me.ImageCollection_FuerzaVentasIconos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VPanelFuerzaVentasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_V_PanelFuerzaVentas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TreeList_SegmentosCompetitivos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VAPPJERARQUIASEGMENTOSCOMPETITIVOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_VAPP_JERARQUIASEGMENTOSCOMPETITIVOS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TreeList_EstructuraGeograficaPoblaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VAPPJERARQUIAGEOGRAFICABindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_VAPP_JERARQUIAGEOGRAFICA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VAPPJERARQUIAFECHASEJECUCIONBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_VAPPJERARQUIAFECHASEJECUCION, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEditMes.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEditMes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TreeList_FechasEjecucionesProcesos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TreeList_EstructuraFuerzaVentas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckedComboBoxEditTipoPlanaFiltrar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit_EstructuraFuerzaVentas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit_EstructuraGeograficaPoblaciones.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit_SegmentosCompetitivos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpcionesComparacionPeriodos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OpcionesComparacionPeriodos.ResumeLayout(False)
        Me.OpcionesComparacionPeriodos.PerformLayout()
        CType(Me.RadioGroupOpcionComparacionPeriodo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit_AgruparCubos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl_FiltrosPrincipalInferior.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl_FiltrosPrincipalInferior.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControl_FiltrosPrincipalInferior.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl_FiltrosPrincipalInferior.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl_FiltrosPrincipalInferior, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl_FiltrosPrincipalInferior.ResumeLayout(False)
        CType(Me.SplitContainerControl_SuperiorModulosIzquierda.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl_SuperiorModulosIzquierda.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControl_SuperiorModulosIzquierda.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl_SuperiorModulosIzquierda.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl_SuperiorModulosIzquierda, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl_SuperiorModulosIzquierda.ResumeLayout(False)
        CType(Me.SplitContainerControl_SuperiorModulosDerecha.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl_SuperiorModulosDerecha.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControl_SuperiorModulosDerecha.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl_SuperiorModulosDerecha.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl_SuperiorModulosDerecha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl_SuperiorModulosDerecha.ResumeLayout(False)
        CType(Me.GroupControlBotonesAnaliticos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlBotonesAnaliticos.ResumeLayout(False)
        CType(Me.SplitContainerControl_Inferior1_Fechas.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl_Inferior1_Fechas.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControl_Inferior1_Fechas.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl_Inferior1_Fechas.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl_Inferior1_Fechas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl_Inferior1_Fechas.ResumeLayout(False)
        CType(Me.SplitContainerControl4.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl4.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControl4.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl4.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl4.ResumeLayout(False)
        CType(Me.SplitContainerControl_Inferior2_Segmentos.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl_Inferior2_Segmentos.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControl_Inferior2_Segmentos.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl_Inferior2_Segmentos.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl_Inferior2_Segmentos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl_Inferior2_Segmentos.ResumeLayout(False)
        CType(Me.SplitContainerControl6.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl6.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControl6.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl6.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl6.ResumeLayout(False)
        CType(Me.SplitContainerControl_Inferior3_EquiposFFVV.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl_Inferior3_EquiposFFVV.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControl_Inferior3_EquiposFFVV.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl_Inferior3_EquiposFFVV.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl_Inferior3_EquiposFFVV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl_Inferior3_EquiposFFVV.ResumeLayout(False)
        CType(Me.SplitContainerControl7.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl7.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControl7.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl7.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl7.ResumeLayout(False)
        CType(Me.SplitContainerControl8.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl8.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControl8.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl8.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl8.ResumeLayout(False)
        CType(Me.PictureEditLogoEmpresaImplementacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEditLogoGalteria.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
