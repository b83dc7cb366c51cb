Partial Class frmGestionPedidos
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleIconSet1 As DevExpress.XtraEditors.FormatConditionRuleIconSet = New DevExpress.XtraEditors.FormatConditionRuleIconSet()
        Dim FormatConditionIconSet1 As DevExpress.XtraEditors.FormatConditionIconSet = New DevExpress.XtraEditors.FormatConditionIconSet()
        Dim FormatConditionIconSetIcon1 As DevExpress.XtraEditors.FormatConditionIconSetIcon = New DevExpress.XtraEditors.FormatConditionIconSetIcon()
        Dim FormatConditionIconSetIcon2 As DevExpress.XtraEditors.FormatConditionIconSetIcon = New DevExpress.XtraEditors.FormatConditionIconSetIcon()
        Dim FormatConditionIconSetIcon3 As DevExpress.XtraEditors.FormatConditionIconSetIcon = New DevExpress.XtraEditors.FormatConditionIconSetIcon()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression1 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule3 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression2 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim DataSourceColumnBinding1 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGestionPedidos))
        Dim DataSourceColumnBinding2 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding3 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding4 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding5 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding6 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding7 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding8 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding9 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding10 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding11 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding12 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding13 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding14 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding15 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding16 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding17 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding18 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding19 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding20 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding21 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding22 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding23 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding24 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding25 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding26 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding27 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding28 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding29 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding30 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding31 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding32 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding33 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding34 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding35 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding36 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding37 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim ExpressionDataBinding1 As DevExpress.XtraPivotGrid.ExpressionDataBinding = New DevExpress.XtraPivotGrid.ExpressionDataBinding()
        Dim DataSourceColumnBinding38 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding39 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim ExpressionDataBinding2 As DevExpress.XtraPivotGrid.ExpressionDataBinding = New DevExpress.XtraPivotGrid.ExpressionDataBinding()
        Dim DataSourceColumnBinding40 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding41 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding42 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding43 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding44 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding45 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding46 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Dim DataSourceColumnBinding47 As DevExpress.XtraPivotGrid.DataSourceColumnBinding = New DevExpress.XtraPivotGrid.DataSourceColumnBinding()
        Me.colpedido_unidades_reales = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colitem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.VREPORTEHISTORICOPEDIDOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_V_REPORTE_HISTORICO_PEDIDOS = New Pharma360.DS_V_REPORTE_HISTORICO_PEDIDOS()
        Me.ToolbarFormManager1 = New DevExpress.XtraBars.ToolbarForm.ToolbarFormManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem3 = New DevExpress.XtraBars.BarSubItem()
        Me.BarDockingMenuItem1 = New DevExpress.XtraBars.BarDockingMenuItem()
        Me.VCABECERAPEDIDOPED0001BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_V_CABECERAPEDIDO_PED0001 = New Pharma360.DS_V_CABECERAPEDIDO_PED0001()
        Me.FluentDesignFormControl1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl()
        Me.BarButtonItemCambiarClave = New DevExpress.XtraBars.BarButtonItem()
        Me.V_REPORTE_HISTORICO_PEDIDOSTableAdapter = New Pharma360.DS_V_REPORTE_HISTORICO_PEDIDOSTableAdapters.V_REPORTE_HISTORICO_PEDIDOSTableAdapter()
        Me.V_CABECERAPEDIDO_PED0001TableAdapter = New Pharma360.DS_V_CABECERAPEDIDO_PED0001TableAdapters.V_CABECERAPEDIDO_PED0001TableAdapter()
        Me.GridSplitContainer1 = New DevExpress.XtraGrid.GridSplitContainer()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridControlDespachoItemsPedido = New DevExpress.XtraGrid.GridControl()
        Me.GridViewGridViewDespachoItemsPedido = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colitem_cod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpedido_unidades_bonificadas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colunidades_reales_despachadas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colunidades_bonificadas_despachadas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsaldo_unidades = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsaldo_bonificaciones = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.INPUTGridColumnNumeroFactura = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.INPUTGridColumnNumeroLote = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.INPUTGridColumnFechaVencimientoLote = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.INPUTGridColumnCantidadUnidadesRealesDespachada = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.INPUTGridColumnCantidadUnidadesBonificadasDespachada = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.INPUTGridColumnObservacionesDespacho = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.INPUTGridColumnFechaDespacho = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colestado_item = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridControlPedidos = New DevExpress.XtraGrid.GridControl()
        Me.GridViewPedidos = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_pedido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfecha_pedido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldespachador = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colestado_pedido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_visitado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcolaborador = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcliente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colciudad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldireccion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colarchivo_evidencia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfecha_propuestaEntrega = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfecha_propuestaPago = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colobservaciones = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltipo_visitado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.RepositoryItemImageComboBox3 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.PivotGridField6 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.SplitContainerControlPrincipal = New DevExpress.XtraEditors.SplitContainerControl()
        Me.PictureEditLogoEmpresaImplementacion = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SplitContainerControlPrincipal_Contenido = New DevExpress.XtraEditors.SplitContainerControl()
        Me.AccordionControl1 = New DevExpress.XtraBars.Navigation.AccordionControl()
        Me.AccordionControlElement1 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.AccordionControlElementPedidosPendientes = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.AccordionControlElementPedidosDespachados = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.AccordionControlElementPedidosParcialmenteDespachados = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.AccordionControlElementPedidosAnulados = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.AccordionControlElementPedidosDevuetos = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.AccordionControlElementTodoslosPedidos = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.AccordionControlSeparator1 = New DevExpress.XtraBars.Navigation.AccordionControlSeparator()
        Me.AccordionControlSeparator3 = New DevExpress.XtraBars.Navigation.AccordionControlSeparator()
        Me.AccordionControlSeparator2 = New DevExpress.XtraBars.Navigation.AccordionControlSeparator()
        Me.AccordionControlElement2 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.AccordionControlElementBusquedaPorItem = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.AccordionControlElementBusquedaPorCliente = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.AccordionControlElementBusquedaPorREP = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.XtraTabControlPrincipalGestionAdministracionyVisualizacionPedidos = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage_AdministracionyGestionPedidos = New DevExpress.XtraTab.XtraTabPage()
        Me.TabFormContentContainer1 = New DevExpress.XtraBars.TabFormContentContainer()
        Me.SplitContainerControlAdministracionGestionPedidos = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SimpleButtonProcesarDespacho = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage_VisualizacionPedidos = New DevExpress.XtraTab.XtraTabPage()
        Me.DocumentViewerVisualizacionPedido = New DevExpress.XtraPrinting.Preview.DocumentViewer()
        Me.XtraTabPage_VisualizacionDespachos = New DevExpress.XtraTab.XtraTabPage()
        Me.DocumentViewerVisualizacionDespachos = New DevExpress.XtraPrinting.Preview.DocumentViewer()
        Me.XtraTabPage_CuboAnaliticoPedidos = New DevExpress.XtraTab.XtraTabPage()
        Me.SplitContainerControlAnaliticaPedidos = New DevExpress.XtraEditors.SplitContainerControl()
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_AnaliticaPedidos = New Pharma360.UserControlRecuperaryGrabarPlantillaCubosInformacion()
        Me.PivotGridControlP360AnaliticaPedidos = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.PivotGridField_fecha_pedido_year = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField_fecha_pedido_quarter = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField_fecha_pedido_month = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField_fecha_pedido_fecha = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField3_fecha_entrega_pedido = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField_despachador_pedido = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField_cod_cliente = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField_tipo_visitado = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField_grupo_cliente = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField_categoria_cliente = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField_cadena_cliente = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField_cliente = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField_cod_colab = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField_colaborador = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField_cod_sup = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField_supervisor = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField_cod_linea = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField_linea = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField_producto = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField_categoria_item = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField_familia_item = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField_item_cod = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField_item = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField_estado_item = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField_marca = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField_distrito = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField_provincia = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField_region = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField_ciudad = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField_poblacion = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField_pedido_unidades_reales = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField_pedido_unidades_bonificadas = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField_pedido_valor_venta_pvf = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField_pedido_valor_venta_pvp = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField_pedido_valor_descuento = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField_pedido_utilidad = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.calcTotalPedidosSolicitados = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField_unidades_reales_despachadas = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField_unidades_bonificadas_despachadas = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.calcTotalPedidosFespachados = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField_saldo_unidades = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField_saldo_bonificaciones = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField_lead_time_pedido = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField_subtotal_pedido_valor_venta_pvf = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField_subtotal_pedido_valor_venta_pvp = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridFieldsubtotal_pedido_valor_descuento = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField_subtotal_pedido_utilidad = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.FluentDesignFormContainer1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormContainer()
        Me.prn_ImpresionInformes = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLinkPivotGridControlP360AnaliticaPedidos = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.VREPORTEHISTORICOPEDIDOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_REPORTE_HISTORICO_PEDIDOS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToolbarFormManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VCABECERAPEDIDOPED0001BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_CABECERAPEDIDO_PED0001, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FluentDesignFormControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridSplitContainer1.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridSplitContainer1.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GridSplitContainer1.SuspendLayout()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlDespachoItemsPedido, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewGridViewDespachoItemsPedido, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlPedidos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewPedidos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlPrincipal.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlPrincipal.Panel1.SuspendLayout()
        CType(Me.SplitContainerControlPrincipal.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlPrincipal.Panel2.SuspendLayout()
        Me.SplitContainerControlPrincipal.SuspendLayout()
        CType(Me.PictureEditLogoEmpresaImplementacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlPrincipal_Contenido, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlPrincipal_Contenido.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlPrincipal_Contenido.Panel1.SuspendLayout()
        CType(Me.SplitContainerControlPrincipal_Contenido.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlPrincipal_Contenido.Panel2.SuspendLayout()
        Me.SplitContainerControlPrincipal_Contenido.SuspendLayout()
        CType(Me.AccordionControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControlPrincipalGestionAdministracionyVisualizacionPedidos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControlPrincipalGestionAdministracionyVisualizacionPedidos.SuspendLayout()
        Me.XtraTabPage_AdministracionyGestionPedidos.SuspendLayout()
        Me.TabFormContentContainer1.SuspendLayout()
        CType(Me.SplitContainerControlAdministracionGestionPedidos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlAdministracionGestionPedidos.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlAdministracionGestionPedidos.Panel1.SuspendLayout()
        CType(Me.SplitContainerControlAdministracionGestionPedidos.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlAdministracionGestionPedidos.Panel2.SuspendLayout()
        Me.SplitContainerControlAdministracionGestionPedidos.SuspendLayout()
        Me.XtraTabPage_VisualizacionPedidos.SuspendLayout()
        Me.XtraTabPage_VisualizacionDespachos.SuspendLayout()
        Me.XtraTabPage_CuboAnaliticoPedidos.SuspendLayout()
        CType(Me.SplitContainerControlAnaliticaPedidos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlAnaliticaPedidos.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlAnaliticaPedidos.Panel1.SuspendLayout()
        CType(Me.SplitContainerControlAnaliticaPedidos.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlAnaliticaPedidos.Panel2.SuspendLayout()
        Me.SplitContainerControlAnaliticaPedidos.SuspendLayout()
        CType(Me.PivotGridControlP360AnaliticaPedidos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FluentDesignFormContainer1.SuspendLayout()
        CType(Me.prn_ImpresionInformes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colpedido_unidades_reales
        '
        Me.colpedido_unidades_reales.Caption = "Items (U) Pedido"
        Me.colpedido_unidades_reales.FieldName = "pedido_unidades_reales"
        Me.colpedido_unidades_reales.Name = "colpedido_unidades_reales"
        Me.colpedido_unidades_reales.OptionsColumn.ReadOnly = True
        Me.colpedido_unidades_reales.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "pedido_unidades_reales", "SUMA={0:#.##}")})
        Me.colpedido_unidades_reales.Visible = True
        Me.colpedido_unidades_reales.VisibleIndex = 2
        '
        'colitem
        '
        Me.colitem.Caption = "Ítem "
        Me.colitem.FieldName = "item"
        Me.colitem.Name = "colitem"
        Me.colitem.OptionsColumn.ReadOnly = True
        Me.colitem.Visible = True
        Me.colitem.VisibleIndex = 1
        '
        'VREPORTEHISTORICOPEDIDOSBindingSource
        '
        Me.VREPORTEHISTORICOPEDIDOSBindingSource.DataMember = "V_REPORTE_HISTORICO_PEDIDOS"
        Me.VREPORTEHISTORICOPEDIDOSBindingSource.DataSource = Me.DS_V_REPORTE_HISTORICO_PEDIDOS
        '
        'DS_V_REPORTE_HISTORICO_PEDIDOS
        '
        Me.DS_V_REPORTE_HISTORICO_PEDIDOS.DataSetName = "DS_V_REPORTE_HISTORICO_PEDIDOS"
        Me.DS_V_REPORTE_HISTORICO_PEDIDOS.EnforceConstraints = False
        Me.DS_V_REPORTE_HISTORICO_PEDIDOS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolbarFormManager1
        '
        Me.ToolbarFormManager1.DockControls.Add(Me.barDockControlTop)
        Me.ToolbarFormManager1.DockControls.Add(Me.barDockControlBottom)
        Me.ToolbarFormManager1.DockControls.Add(Me.barDockControlLeft)
        Me.ToolbarFormManager1.DockControls.Add(Me.barDockControlRight)
        Me.ToolbarFormManager1.Form = Me
        Me.ToolbarFormManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarSubItem1, Me.BarSubItem2, Me.BarSubItem3, Me.BarDockingMenuItem1})
        Me.ToolbarFormManager1.MaxItemId = 4
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 30)
        Me.barDockControlTop.Manager = Me.ToolbarFormManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1631, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 855)
        Me.barDockControlBottom.Manager = Me.ToolbarFormManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1631, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 30)
        Me.barDockControlLeft.Manager = Me.ToolbarFormManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 825)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1631, 30)
        Me.barDockControlRight.Manager = Me.ToolbarFormManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 825)
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "BarSubItem1"
        Me.BarSubItem1.Id = 0
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'BarSubItem2
        '
        Me.BarSubItem2.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarSubItem2.Caption = "BarSubItem2"
        Me.BarSubItem2.Id = 1
        Me.BarSubItem2.Name = "BarSubItem2"
        '
        'BarSubItem3
        '
        Me.BarSubItem3.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarSubItem3.Caption = "BarSubItem3"
        Me.BarSubItem3.Id = 2
        Me.BarSubItem3.Name = "BarSubItem3"
        '
        'BarDockingMenuItem1
        '
        Me.BarDockingMenuItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarDockingMenuItem1.Caption = "BarDockingMenuItem1"
        Me.BarDockingMenuItem1.Id = 3
        Me.BarDockingMenuItem1.Name = "BarDockingMenuItem1"
        '
        'VCABECERAPEDIDOPED0001BindingSource
        '
        Me.VCABECERAPEDIDOPED0001BindingSource.DataMember = "V_CABECERAPEDIDO_PED0001"
        Me.VCABECERAPEDIDOPED0001BindingSource.DataSource = Me.DS_V_CABECERAPEDIDO_PED0001
        '
        'DS_V_CABECERAPEDIDO_PED0001
        '
        Me.DS_V_CABECERAPEDIDO_PED0001.DataSetName = "DS_V_CABECERAPEDIDO_PED0001"
        Me.DS_V_CABECERAPEDIDO_PED0001.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FluentDesignFormControl1
        '
        Me.FluentDesignFormControl1.FluentDesignForm = Me
        Me.FluentDesignFormControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItemCambiarClave})
        Me.FluentDesignFormControl1.Location = New System.Drawing.Point(0, 0)
        Me.FluentDesignFormControl1.Name = "FluentDesignFormControl1"
        Me.FluentDesignFormControl1.Size = New System.Drawing.Size(1631, 30)
        Me.FluentDesignFormControl1.TabIndex = 4
        Me.FluentDesignFormControl1.TabStop = False
        Me.FluentDesignFormControl1.TitleItemLinks.Add(Me.BarButtonItemCambiarClave)
        '
        'BarButtonItemCambiarClave
        '
        Me.BarButtonItemCambiarClave.Caption = "BarButtonItem1"
        Me.BarButtonItemCambiarClave.Id = 0
        Me.BarButtonItemCambiarClave.ImageOptions.Image = CType(resources.GetObject("BarButtonItemCambiarClave.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemCambiarClave.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItemCambiarClave.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItemCambiarClave.Name = "BarButtonItemCambiarClave"
        '
        'V_REPORTE_HISTORICO_PEDIDOSTableAdapter
        '
        Me.V_REPORTE_HISTORICO_PEDIDOSTableAdapter.ClearBeforeFill = True
        '
        'V_CABECERAPEDIDO_PED0001TableAdapter
        '
        Me.V_CABECERAPEDIDO_PED0001TableAdapter.ClearBeforeFill = True
        '
        'GridSplitContainer1
        '
        Me.GridSplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridSplitContainer1.Grid = Nothing
        Me.GridSplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.GridSplitContainer1.Name = "GridSplitContainer1"
        Me.GridSplitContainer1.Size = New System.Drawing.Size(1341, 376)
        Me.GridSplitContainer1.TabIndex = 0
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridControlDespachoItemsPedido
        Me.GridView1.Name = "GridView1"
        '
        'GridControlDespachoItemsPedido
        '
        Me.GridControlDespachoItemsPedido.DataSource = Me.VREPORTEHISTORICOPEDIDOSBindingSource
        Me.GridControlDespachoItemsPedido.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlDespachoItemsPedido.Location = New System.Drawing.Point(0, 0)
        Me.GridControlDespachoItemsPedido.MainView = Me.GridViewGridViewDespachoItemsPedido
        Me.GridControlDespachoItemsPedido.MenuManager = Me.ToolbarFormManager1
        Me.GridControlDespachoItemsPedido.Name = "GridControlDespachoItemsPedido"
        Me.GridControlDespachoItemsPedido.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBox2, Me.RepositoryItemTextEdit1})
        Me.GridControlDespachoItemsPedido.Size = New System.Drawing.Size(1349, 274)
        Me.GridControlDespachoItemsPedido.TabIndex = 1
        Me.GridControlDespachoItemsPedido.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewGridViewDespachoItemsPedido, Me.GridView3, Me.GridView1})
        '
        'GridViewGridViewDespachoItemsPedido
        '
        Me.GridViewGridViewDespachoItemsPedido.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colitem_cod, Me.colitem, Me.colpedido_unidades_reales, Me.colpedido_unidades_bonificadas, Me.colunidades_reales_despachadas, Me.colunidades_bonificadas_despachadas, Me.colsaldo_unidades, Me.colsaldo_bonificaciones, Me.INPUTGridColumnNumeroFactura, Me.INPUTGridColumnNumeroLote, Me.INPUTGridColumnFechaVencimientoLote, Me.INPUTGridColumnCantidadUnidadesRealesDespachada, Me.INPUTGridColumnCantidadUnidadesBonificadasDespachada, Me.INPUTGridColumnObservacionesDespacho, Me.INPUTGridColumnFechaDespacho, Me.colestado_item})
        GridFormatRule1.Column = Me.colpedido_unidades_reales
        GridFormatRule1.ColumnApplyTo = Me.colpedido_unidades_reales
        GridFormatRule1.Enabled = False
        GridFormatRule1.Name = "Format_items_minimos"
        FormatConditionIconSet1.CategoryName = "Símbolos"
        FormatConditionIconSetIcon1.Value = New Decimal(New Integer() {20, 0, 0, 0})
        FormatConditionIconSetIcon1.ValueComparison = DevExpress.XtraEditors.FormatConditionComparisonType.GreaterOrEqual
        FormatConditionIconSetIcon2.Value = New Decimal(New Integer() {20, 0, 0, 0})
        FormatConditionIconSetIcon2.ValueComparison = DevExpress.XtraEditors.FormatConditionComparisonType.GreaterOrEqual
        FormatConditionIconSetIcon3.PredefinedName = "Symbols23_2.png"
        FormatConditionIconSetIcon3.ValueComparison = DevExpress.XtraEditors.FormatConditionComparisonType.GreaterOrEqual
        FormatConditionIconSet1.Icons.Add(FormatConditionIconSetIcon1)
        FormatConditionIconSet1.Icons.Add(FormatConditionIconSetIcon2)
        FormatConditionIconSet1.Icons.Add(FormatConditionIconSetIcon3)
        FormatConditionIconSet1.Name = "Symbols3Uncircled"
        FormatConditionIconSet1.ValueType = DevExpress.XtraEditors.FormatConditionValueType.Automatic
        FormatConditionRuleIconSet1.IconSet = FormatConditionIconSet1
        GridFormatRule1.Rule = FormatConditionRuleIconSet1
        GridFormatRule2.ApplyToRow = True
        GridFormatRule2.Column = Me.colitem
        GridFormatRule2.ColumnApplyTo = Me.colitem
        GridFormatRule2.Name = "Format_muestras_medicas_alerta"
        FormatConditionRuleExpression1.AllowAnimation = DevExpress.Utils.DefaultBoolean.[True]
        FormatConditionRuleExpression1.Appearance.BackColor = System.Drawing.Color.IndianRed
        FormatConditionRuleExpression1.Appearance.ForeColor = System.Drawing.Color.White
        FormatConditionRuleExpression1.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression1.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression1.Expression = "Contains([item], 'muestra') Or Contains([item], 'Muestra')"
        GridFormatRule2.Rule = FormatConditionRuleExpression1
        GridFormatRule3.ApplyToRow = True
        GridFormatRule3.Name = "Format_items_ya_despachados_completamente"
        FormatConditionRuleExpression2.AllowAnimation = DevExpress.Utils.DefaultBoolean.[False]
        FormatConditionRuleExpression2.Appearance.BackColor = System.Drawing.Color.PowderBlue
        FormatConditionRuleExpression2.Appearance.ForeColor = System.Drawing.Color.Black
        FormatConditionRuleExpression2.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression2.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression2.Expression = "[saldo_unidades] = 0 And [saldo_bonificaciones] = 0"
        GridFormatRule3.Rule = FormatConditionRuleExpression2
        Me.GridViewGridViewDespachoItemsPedido.FormatRules.Add(GridFormatRule1)
        Me.GridViewGridViewDespachoItemsPedido.FormatRules.Add(GridFormatRule2)
        Me.GridViewGridViewDespachoItemsPedido.FormatRules.Add(GridFormatRule3)
        Me.GridViewGridViewDespachoItemsPedido.GridControl = Me.GridControlDespachoItemsPedido
        Me.GridViewGridViewDespachoItemsPedido.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "item_cod", Nothing, "(Código Ítem: Qty ítems={0})"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "pedido_unidades_reales", Me.colpedido_unidades_reales, "(Items (U) Pedido: SUMA={0:#.##})"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "pedido_unidades_bonificadas", Me.colpedido_unidades_bonificadas, "(Bonif. (U) Pedido: SUMA={0:#.##})"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "input_cantidad_unidades_reales_despachada", Me.INPUTGridColumnCantidadUnidadesRealesDespachada, "(Unidades reales despachada: SUMA={0:#.##})"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "input_cantidad_unidades_bonificadas_despachada", Me.INPUTGridColumnCantidadUnidadesBonificadasDespachada, "(Unidades bonificadas despachada: SUMA={0:#.##})")})
        Me.GridViewGridViewDespachoItemsPedido.Name = "GridViewGridViewDespachoItemsPedido"
        Me.GridViewGridViewDespachoItemsPedido.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
        Me.GridViewGridViewDespachoItemsPedido.OptionsView.ShowFooter = True
        Me.GridViewGridViewDespachoItemsPedido.OptionsView.ShowGroupedColumns = True
        '
        'colitem_cod
        '
        Me.colitem_cod.Caption = "Código Ítem"
        Me.colitem_cod.FieldName = "item_cod"
        Me.colitem_cod.Name = "colitem_cod"
        Me.colitem_cod.OptionsColumn.ReadOnly = True
        Me.colitem_cod.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "item_cod", "Items: {0}")})
        Me.colitem_cod.Visible = True
        Me.colitem_cod.VisibleIndex = 0
        '
        'colpedido_unidades_bonificadas
        '
        Me.colpedido_unidades_bonificadas.Caption = "Bonif. (U) Pedido"
        Me.colpedido_unidades_bonificadas.FieldName = "pedido_unidades_bonificadas"
        Me.colpedido_unidades_bonificadas.Name = "colpedido_unidades_bonificadas"
        Me.colpedido_unidades_bonificadas.OptionsColumn.ReadOnly = True
        Me.colpedido_unidades_bonificadas.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "pedido_unidades_bonificadas", "SUMA={0:#.##}")})
        Me.colpedido_unidades_bonificadas.Visible = True
        Me.colpedido_unidades_bonificadas.VisibleIndex = 3
        '
        'colunidades_reales_despachadas
        '
        Me.colunidades_reales_despachadas.Caption = "Items (U) Despachadas"
        Me.colunidades_reales_despachadas.FieldName = "unidades_reales_despachadas"
        Me.colunidades_reales_despachadas.Name = "colunidades_reales_despachadas"
        Me.colunidades_reales_despachadas.OptionsColumn.ReadOnly = True
        Me.colunidades_reales_despachadas.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "unidades_reales_despachadas", "SUMA={0:#.##}")})
        Me.colunidades_reales_despachadas.Visible = True
        Me.colunidades_reales_despachadas.VisibleIndex = 4
        '
        'colunidades_bonificadas_despachadas
        '
        Me.colunidades_bonificadas_despachadas.Caption = "Bonific (U) Despachadas"
        Me.colunidades_bonificadas_despachadas.FieldName = "unidades_bonificadas_despachadas"
        Me.colunidades_bonificadas_despachadas.Name = "colunidades_bonificadas_despachadas"
        Me.colunidades_bonificadas_despachadas.OptionsColumn.ReadOnly = True
        Me.colunidades_bonificadas_despachadas.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "unidades_bonificadas_despachadas", "SUMA={0:#.##}")})
        Me.colunidades_bonificadas_despachadas.Visible = True
        Me.colunidades_bonificadas_despachadas.VisibleIndex = 5
        '
        'colsaldo_unidades
        '
        Me.colsaldo_unidades.Caption = "Items (U) pendientes"
        Me.colsaldo_unidades.FieldName = "saldo_unidades"
        Me.colsaldo_unidades.Name = "colsaldo_unidades"
        Me.colsaldo_unidades.OptionsColumn.ReadOnly = True
        Me.colsaldo_unidades.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "saldo_unidades", "SUMA={0:#.##}")})
        Me.colsaldo_unidades.Visible = True
        Me.colsaldo_unidades.VisibleIndex = 6
        '
        'colsaldo_bonificaciones
        '
        Me.colsaldo_bonificaciones.Caption = "Bonif. (U) pendientes"
        Me.colsaldo_bonificaciones.FieldName = "saldo_bonificaciones"
        Me.colsaldo_bonificaciones.Name = "colsaldo_bonificaciones"
        Me.colsaldo_bonificaciones.OptionsColumn.ReadOnly = True
        Me.colsaldo_bonificaciones.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "saldo_bonificaciones", "SUMA={0:#.##}")})
        Me.colsaldo_bonificaciones.Visible = True
        Me.colsaldo_bonificaciones.VisibleIndex = 7
        '
        'INPUTGridColumnNumeroFactura
        '
        Me.INPUTGridColumnNumeroFactura.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.INPUTGridColumnNumeroFactura.AppearanceCell.Options.UseBackColor = True
        Me.INPUTGridColumnNumeroFactura.Caption = "Número de factura"
        Me.INPUTGridColumnNumeroFactura.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.INPUTGridColumnNumeroFactura.FieldName = "input_numero_factura"
        Me.INPUTGridColumnNumeroFactura.Name = "INPUTGridColumnNumeroFactura"
        Me.INPUTGridColumnNumeroFactura.Visible = True
        Me.INPUTGridColumnNumeroFactura.VisibleIndex = 8
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'INPUTGridColumnNumeroLote
        '
        Me.INPUTGridColumnNumeroLote.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.INPUTGridColumnNumeroLote.AppearanceCell.Options.UseBackColor = True
        Me.INPUTGridColumnNumeroLote.Caption = "Número de lote"
        Me.INPUTGridColumnNumeroLote.FieldName = "input_numero_lote"
        Me.INPUTGridColumnNumeroLote.Name = "INPUTGridColumnNumeroLote"
        Me.INPUTGridColumnNumeroLote.Visible = True
        Me.INPUTGridColumnNumeroLote.VisibleIndex = 9
        '
        'INPUTGridColumnFechaVencimientoLote
        '
        Me.INPUTGridColumnFechaVencimientoLote.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.INPUTGridColumnFechaVencimientoLote.AppearanceCell.Options.UseBackColor = True
        Me.INPUTGridColumnFechaVencimientoLote.Caption = "Fecha vencimiento lote"
        Me.INPUTGridColumnFechaVencimientoLote.FieldName = "input_fecha_vencimiento_lote"
        Me.INPUTGridColumnFechaVencimientoLote.Name = "INPUTGridColumnFechaVencimientoLote"
        Me.INPUTGridColumnFechaVencimientoLote.Visible = True
        Me.INPUTGridColumnFechaVencimientoLote.VisibleIndex = 10
        '
        'INPUTGridColumnCantidadUnidadesRealesDespachada
        '
        Me.INPUTGridColumnCantidadUnidadesRealesDespachada.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.INPUTGridColumnCantidadUnidadesRealesDespachada.AppearanceCell.Options.UseBackColor = True
        Me.INPUTGridColumnCantidadUnidadesRealesDespachada.Caption = "Items (U) a despachar"
        Me.INPUTGridColumnCantidadUnidadesRealesDespachada.FieldName = "input_cantidad_unidades_reales_despachada"
        Me.INPUTGridColumnCantidadUnidadesRealesDespachada.Name = "INPUTGridColumnCantidadUnidadesRealesDespachada"
        Me.INPUTGridColumnCantidadUnidadesRealesDespachada.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "input_cantidad_unidades_reales_despachada", "SUMA={0:#.##}")})
        Me.INPUTGridColumnCantidadUnidadesRealesDespachada.Visible = True
        Me.INPUTGridColumnCantidadUnidadesRealesDespachada.VisibleIndex = 11
        '
        'INPUTGridColumnCantidadUnidadesBonificadasDespachada
        '
        Me.INPUTGridColumnCantidadUnidadesBonificadasDespachada.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.INPUTGridColumnCantidadUnidadesBonificadasDespachada.AppearanceCell.Options.UseBackColor = True
        Me.INPUTGridColumnCantidadUnidadesBonificadasDespachada.Caption = "Bonif. (U) a despachar"
        Me.INPUTGridColumnCantidadUnidadesBonificadasDespachada.FieldName = "input_cantidad_unidades_bonificadas_despachada"
        Me.INPUTGridColumnCantidadUnidadesBonificadasDespachada.Name = "INPUTGridColumnCantidadUnidadesBonificadasDespachada"
        Me.INPUTGridColumnCantidadUnidadesBonificadasDespachada.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "input_cantidad_unidades_bonificadas_despachada", "SUMA={0:#.##}")})
        Me.INPUTGridColumnCantidadUnidadesBonificadasDespachada.Visible = True
        Me.INPUTGridColumnCantidadUnidadesBonificadasDespachada.VisibleIndex = 12
        '
        'INPUTGridColumnObservacionesDespacho
        '
        Me.INPUTGridColumnObservacionesDespacho.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.INPUTGridColumnObservacionesDespacho.AppearanceCell.Options.UseBackColor = True
        Me.INPUTGridColumnObservacionesDespacho.Caption = "Observaciones del despacho del Item"
        Me.INPUTGridColumnObservacionesDespacho.FieldName = "input_observaciones_despacho"
        Me.INPUTGridColumnObservacionesDespacho.Name = "INPUTGridColumnObservacionesDespacho"
        Me.INPUTGridColumnObservacionesDespacho.Visible = True
        Me.INPUTGridColumnObservacionesDespacho.VisibleIndex = 13
        '
        'INPUTGridColumnFechaDespacho
        '
        Me.INPUTGridColumnFechaDespacho.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.INPUTGridColumnFechaDespacho.AppearanceCell.Options.UseBackColor = True
        Me.INPUTGridColumnFechaDespacho.Caption = "Fecha despacho"
        Me.INPUTGridColumnFechaDespacho.FieldName = "input_fecha_despacho"
        Me.INPUTGridColumnFechaDespacho.Name = "INPUTGridColumnFechaDespacho"
        Me.INPUTGridColumnFechaDespacho.Visible = True
        Me.INPUTGridColumnFechaDespacho.VisibleIndex = 14
        '
        'colestado_item
        '
        Me.colestado_item.FieldName = "estado_item"
        Me.colestado_item.Name = "colestado_item"
        '
        'RepositoryItemImageComboBox2
        '
        Me.RepositoryItemImageComboBox2.AutoHeight = False
        Me.RepositoryItemImageComboBox2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBox2.Name = "RepositoryItemImageComboBox2"
        '
        'GridView3
        '
        Me.GridView3.GridControl = Me.GridControlDespachoItemsPedido
        Me.GridView3.Name = "GridView3"
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.GridControlPedidos
        Me.GridView2.Name = "GridView2"
        '
        'GridControlPedidos
        '
        Me.GridControlPedidos.DataSource = Me.VCABECERAPEDIDOPED0001BindingSource
        Me.GridControlPedidos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlPedidos.Location = New System.Drawing.Point(0, 0)
        Me.GridControlPedidos.MainView = Me.GridViewPedidos
        Me.GridControlPedidos.MenuManager = Me.ToolbarFormManager1
        Me.GridControlPedidos.Name = "GridControlPedidos"
        Me.GridControlPedidos.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBox1, Me.RepositoryItemImageComboBox3})
        Me.GridControlPedidos.Size = New System.Drawing.Size(1349, 420)
        Me.GridControlPedidos.TabIndex = 0
        Me.GridControlPedidos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewPedidos, Me.GridView4, Me.GridView2})
        '
        'GridViewPedidos
        '
        Me.GridViewPedidos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.colcod_pedido, Me.colfecha_pedido, Me.coldespachador, Me.colestado_pedido, Me.colcod_visitado, Me.colcolaborador, Me.colcliente, Me.colciudad, Me.coldireccion, Me.colarchivo_evidencia, Me.colfecha_propuestaEntrega, Me.colfecha_propuestaPago, Me.colobservaciones, Me.coltipo_visitado})
        Me.GridViewPedidos.GridControl = Me.GridControlPedidos
        Me.GridViewPedidos.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "cod_pedido", Me.colcod_pedido, "(Cant pedidos: Recuento={0})")})
        Me.GridViewPedidos.Name = "GridViewPedidos"
        Me.GridViewPedidos.OptionsView.ShowFooter = True
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseImage = True
        Me.GridColumn1.ImageOptions.Image = CType(resources.GetObject("GridColumn1.ImageOptions.Image"), System.Drawing.Image)
        Me.GridColumn1.ImageOptions.SvgImage = CType(resources.GetObject("GridColumn1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn1.Width = 41
        '
        'colcod_pedido
        '
        Me.colcod_pedido.Caption = "Cod pedido"
        Me.colcod_pedido.FieldName = "cod_pedido"
        Me.colcod_pedido.Name = "colcod_pedido"
        Me.colcod_pedido.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "cod_pedido", "Pedidos: {0}")})
        Me.colcod_pedido.Visible = True
        Me.colcod_pedido.VisibleIndex = 0
        Me.colcod_pedido.Width = 71
        '
        'colfecha_pedido
        '
        Me.colfecha_pedido.Caption = "Fecha pedido"
        Me.colfecha_pedido.DisplayFormat.FormatString = "dd/MMMM/yyyy HH:mm"
        Me.colfecha_pedido.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colfecha_pedido.FieldName = "fecha_pedido"
        Me.colfecha_pedido.GroupFormat.FormatString = "dd/MMMM/yyyy HH:mm"
        Me.colfecha_pedido.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colfecha_pedido.Name = "colfecha_pedido"
        Me.colfecha_pedido.Visible = True
        Me.colfecha_pedido.VisibleIndex = 1
        Me.colfecha_pedido.Width = 120
        '
        'coldespachador
        '
        Me.coldespachador.FieldName = "despachador"
        Me.coldespachador.Name = "coldespachador"
        Me.coldespachador.Visible = True
        Me.coldespachador.VisibleIndex = 6
        Me.coldespachador.Width = 96
        '
        'colestado_pedido
        '
        Me.colestado_pedido.Caption = "Estado"
        Me.colestado_pedido.FieldName = "estado_pedido"
        Me.colestado_pedido.Name = "colestado_pedido"
        Me.colestado_pedido.Visible = True
        Me.colestado_pedido.VisibleIndex = 3
        Me.colestado_pedido.Width = 79
        '
        'colcod_visitado
        '
        Me.colcod_visitado.Caption = "Cod cliente"
        Me.colcod_visitado.FieldName = "cod_visitado"
        Me.colcod_visitado.Name = "colcod_visitado"
        Me.colcod_visitado.Width = 62
        '
        'colcolaborador
        '
        Me.colcolaborador.Caption = "Colaborador"
        Me.colcolaborador.FieldName = "colaborador"
        Me.colcolaborador.Name = "colcolaborador"
        Me.colcolaborador.Visible = True
        Me.colcolaborador.VisibleIndex = 7
        Me.colcolaborador.Width = 138
        '
        'colcliente
        '
        Me.colcliente.Caption = "Cliente"
        Me.colcliente.FieldName = "cliente"
        Me.colcliente.Name = "colcliente"
        Me.colcliente.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "cliente", "Clientes: {0}")})
        Me.colcliente.Visible = True
        Me.colcliente.VisibleIndex = 5
        Me.colcliente.Width = 170
        '
        'colciudad
        '
        Me.colciudad.Caption = "Ciudad"
        Me.colciudad.FieldName = "ciudad"
        Me.colciudad.Name = "colciudad"
        Me.colciudad.Visible = True
        Me.colciudad.VisibleIndex = 8
        Me.colciudad.Width = 104
        '
        'coldireccion
        '
        Me.coldireccion.Caption = "Dirección"
        Me.coldireccion.FieldName = "direccion"
        Me.coldireccion.Name = "coldireccion"
        Me.coldireccion.Visible = True
        Me.coldireccion.VisibleIndex = 9
        Me.coldireccion.Width = 179
        '
        'colarchivo_evidencia
        '
        Me.colarchivo_evidencia.Caption = "Evidencia"
        Me.colarchivo_evidencia.FieldName = "archivo_evidencia"
        Me.colarchivo_evidencia.Name = "colarchivo_evidencia"
        Me.colarchivo_evidencia.Width = 111
        '
        'colfecha_propuestaEntrega
        '
        Me.colfecha_propuestaEntrega.Caption = "Fecha entrega"
        Me.colfecha_propuestaEntrega.DisplayFormat.FormatString = "dd/MMMM/yyyy"
        Me.colfecha_propuestaEntrega.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colfecha_propuestaEntrega.FieldName = "fecha_propuestaEntrega"
        Me.colfecha_propuestaEntrega.GroupFormat.FormatString = "dd/MMM/yyyy"
        Me.colfecha_propuestaEntrega.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colfecha_propuestaEntrega.Name = "colfecha_propuestaEntrega"
        Me.colfecha_propuestaEntrega.Visible = True
        Me.colfecha_propuestaEntrega.VisibleIndex = 2
        Me.colfecha_propuestaEntrega.Width = 95
        '
        'colfecha_propuestaPago
        '
        Me.colfecha_propuestaPago.Caption = "Fecha pago"
        Me.colfecha_propuestaPago.FieldName = "fecha_propuestaPago"
        Me.colfecha_propuestaPago.Name = "colfecha_propuestaPago"
        Me.colfecha_propuestaPago.Width = 141
        '
        'colobservaciones
        '
        Me.colobservaciones.Caption = "Observaciones"
        Me.colobservaciones.FieldName = "observaciones"
        Me.colobservaciones.Name = "colobservaciones"
        Me.colobservaciones.Visible = True
        Me.colobservaciones.VisibleIndex = 10
        Me.colobservaciones.Width = 206
        '
        'coltipo_visitado
        '
        Me.coltipo_visitado.Caption = "Tipo Cliente"
        Me.coltipo_visitado.FieldName = "tipo_visitado"
        Me.coltipo_visitado.Name = "coltipo_visitado"
        Me.coltipo_visitado.Visible = True
        Me.coltipo_visitado.VisibleIndex = 4
        Me.coltipo_visitado.Width = 72
        '
        'RepositoryItemImageComboBox1
        '
        Me.RepositoryItemImageComboBox1.AutoHeight = False
        Me.RepositoryItemImageComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBox1.Name = "RepositoryItemImageComboBox1"
        '
        'RepositoryItemImageComboBox3
        '
        Me.RepositoryItemImageComboBox3.AutoHeight = False
        Me.RepositoryItemImageComboBox3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBox3.Name = "RepositoryItemImageComboBox3"
        '
        'GridView4
        '
        Me.GridView4.GridControl = Me.GridControlPedidos
        Me.GridView4.Name = "GridView4"
        '
        'PivotGridField6
        '
        Me.PivotGridField6.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField6.AreaIndex = 0
        Me.PivotGridField6.Caption = "estado_pedido"
        DataSourceColumnBinding1.ColumnName = "estado_pedido"
        Me.PivotGridField6.DataBinding = DataSourceColumnBinding1
        Me.PivotGridField6.Name = "PivotGridField6"
        '
        'SplitContainerControlPrincipal
        '
        Me.SplitContainerControlPrincipal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlPrincipal.Horizontal = False
        Me.SplitContainerControlPrincipal.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControlPrincipal.Name = "SplitContainerControlPrincipal"
        '
        'SplitContainerControlPrincipal.Panel1
        '
        Me.SplitContainerControlPrincipal.Panel1.Controls.Add(Me.PictureEditLogoEmpresaImplementacion)
        Me.SplitContainerControlPrincipal.Panel1.Controls.Add(Me.LabelControl1)
        Me.SplitContainerControlPrincipal.Panel1.Text = "Panel1"
        '
        'SplitContainerControlPrincipal.Panel2
        '
        Me.SplitContainerControlPrincipal.Panel2.Controls.Add(Me.SplitContainerControlPrincipal_Contenido)
        Me.SplitContainerControlPrincipal.Panel2.Text = "Panel2"
        Me.SplitContainerControlPrincipal.Size = New System.Drawing.Size(1631, 825)
        Me.SplitContainerControlPrincipal.SplitterPosition = 86
        Me.SplitContainerControlPrincipal.TabIndex = 9
        '
        'PictureEditLogoEmpresaImplementacion
        '
        Me.PictureEditLogoEmpresaImplementacion.EditValue = resources.GetObject("PictureEditLogoEmpresaImplementacion.EditValue")
        Me.PictureEditLogoEmpresaImplementacion.Location = New System.Drawing.Point(12, 4)
        Me.PictureEditLogoEmpresaImplementacion.MenuManager = Me.ToolbarFormManager1
        Me.PictureEditLogoEmpresaImplementacion.Name = "PictureEditLogoEmpresaImplementacion"
        Me.PictureEditLogoEmpresaImplementacion.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEditLogoEmpresaImplementacion.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.PictureEditLogoEmpresaImplementacion.Size = New System.Drawing.Size(236, 78)
        Me.PictureEditLogoEmpresaImplementacion.TabIndex = 3
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(479, 38)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(784, 29)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "MODULO DE ADMINISTRACION DESPACHO Y FLUJO DE PEDIDOS"
        '
        'SplitContainerControlPrincipal_Contenido
        '
        Me.SplitContainerControlPrincipal_Contenido.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlPrincipal_Contenido.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControlPrincipal_Contenido.Name = "SplitContainerControlPrincipal_Contenido"
        '
        'SplitContainerControlPrincipal_Contenido.Panel1
        '
        Me.SplitContainerControlPrincipal_Contenido.Panel1.Controls.Add(Me.AccordionControl1)
        '
        'SplitContainerControlPrincipal_Contenido.Panel2
        '
        Me.SplitContainerControlPrincipal_Contenido.Panel2.Controls.Add(Me.XtraTabControlPrincipalGestionAdministracionyVisualizacionPedidos)
        Me.SplitContainerControlPrincipal_Contenido.Size = New System.Drawing.Size(1631, 731)
        Me.SplitContainerControlPrincipal_Contenido.SplitterPosition = 266
        Me.SplitContainerControlPrincipal_Contenido.TabIndex = 1
        '
        'AccordionControl1
        '
        Me.AccordionControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AccordionControl1.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.AccordionControlElement1, Me.AccordionControlElement2})
        Me.AccordionControl1.Location = New System.Drawing.Point(0, 0)
        Me.AccordionControl1.Name = "AccordionControl1"
        Me.AccordionControl1.RootDisplayMode = DevExpress.XtraBars.Navigation.AccordionControlRootDisplayMode.Footer
        Me.AccordionControl1.ScrollBarMode = DevExpress.XtraBars.Navigation.ScrollBarMode.Touch
        Me.AccordionControl1.Size = New System.Drawing.Size(266, 731)
        Me.AccordionControl1.TabIndex = 13
        Me.AccordionControl1.ViewType = DevExpress.XtraBars.Navigation.AccordionControlViewType.HamburgerMenu
        '
        'AccordionControlElement1
        '
        Me.AccordionControlElement1.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.AccordionControlElementPedidosPendientes, Me.AccordionControlElementPedidosDespachados, Me.AccordionControlElementPedidosParcialmenteDespachados, Me.AccordionControlElementPedidosAnulados, Me.AccordionControlElementPedidosDevuetos, Me.AccordionControlElementTodoslosPedidos, Me.AccordionControlSeparator1, Me.AccordionControlSeparator3, Me.AccordionControlSeparator2})
        Me.AccordionControlElement1.Expanded = True
        Me.AccordionControlElement1.ImageOptions.Image = CType(resources.GetObject("AccordionControlElement1.ImageOptions.Image"), System.Drawing.Image)
        Me.AccordionControlElement1.Name = "AccordionControlElement1"
        Me.AccordionControlElement1.Text = "Element1"
        '
        'AccordionControlElementPedidosPendientes
        '
        Me.AccordionControlElementPedidosPendientes.ImageOptions.SvgImage = My.Resources.Resources.neworder1
        Me.AccordionControlElementPedidosPendientes.Name = "AccordionControlElementPedidosPendientes"
        Me.AccordionControlElementPedidosPendientes.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.AccordionControlElementPedidosPendientes.Text = "Pedidos pendientes"
        '
        'AccordionControlElementPedidosDespachados
        '
        Me.AccordionControlElementPedidosDespachados.ImageOptions.SvgImage = CType(resources.GetObject("AccordionControlElementPedidosDespachados.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.AccordionControlElementPedidosDespachados.Name = "AccordionControlElementPedidosDespachados"
        Me.AccordionControlElementPedidosDespachados.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.AccordionControlElementPedidosDespachados.Text = "Pedidos despachados"
        '
        'AccordionControlElementPedidosParcialmenteDespachados
        '
        Me.AccordionControlElementPedidosParcialmenteDespachados.ImageOptions.SvgImage = CType(resources.GetObject("AccordionControlElementPedidosParcialmenteDespachados.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.AccordionControlElementPedidosParcialmenteDespachados.Name = "AccordionControlElementPedidosParcialmenteDespachados"
        Me.AccordionControlElementPedidosParcialmenteDespachados.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.AccordionControlElementPedidosParcialmenteDespachados.Text = "Pedidos parcialmente despachados"
        '
        'AccordionControlElementPedidosAnulados
        '
        Me.AccordionControlElementPedidosAnulados.ImageOptions.SvgImage = CType(resources.GetObject("AccordionControlElementPedidosAnulados.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.AccordionControlElementPedidosAnulados.Name = "AccordionControlElementPedidosAnulados"
        Me.AccordionControlElementPedidosAnulados.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.AccordionControlElementPedidosAnulados.Text = "Pedidos anulados"
        '
        'AccordionControlElementPedidosDevuetos
        '
        Me.AccordionControlElementPedidosDevuetos.Expanded = True
        Me.AccordionControlElementPedidosDevuetos.HeaderTemplate.AddRange(New DevExpress.XtraBars.Navigation.HeaderElementInfo() {New DevExpress.XtraBars.Navigation.HeaderElementInfo(DevExpress.XtraBars.Navigation.HeaderElementType.HeaderControl), New DevExpress.XtraBars.Navigation.HeaderElementInfo(DevExpress.XtraBars.Navigation.HeaderElementType.Text, DevExpress.XtraBars.Navigation.HeaderElementAlignment.Left), New DevExpress.XtraBars.Navigation.HeaderElementInfo(DevExpress.XtraBars.Navigation.HeaderElementType.ContextButtons), New DevExpress.XtraBars.Navigation.HeaderElementInfo(DevExpress.XtraBars.Navigation.HeaderElementType.Image)})
        Me.AccordionControlElementPedidosDevuetos.ImageOptions.SvgImage = CType(resources.GetObject("AccordionControlElementPedidosDevuetos.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.AccordionControlElementPedidosDevuetos.Name = "AccordionControlElementPedidosDevuetos"
        Me.AccordionControlElementPedidosDevuetos.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.AccordionControlElementPedidosDevuetos.Text = "Pedidos devueltos"
        '
        'AccordionControlElementTodoslosPedidos
        '
        Me.AccordionControlElementTodoslosPedidos.Expanded = True
        Me.AccordionControlElementTodoslosPedidos.HeaderTemplate.AddRange(New DevExpress.XtraBars.Navigation.HeaderElementInfo() {New DevExpress.XtraBars.Navigation.HeaderElementInfo(DevExpress.XtraBars.Navigation.HeaderElementType.HeaderControl), New DevExpress.XtraBars.Navigation.HeaderElementInfo(DevExpress.XtraBars.Navigation.HeaderElementType.Image, DevExpress.XtraBars.Navigation.HeaderElementAlignment.Left), New DevExpress.XtraBars.Navigation.HeaderElementInfo(DevExpress.XtraBars.Navigation.HeaderElementType.Text, DevExpress.XtraBars.Navigation.HeaderElementAlignment.Left), New DevExpress.XtraBars.Navigation.HeaderElementInfo(DevExpress.XtraBars.Navigation.HeaderElementType.ContextButtons)})
        Me.AccordionControlElementTodoslosPedidos.ImageOptions.SvgImage = CType(resources.GetObject("AccordionControlElementTodoslosPedidos.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.AccordionControlElementTodoslosPedidos.Name = "AccordionControlElementTodoslosPedidos"
        Me.AccordionControlElementTodoslosPedidos.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.AccordionControlElementTodoslosPedidos.Text = "Todos los pedidos"
        '
        'AccordionControlSeparator1
        '
        Me.AccordionControlSeparator1.Name = "AccordionControlSeparator1"
        '
        'AccordionControlSeparator3
        '
        Me.AccordionControlSeparator3.Name = "AccordionControlSeparator3"
        '
        'AccordionControlSeparator2
        '
        Me.AccordionControlSeparator2.Name = "AccordionControlSeparator2"
        '
        'AccordionControlElement2
        '
        Me.AccordionControlElement2.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.AccordionControlElementBusquedaPorItem, Me.AccordionControlElementBusquedaPorCliente, Me.AccordionControlElementBusquedaPorREP})
        Me.AccordionControlElement2.Expanded = True
        Me.AccordionControlElement2.HeaderVisible = False
        Me.AccordionControlElement2.ImageOptions.Image = CType(resources.GetObject("AccordionControlElement2.ImageOptions.Image"), System.Drawing.Image)
        Me.AccordionControlElement2.Name = "AccordionControlElement2"
        Me.AccordionControlElement2.Text = "Element2"
        Me.AccordionControlElement2.Visible = False
        Me.AccordionControlElement2.VisibleInFooter = False
        '
        'AccordionControlElementBusquedaPorItem
        '
        Me.AccordionControlElementBusquedaPorItem.ImageOptions.SvgImage = CType(resources.GetObject("AccordionControlElementBusquedaPorItem.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.AccordionControlElementBusquedaPorItem.Name = "AccordionControlElementBusquedaPorItem"
        Me.AccordionControlElementBusquedaPorItem.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.AccordionControlElementBusquedaPorItem.Text = "Busqueda de pedidos por Item"
        '
        'AccordionControlElementBusquedaPorCliente
        '
        Me.AccordionControlElementBusquedaPorCliente.ImageOptions.Image = CType(resources.GetObject("AccordionControlElementBusquedaPorCliente.ImageOptions.Image"), System.Drawing.Image)
        Me.AccordionControlElementBusquedaPorCliente.Name = "AccordionControlElementBusquedaPorCliente"
        Me.AccordionControlElementBusquedaPorCliente.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.AccordionControlElementBusquedaPorCliente.Text = "Busqueda de pedidos por Cliente"
        '
        'AccordionControlElementBusquedaPorREP
        '
        Me.AccordionControlElementBusquedaPorREP.ImageOptions.Image = CType(resources.GetObject("AccordionControlElementBusquedaPorREP.ImageOptions.Image"), System.Drawing.Image)
        Me.AccordionControlElementBusquedaPorREP.Name = "AccordionControlElementBusquedaPorREP"
        Me.AccordionControlElementBusquedaPorREP.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.AccordionControlElementBusquedaPorREP.Text = "Busqueda de pedidos por APM/REP"
        '
        'XtraTabControlPrincipalGestionAdministracionyVisualizacionPedidos
        '
        Me.XtraTabControlPrincipalGestionAdministracionyVisualizacionPedidos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControlPrincipalGestionAdministracionyVisualizacionPedidos.HeaderOrientation = DevExpress.XtraTab.TabOrientation.Horizontal
        Me.XtraTabControlPrincipalGestionAdministracionyVisualizacionPedidos.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControlPrincipalGestionAdministracionyVisualizacionPedidos.Name = "XtraTabControlPrincipalGestionAdministracionyVisualizacionPedidos"
        Me.XtraTabControlPrincipalGestionAdministracionyVisualizacionPedidos.SelectedTabPage = Me.XtraTabPage_AdministracionyGestionPedidos
        Me.XtraTabControlPrincipalGestionAdministracionyVisualizacionPedidos.ShowTabHeader = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControlPrincipalGestionAdministracionyVisualizacionPedidos.Size = New System.Drawing.Size(1357, 731)
        Me.XtraTabControlPrincipalGestionAdministracionyVisualizacionPedidos.TabIndex = 10
        Me.XtraTabControlPrincipalGestionAdministracionyVisualizacionPedidos.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage_AdministracionyGestionPedidos, Me.XtraTabPage_VisualizacionPedidos, Me.XtraTabPage_VisualizacionDespachos, Me.XtraTabPage_CuboAnaliticoPedidos})
        '
        'XtraTabPage_AdministracionyGestionPedidos
        '
        Me.XtraTabPage_AdministracionyGestionPedidos.Controls.Add(Me.TabFormContentContainer1)
        Me.XtraTabPage_AdministracionyGestionPedidos.Name = "XtraTabPage_AdministracionyGestionPedidos"
        Me.XtraTabPage_AdministracionyGestionPedidos.Size = New System.Drawing.Size(1349, 702)
        Me.XtraTabPage_AdministracionyGestionPedidos.Text = "Administración y gestión de pedidos"
        '
        'TabFormContentContainer1
        '
        Me.TabFormContentContainer1.Controls.Add(Me.SplitContainerControlAdministracionGestionPedidos)
        Me.TabFormContentContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabFormContentContainer1.Location = New System.Drawing.Point(0, 0)
        Me.TabFormContentContainer1.Name = "TabFormContentContainer1"
        Me.TabFormContentContainer1.Size = New System.Drawing.Size(1349, 702)
        Me.TabFormContentContainer1.TabIndex = 3
        '
        'SplitContainerControlAdministracionGestionPedidos
        '
        Me.SplitContainerControlAdministracionGestionPedidos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlAdministracionGestionPedidos.Horizontal = False
        Me.SplitContainerControlAdministracionGestionPedidos.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControlAdministracionGestionPedidos.Name = "SplitContainerControlAdministracionGestionPedidos"
        '
        'SplitContainerControlAdministracionGestionPedidos.Panel1
        '
        Me.SplitContainerControlAdministracionGestionPedidos.Panel1.Controls.Add(Me.SimpleButtonProcesarDespacho)
        Me.SplitContainerControlAdministracionGestionPedidos.Panel1.Controls.Add(Me.GridControlPedidos)
        Me.SplitContainerControlAdministracionGestionPedidos.Panel1.Text = "Panel1"
        '
        'SplitContainerControlAdministracionGestionPedidos.Panel2
        '
        Me.SplitContainerControlAdministracionGestionPedidos.Panel2.Controls.Add(Me.GridControlDespachoItemsPedido)
        Me.SplitContainerControlAdministracionGestionPedidos.Panel2.Text = "Panel2"
        Me.SplitContainerControlAdministracionGestionPedidos.Size = New System.Drawing.Size(1349, 702)
        Me.SplitContainerControlAdministracionGestionPedidos.SplitterPosition = 420
        Me.SplitContainerControlAdministracionGestionPedidos.TabIndex = 0
        '
        'SimpleButtonProcesarDespacho
        '
        Me.SimpleButtonProcesarDespacho.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButtonProcesarDespacho.Appearance.Options.UseFont = True
        Me.SimpleButtonProcesarDespacho.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButtonProcesarDespacho.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButtonProcesarDespacho.Location = New System.Drawing.Point(508, 301)
        Me.SimpleButtonProcesarDespacho.Name = "SimpleButtonProcesarDespacho"
        Me.SimpleButtonProcesarDespacho.Size = New System.Drawing.Size(201, 58)
        Me.SimpleButtonProcesarDespacho.TabIndex = 2
        Me.SimpleButtonProcesarDespacho.Text = "PROCESAR DESPACHO"
        Me.SimpleButtonProcesarDespacho.Visible = False
        '
        'XtraTabPage_VisualizacionPedidos
        '
        Me.XtraTabPage_VisualizacionPedidos.Controls.Add(Me.DocumentViewerVisualizacionPedido)
        Me.XtraTabPage_VisualizacionPedidos.Name = "XtraTabPage_VisualizacionPedidos"
        Me.XtraTabPage_VisualizacionPedidos.Size = New System.Drawing.Size(1349, 702)
        Me.XtraTabPage_VisualizacionPedidos.Text = "Solicitud de elaboración pedido"
        '
        'DocumentViewerVisualizacionPedido
        '
        Me.DocumentViewerVisualizacionPedido.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DocumentViewerVisualizacionPedido.IsMetric = True
        Me.DocumentViewerVisualizacionPedido.Location = New System.Drawing.Point(0, 0)
        Me.DocumentViewerVisualizacionPedido.Name = "DocumentViewerVisualizacionPedido"
        Me.DocumentViewerVisualizacionPedido.Size = New System.Drawing.Size(1349, 702)
        Me.DocumentViewerVisualizacionPedido.TabIndex = 0
        '
        'XtraTabPage_VisualizacionDespachos
        '
        Me.XtraTabPage_VisualizacionDespachos.Controls.Add(Me.DocumentViewerVisualizacionDespachos)
        Me.XtraTabPage_VisualizacionDespachos.Name = "XtraTabPage_VisualizacionDespachos"
        Me.XtraTabPage_VisualizacionDespachos.Size = New System.Drawing.Size(1349, 702)
        Me.XtraTabPage_VisualizacionDespachos.Text = "Informe general de despachos de pedido"
        '
        'DocumentViewerVisualizacionDespachos
        '
        Me.DocumentViewerVisualizacionDespachos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DocumentViewerVisualizacionDespachos.IsMetric = True
        Me.DocumentViewerVisualizacionDespachos.Location = New System.Drawing.Point(0, 0)
        Me.DocumentViewerVisualizacionDespachos.Name = "DocumentViewerVisualizacionDespachos"
        Me.DocumentViewerVisualizacionDespachos.Size = New System.Drawing.Size(1349, 702)
        Me.DocumentViewerVisualizacionDespachos.TabIndex = 1
        '
        'XtraTabPage_CuboAnaliticoPedidos
        '
        Me.XtraTabPage_CuboAnaliticoPedidos.Controls.Add(Me.SplitContainerControlAnaliticaPedidos)
        Me.XtraTabPage_CuboAnaliticoPedidos.Name = "XtraTabPage_CuboAnaliticoPedidos"
        Me.XtraTabPage_CuboAnaliticoPedidos.Size = New System.Drawing.Size(1349, 702)
        Me.XtraTabPage_CuboAnaliticoPedidos.Text = "Cubo analítico de administración y gestión de pedidos"
        '
        'SplitContainerControlAnaliticaPedidos
        '
        Me.SplitContainerControlAnaliticaPedidos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlAnaliticaPedidos.Horizontal = False
        Me.SplitContainerControlAnaliticaPedidos.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControlAnaliticaPedidos.Name = "SplitContainerControlAnaliticaPedidos"
        '
        'SplitContainerControlAnaliticaPedidos.Panel1
        '
        Me.SplitContainerControlAnaliticaPedidos.Panel1.Controls.Add(Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_AnaliticaPedidos)
        Me.SplitContainerControlAnaliticaPedidos.Panel1.Text = "Panel1"
        '
        'SplitContainerControlAnaliticaPedidos.Panel2
        '
        Me.SplitContainerControlAnaliticaPedidos.Panel2.Controls.Add(Me.PivotGridControlP360AnaliticaPedidos)
        Me.SplitContainerControlAnaliticaPedidos.Panel2.Text = "Panel2"
        Me.SplitContainerControlAnaliticaPedidos.Size = New System.Drawing.Size(1349, 702)
        Me.SplitContainerControlAnaliticaPedidos.SplitterPosition = 69
        Me.SplitContainerControlAnaliticaPedidos.TabIndex = 1
        '
        'UserControlRecuperaryGrabarPlantillaCubosInformacion_AnaliticaPedidos
        '
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_AnaliticaPedidos.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_AnaliticaPedidos.Dock = System.Windows.Forms.DockStyle.Right
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_AnaliticaPedidos.Location = New System.Drawing.Point(597, 0)
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_AnaliticaPedidos.Margin = New System.Windows.Forms.Padding(4)
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_AnaliticaPedidos.Name = "UserControlRecuperaryGrabarPlantillaCubosInformacion_AnaliticaPedidos"
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_AnaliticaPedidos.Size = New System.Drawing.Size(752, 69)
        Me.UserControlRecuperaryGrabarPlantillaCubosInformacion_AnaliticaPedidos.TabIndex = 112
        '
        'PivotGridControlP360AnaliticaPedidos
        '
        Me.PivotGridControlP360AnaliticaPedidos.AppearancePrint.Cell.ForeColor = System.Drawing.Color.Black
        Me.PivotGridControlP360AnaliticaPedidos.AppearancePrint.Cell.Options.UseForeColor = True
        Me.PivotGridControlP360AnaliticaPedidos.AppearancePrint.CustomTotalCell.ForeColor = System.Drawing.Color.Black
        Me.PivotGridControlP360AnaliticaPedidos.AppearancePrint.CustomTotalCell.Options.UseForeColor = True
        Me.PivotGridControlP360AnaliticaPedidos.AppearancePrint.FieldHeader.ForeColor = System.Drawing.Color.Black
        Me.PivotGridControlP360AnaliticaPedidos.AppearancePrint.FieldHeader.Options.UseForeColor = True
        Me.PivotGridControlP360AnaliticaPedidos.AppearancePrint.FieldValue.ForeColor = System.Drawing.Color.Black
        Me.PivotGridControlP360AnaliticaPedidos.AppearancePrint.FieldValue.Options.UseForeColor = True
        Me.PivotGridControlP360AnaliticaPedidos.AppearancePrint.FieldValueGrandTotal.ForeColor = System.Drawing.Color.Black
        Me.PivotGridControlP360AnaliticaPedidos.AppearancePrint.FieldValueGrandTotal.Options.UseForeColor = True
        Me.PivotGridControlP360AnaliticaPedidos.AppearancePrint.FieldValueTotal.ForeColor = System.Drawing.Color.Black
        Me.PivotGridControlP360AnaliticaPedidos.AppearancePrint.FieldValueTotal.Options.UseForeColor = True
        Me.PivotGridControlP360AnaliticaPedidos.AppearancePrint.FilterSeparator.ForeColor = System.Drawing.Color.Black
        Me.PivotGridControlP360AnaliticaPedidos.AppearancePrint.FilterSeparator.Options.UseForeColor = True
        Me.PivotGridControlP360AnaliticaPedidos.AppearancePrint.GrandTotalCell.ForeColor = System.Drawing.Color.Black
        Me.PivotGridControlP360AnaliticaPedidos.AppearancePrint.GrandTotalCell.Options.UseForeColor = True
        Me.PivotGridControlP360AnaliticaPedidos.AppearancePrint.HeaderGroupLine.ForeColor = System.Drawing.Color.Black
        Me.PivotGridControlP360AnaliticaPedidos.AppearancePrint.HeaderGroupLine.Options.UseForeColor = True
        Me.PivotGridControlP360AnaliticaPedidos.AppearancePrint.Lines.ForeColor = System.Drawing.Color.Black
        Me.PivotGridControlP360AnaliticaPedidos.AppearancePrint.Lines.Options.UseForeColor = True
        Me.PivotGridControlP360AnaliticaPedidos.AppearancePrint.TotalCell.ForeColor = System.Drawing.Color.Black
        Me.PivotGridControlP360AnaliticaPedidos.AppearancePrint.TotalCell.Options.UseForeColor = True
        Me.PivotGridControlP360AnaliticaPedidos.DataSource = Me.VREPORTEHISTORICOPEDIDOSBindingSource
        Me.PivotGridControlP360AnaliticaPedidos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PivotGridControlP360AnaliticaPedidos.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.PivotGridField_fecha_pedido_year, Me.PivotGridField_fecha_pedido_quarter, Me.PivotGridField_fecha_pedido_month, Me.PivotGridField_fecha_pedido_fecha, Me.PivotGridField3_fecha_entrega_pedido, Me.PivotGridField_despachador_pedido, Me.PivotGridField_cod_cliente, Me.PivotGridField_tipo_visitado, Me.PivotGridField_grupo_cliente, Me.PivotGridField_categoria_cliente, Me.PivotGridField_cadena_cliente, Me.PivotGridField_cliente, Me.PivotGridField_cod_colab, Me.PivotGridField_colaborador, Me.PivotGridField_cod_sup, Me.PivotGridField_supervisor, Me.PivotGridField_cod_linea, Me.PivotGridField_linea, Me.PivotGridField_producto, Me.PivotGridField_categoria_item, Me.PivotGridField_familia_item, Me.PivotGridField_item_cod, Me.PivotGridField_item, Me.PivotGridField_estado_item, Me.PivotGridField_marca, Me.PivotGridField_distrito, Me.PivotGridField_provincia, Me.PivotGridField_region, Me.PivotGridField_ciudad, Me.PivotGridField_poblacion, Me.PivotGridField_pedido_unidades_reales, Me.PivotGridField_pedido_unidades_bonificadas, Me.PivotGridField_pedido_valor_venta_pvf, Me.PivotGridField_pedido_valor_venta_pvp, Me.PivotGridField_pedido_valor_descuento, Me.PivotGridField_pedido_utilidad, Me.calcTotalPedidosSolicitados, Me.PivotGridField_unidades_reales_despachadas, Me.PivotGridField_unidades_bonificadas_despachadas, Me.calcTotalPedidosFespachados, Me.PivotGridField_saldo_unidades, Me.PivotGridField_saldo_bonificaciones, Me.PivotGridField_lead_time_pedido, Me.PivotGridField_subtotal_pedido_valor_venta_pvf, Me.PivotGridField_subtotal_pedido_valor_venta_pvp, Me.PivotGridFieldsubtotal_pedido_valor_descuento, Me.PivotGridField_subtotal_pedido_utilidad, Me.PivotGridField1})
        Me.PivotGridControlP360AnaliticaPedidos.Location = New System.Drawing.Point(0, 0)
        Me.PivotGridControlP360AnaliticaPedidos.MenuManager = Me.ToolbarFormManager1
        Me.PivotGridControlP360AnaliticaPedidos.Name = "PivotGridControlP360AnaliticaPedidos"
        Me.PivotGridControlP360AnaliticaPedidos.OptionsData.DataProcessingEngine = DevExpress.XtraPivotGrid.PivotDataProcessingEngine.Optimized
        Me.PivotGridControlP360AnaliticaPedidos.OptionsPrint.UsePrintAppearance = True
        Me.PivotGridControlP360AnaliticaPedidos.Size = New System.Drawing.Size(1349, 625)
        Me.PivotGridControlP360AnaliticaPedidos.TabIndex = 0
        '
        'PivotGridField_fecha_pedido_year
        '
        Me.PivotGridField_fecha_pedido_year.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_fecha_pedido_year.AreaIndex = 1
        Me.PivotGridField_fecha_pedido_year.Caption = "Año pedido"
        DataSourceColumnBinding2.ColumnName = "fecha_pedido"
        DataSourceColumnBinding2.GroupInterval = DevExpress.XtraPivotGrid.PivotGroupInterval.DateYear
        Me.PivotGridField_fecha_pedido_year.DataBinding = DataSourceColumnBinding2
        Me.PivotGridField_fecha_pedido_year.DisplayFolder = "Fecha"
        Me.PivotGridField_fecha_pedido_year.Name = "PivotGridField_fecha_pedido_year"
        '
        'PivotGridField_fecha_pedido_quarter
        '
        Me.PivotGridField_fecha_pedido_quarter.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_fecha_pedido_quarter.AreaIndex = 0
        Me.PivotGridField_fecha_pedido_quarter.Caption = "Quarter pedido"
        DataSourceColumnBinding3.ColumnName = "fecha_pedido"
        DataSourceColumnBinding3.GroupInterval = DevExpress.XtraPivotGrid.PivotGroupInterval.DateQuarter
        Me.PivotGridField_fecha_pedido_quarter.DataBinding = DataSourceColumnBinding3
        Me.PivotGridField_fecha_pedido_quarter.DisplayFolder = "Fecha"
        Me.PivotGridField_fecha_pedido_quarter.Name = "PivotGridField_fecha_pedido_quarter"
        '
        'PivotGridField_fecha_pedido_month
        '
        Me.PivotGridField_fecha_pedido_month.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_fecha_pedido_month.AreaIndex = 2
        Me.PivotGridField_fecha_pedido_month.Caption = "Mes pedido"
        DataSourceColumnBinding4.ColumnName = "fecha_pedido"
        DataSourceColumnBinding4.GroupInterval = DevExpress.XtraPivotGrid.PivotGroupInterval.DateMonth
        Me.PivotGridField_fecha_pedido_month.DataBinding = DataSourceColumnBinding4
        Me.PivotGridField_fecha_pedido_month.DisplayFolder = "Fecha"
        Me.PivotGridField_fecha_pedido_month.Name = "PivotGridField_fecha_pedido_month"
        '
        'PivotGridField_fecha_pedido_fecha
        '
        Me.PivotGridField_fecha_pedido_fecha.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_fecha_pedido_fecha.AreaIndex = 3
        Me.PivotGridField_fecha_pedido_fecha.Caption = "Fecha pedido"
        DataSourceColumnBinding5.ColumnName = "fecha_pedido"
        DataSourceColumnBinding5.GroupInterval = DevExpress.XtraPivotGrid.PivotGroupInterval.Date
        Me.PivotGridField_fecha_pedido_fecha.DataBinding = DataSourceColumnBinding5
        Me.PivotGridField_fecha_pedido_fecha.DisplayFolder = "Fecha"
        Me.PivotGridField_fecha_pedido_fecha.Name = "PivotGridField_fecha_pedido_fecha"
        '
        'PivotGridField3_fecha_entrega_pedido
        '
        Me.PivotGridField3_fecha_entrega_pedido.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField3_fecha_entrega_pedido.AreaIndex = 4
        Me.PivotGridField3_fecha_entrega_pedido.Caption = "Fecha entrega pedido"
        DataSourceColumnBinding6.ColumnName = "fecha_entrega_pedido"
        Me.PivotGridField3_fecha_entrega_pedido.DataBinding = DataSourceColumnBinding6
        Me.PivotGridField3_fecha_entrega_pedido.DisplayFolder = "Fecha"
        Me.PivotGridField3_fecha_entrega_pedido.Name = "PivotGridField3_fecha_entrega_pedido"
        '
        'PivotGridField_despachador_pedido
        '
        Me.PivotGridField_despachador_pedido.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_despachador_pedido.AreaIndex = 5
        Me.PivotGridField_despachador_pedido.Caption = "Despachador pedido"
        DataSourceColumnBinding7.ColumnName = "despachador_pedido"
        Me.PivotGridField_despachador_pedido.DataBinding = DataSourceColumnBinding7
        Me.PivotGridField_despachador_pedido.DisplayFolder = "Despachador logístico"
        Me.PivotGridField_despachador_pedido.Name = "PivotGridField_despachador_pedido"
        '
        'PivotGridField_cod_cliente
        '
        Me.PivotGridField_cod_cliente.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_cod_cliente.Appearance.Cell.BackColor = System.Drawing.Color.AliceBlue
        Me.PivotGridField_cod_cliente.Appearance.Cell.Options.UseBackColor = True
        Me.PivotGridField_cod_cliente.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.PivotGridField_cod_cliente.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_cod_cliente.Appearance.CellTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.PivotGridField_cod_cliente.Appearance.CellTotal.Options.UseBackColor = True
        Me.PivotGridField_cod_cliente.Appearance.Header.BackColor = System.Drawing.Color.AliceBlue
        Me.PivotGridField_cod_cliente.Appearance.Header.Options.UseBackColor = True
        Me.PivotGridField_cod_cliente.Appearance.Value.BackColor = System.Drawing.Color.AliceBlue
        Me.PivotGridField_cod_cliente.Appearance.Value.Options.UseBackColor = True
        Me.PivotGridField_cod_cliente.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.PivotGridField_cod_cliente.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_cod_cliente.Appearance.ValueTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.PivotGridField_cod_cliente.Appearance.ValueTotal.Options.UseBackColor = True
        Me.PivotGridField_cod_cliente.AreaIndex = 7
        Me.PivotGridField_cod_cliente.Caption = "Cod cliente"
        DataSourceColumnBinding8.ColumnName = "cod_cliente"
        Me.PivotGridField_cod_cliente.DataBinding = DataSourceColumnBinding8
        Me.PivotGridField_cod_cliente.DisplayFolder = "Cliente"
        Me.PivotGridField_cod_cliente.Name = "PivotGridField_cod_cliente"
        Me.PivotGridField_cod_cliente.Visible = False
        '
        'PivotGridField_tipo_visitado
        '
        Me.PivotGridField_tipo_visitado.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_tipo_visitado.Appearance.Cell.BackColor = System.Drawing.Color.AliceBlue
        Me.PivotGridField_tipo_visitado.Appearance.Cell.Options.UseBackColor = True
        Me.PivotGridField_tipo_visitado.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.PivotGridField_tipo_visitado.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_tipo_visitado.Appearance.CellTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.PivotGridField_tipo_visitado.Appearance.CellTotal.Options.UseBackColor = True
        Me.PivotGridField_tipo_visitado.Appearance.Header.BackColor = System.Drawing.Color.AliceBlue
        Me.PivotGridField_tipo_visitado.Appearance.Header.Options.UseBackColor = True
        Me.PivotGridField_tipo_visitado.Appearance.Value.BackColor = System.Drawing.Color.AliceBlue
        Me.PivotGridField_tipo_visitado.Appearance.Value.Options.UseBackColor = True
        Me.PivotGridField_tipo_visitado.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.PivotGridField_tipo_visitado.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_tipo_visitado.Appearance.ValueTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.PivotGridField_tipo_visitado.Appearance.ValueTotal.Options.UseBackColor = True
        Me.PivotGridField_tipo_visitado.AreaIndex = 6
        Me.PivotGridField_tipo_visitado.Caption = "Tipo visitado"
        DataSourceColumnBinding9.ColumnName = "tipo_visitado"
        Me.PivotGridField_tipo_visitado.DataBinding = DataSourceColumnBinding9
        Me.PivotGridField_tipo_visitado.DisplayFolder = "Cliente"
        Me.PivotGridField_tipo_visitado.Name = "PivotGridField_tipo_visitado"
        '
        'PivotGridField_grupo_cliente
        '
        Me.PivotGridField_grupo_cliente.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_grupo_cliente.Appearance.Cell.BackColor = System.Drawing.Color.AliceBlue
        Me.PivotGridField_grupo_cliente.Appearance.Cell.Options.UseBackColor = True
        Me.PivotGridField_grupo_cliente.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.PivotGridField_grupo_cliente.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_grupo_cliente.Appearance.CellTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.PivotGridField_grupo_cliente.Appearance.CellTotal.Options.UseBackColor = True
        Me.PivotGridField_grupo_cliente.Appearance.Header.BackColor = System.Drawing.Color.AliceBlue
        Me.PivotGridField_grupo_cliente.Appearance.Header.Options.UseBackColor = True
        Me.PivotGridField_grupo_cliente.Appearance.Value.BackColor = System.Drawing.Color.AliceBlue
        Me.PivotGridField_grupo_cliente.Appearance.Value.Options.UseBackColor = True
        Me.PivotGridField_grupo_cliente.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.PivotGridField_grupo_cliente.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_grupo_cliente.Appearance.ValueTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.PivotGridField_grupo_cliente.Appearance.ValueTotal.Options.UseBackColor = True
        Me.PivotGridField_grupo_cliente.AreaIndex = 7
        Me.PivotGridField_grupo_cliente.Caption = "Grupo cliente"
        DataSourceColumnBinding10.ColumnName = "grupo_cliente"
        Me.PivotGridField_grupo_cliente.DataBinding = DataSourceColumnBinding10
        Me.PivotGridField_grupo_cliente.DisplayFolder = "Cliente"
        Me.PivotGridField_grupo_cliente.Name = "PivotGridField_grupo_cliente"
        '
        'PivotGridField_categoria_cliente
        '
        Me.PivotGridField_categoria_cliente.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_categoria_cliente.Appearance.Cell.BackColor = System.Drawing.Color.AliceBlue
        Me.PivotGridField_categoria_cliente.Appearance.Cell.Options.UseBackColor = True
        Me.PivotGridField_categoria_cliente.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.PivotGridField_categoria_cliente.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_categoria_cliente.Appearance.CellTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.PivotGridField_categoria_cliente.Appearance.CellTotal.Options.UseBackColor = True
        Me.PivotGridField_categoria_cliente.Appearance.Header.BackColor = System.Drawing.Color.AliceBlue
        Me.PivotGridField_categoria_cliente.Appearance.Header.Options.UseBackColor = True
        Me.PivotGridField_categoria_cliente.Appearance.Value.BackColor = System.Drawing.Color.AliceBlue
        Me.PivotGridField_categoria_cliente.Appearance.Value.Options.UseBackColor = True
        Me.PivotGridField_categoria_cliente.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.PivotGridField_categoria_cliente.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_categoria_cliente.Appearance.ValueTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.PivotGridField_categoria_cliente.Appearance.ValueTotal.Options.UseBackColor = True
        Me.PivotGridField_categoria_cliente.AreaIndex = 8
        Me.PivotGridField_categoria_cliente.Caption = "Categoría cliente"
        DataSourceColumnBinding11.ColumnName = "categoria_cliente"
        Me.PivotGridField_categoria_cliente.DataBinding = DataSourceColumnBinding11
        Me.PivotGridField_categoria_cliente.DisplayFolder = "Cliente"
        Me.PivotGridField_categoria_cliente.Name = "PivotGridField_categoria_cliente"
        '
        'PivotGridField_cadena_cliente
        '
        Me.PivotGridField_cadena_cliente.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_cadena_cliente.Appearance.Cell.BackColor = System.Drawing.Color.AliceBlue
        Me.PivotGridField_cadena_cliente.Appearance.Cell.Options.UseBackColor = True
        Me.PivotGridField_cadena_cliente.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.PivotGridField_cadena_cliente.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_cadena_cliente.Appearance.CellTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.PivotGridField_cadena_cliente.Appearance.CellTotal.Options.UseBackColor = True
        Me.PivotGridField_cadena_cliente.Appearance.Header.BackColor = System.Drawing.Color.AliceBlue
        Me.PivotGridField_cadena_cliente.Appearance.Header.Options.UseBackColor = True
        Me.PivotGridField_cadena_cliente.Appearance.Value.BackColor = System.Drawing.Color.AliceBlue
        Me.PivotGridField_cadena_cliente.Appearance.Value.Options.UseBackColor = True
        Me.PivotGridField_cadena_cliente.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.PivotGridField_cadena_cliente.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_cadena_cliente.Appearance.ValueTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.PivotGridField_cadena_cliente.Appearance.ValueTotal.Options.UseBackColor = True
        Me.PivotGridField_cadena_cliente.AreaIndex = 9
        Me.PivotGridField_cadena_cliente.Caption = "Cadena cliente"
        DataSourceColumnBinding12.ColumnName = "cadena_cliente"
        Me.PivotGridField_cadena_cliente.DataBinding = DataSourceColumnBinding12
        Me.PivotGridField_cadena_cliente.DisplayFolder = "Cliente"
        Me.PivotGridField_cadena_cliente.Name = "PivotGridField_cadena_cliente"
        '
        'PivotGridField_cliente
        '
        Me.PivotGridField_cliente.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_cliente.Appearance.Cell.BackColor = System.Drawing.Color.AliceBlue
        Me.PivotGridField_cliente.Appearance.Cell.Options.UseBackColor = True
        Me.PivotGridField_cliente.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.PivotGridField_cliente.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_cliente.Appearance.CellTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.PivotGridField_cliente.Appearance.CellTotal.Options.UseBackColor = True
        Me.PivotGridField_cliente.Appearance.Header.BackColor = System.Drawing.Color.AliceBlue
        Me.PivotGridField_cliente.Appearance.Header.Options.UseBackColor = True
        Me.PivotGridField_cliente.Appearance.Value.BackColor = System.Drawing.Color.AliceBlue
        Me.PivotGridField_cliente.Appearance.Value.Options.UseBackColor = True
        Me.PivotGridField_cliente.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.PivotGridField_cliente.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_cliente.Appearance.ValueTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.PivotGridField_cliente.Appearance.ValueTotal.Options.UseBackColor = True
        Me.PivotGridField_cliente.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField_cliente.AreaIndex = 2
        Me.PivotGridField_cliente.Caption = "Cliente"
        DataSourceColumnBinding13.ColumnName = "cliente"
        Me.PivotGridField_cliente.DataBinding = DataSourceColumnBinding13
        Me.PivotGridField_cliente.DisplayFolder = "Cliente"
        Me.PivotGridField_cliente.Name = "PivotGridField_cliente"
        Me.PivotGridField_cliente.Width = 150
        '
        'PivotGridField_cod_colab
        '
        Me.PivotGridField_cod_colab.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_cod_colab.AreaIndex = 11
        Me.PivotGridField_cod_colab.Caption = "Cod colab"
        DataSourceColumnBinding14.ColumnName = "cod_colab"
        Me.PivotGridField_cod_colab.DataBinding = DataSourceColumnBinding14
        Me.PivotGridField_cod_colab.DisplayFolder = "Fuerza de ventas"
        Me.PivotGridField_cod_colab.Name = "PivotGridField_cod_colab"
        Me.PivotGridField_cod_colab.Visible = False
        '
        'PivotGridField_colaborador
        '
        Me.PivotGridField_colaborador.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_colaborador.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField_colaborador.AreaIndex = 1
        Me.PivotGridField_colaborador.Caption = "Colaborador"
        DataSourceColumnBinding15.ColumnName = "colaborador"
        Me.PivotGridField_colaborador.DataBinding = DataSourceColumnBinding15
        Me.PivotGridField_colaborador.DisplayFolder = "Fuerza de ventas"
        Me.PivotGridField_colaborador.Name = "PivotGridField_colaborador"
        Me.PivotGridField_colaborador.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        '
        'PivotGridField_cod_sup
        '
        Me.PivotGridField_cod_sup.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_cod_sup.AreaIndex = 12
        Me.PivotGridField_cod_sup.Caption = "Cod sup"
        DataSourceColumnBinding16.ColumnName = "cod_sup"
        Me.PivotGridField_cod_sup.DataBinding = DataSourceColumnBinding16
        Me.PivotGridField_cod_sup.DisplayFolder = "Fuerza de ventas"
        Me.PivotGridField_cod_sup.Name = "PivotGridField_cod_sup"
        Me.PivotGridField_cod_sup.Visible = False
        '
        'PivotGridField_supervisor
        '
        Me.PivotGridField_supervisor.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_supervisor.AreaIndex = 10
        Me.PivotGridField_supervisor.Caption = "Supervisor"
        DataSourceColumnBinding17.ColumnName = "supervisor"
        Me.PivotGridField_supervisor.DataBinding = DataSourceColumnBinding17
        Me.PivotGridField_supervisor.DisplayFolder = "Fuerza de ventas"
        Me.PivotGridField_supervisor.Name = "PivotGridField_supervisor"
        '
        'PivotGridField_cod_linea
        '
        Me.PivotGridField_cod_linea.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_cod_linea.Appearance.Cell.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_cod_linea.Appearance.Cell.Options.UseBackColor = True
        Me.PivotGridField_cod_linea.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_cod_linea.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_cod_linea.Appearance.CellTotal.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_cod_linea.Appearance.CellTotal.Options.UseBackColor = True
        Me.PivotGridField_cod_linea.Appearance.Header.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_cod_linea.Appearance.Header.Options.UseBackColor = True
        Me.PivotGridField_cod_linea.Appearance.Value.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_cod_linea.Appearance.Value.Options.UseBackColor = True
        Me.PivotGridField_cod_linea.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_cod_linea.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_cod_linea.Appearance.ValueTotal.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_cod_linea.Appearance.ValueTotal.Options.UseBackColor = True
        Me.PivotGridField_cod_linea.AreaIndex = 15
        Me.PivotGridField_cod_linea.Caption = "Cod linea"
        DataSourceColumnBinding18.ColumnName = "cod_linea"
        Me.PivotGridField_cod_linea.DataBinding = DataSourceColumnBinding18
        Me.PivotGridField_cod_linea.DisplayFolder = "Línea - producto"
        Me.PivotGridField_cod_linea.Name = "PivotGridField_cod_linea"
        Me.PivotGridField_cod_linea.Visible = False
        '
        'PivotGridField_linea
        '
        Me.PivotGridField_linea.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_linea.Appearance.Cell.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_linea.Appearance.Cell.Options.UseBackColor = True
        Me.PivotGridField_linea.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_linea.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_linea.Appearance.CellTotal.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_linea.Appearance.CellTotal.Options.UseBackColor = True
        Me.PivotGridField_linea.Appearance.Header.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_linea.Appearance.Header.Options.UseBackColor = True
        Me.PivotGridField_linea.Appearance.Value.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_linea.Appearance.Value.Options.UseBackColor = True
        Me.PivotGridField_linea.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_linea.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_linea.Appearance.ValueTotal.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_linea.Appearance.ValueTotal.Options.UseBackColor = True
        Me.PivotGridField_linea.AreaIndex = 14
        Me.PivotGridField_linea.Caption = "Linea"
        DataSourceColumnBinding19.ColumnName = "linea"
        Me.PivotGridField_linea.DataBinding = DataSourceColumnBinding19
        Me.PivotGridField_linea.DisplayFolder = "Línea - producto"
        Me.PivotGridField_linea.Name = "PivotGridField_linea"
        Me.PivotGridField_linea.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        '
        'PivotGridField_producto
        '
        Me.PivotGridField_producto.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_producto.Appearance.Cell.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_producto.Appearance.Cell.Options.UseBackColor = True
        Me.PivotGridField_producto.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_producto.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_producto.Appearance.CellTotal.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_producto.Appearance.CellTotal.Options.UseBackColor = True
        Me.PivotGridField_producto.Appearance.Header.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_producto.Appearance.Header.Options.UseBackColor = True
        Me.PivotGridField_producto.Appearance.Value.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_producto.Appearance.Value.Options.UseBackColor = True
        Me.PivotGridField_producto.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_producto.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_producto.Appearance.ValueTotal.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_producto.Appearance.ValueTotal.Options.UseBackColor = True
        Me.PivotGridField_producto.AreaIndex = 15
        Me.PivotGridField_producto.Caption = "Producto"
        DataSourceColumnBinding20.ColumnName = "producto"
        Me.PivotGridField_producto.DataBinding = DataSourceColumnBinding20
        Me.PivotGridField_producto.DisplayFolder = "Línea - producto"
        Me.PivotGridField_producto.Name = "PivotGridField_producto"
        '
        'PivotGridField_categoria_item
        '
        Me.PivotGridField_categoria_item.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_categoria_item.Appearance.Cell.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_categoria_item.Appearance.Cell.Options.UseBackColor = True
        Me.PivotGridField_categoria_item.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_categoria_item.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_categoria_item.Appearance.CellTotal.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_categoria_item.Appearance.CellTotal.Options.UseBackColor = True
        Me.PivotGridField_categoria_item.Appearance.Header.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_categoria_item.Appearance.Header.Options.UseBackColor = True
        Me.PivotGridField_categoria_item.Appearance.Value.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_categoria_item.Appearance.Value.Options.UseBackColor = True
        Me.PivotGridField_categoria_item.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_categoria_item.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_categoria_item.Appearance.ValueTotal.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_categoria_item.Appearance.ValueTotal.Options.UseBackColor = True
        Me.PivotGridField_categoria_item.AreaIndex = 16
        Me.PivotGridField_categoria_item.Caption = "Categoría Item"
        DataSourceColumnBinding21.ColumnName = "categoria_item"
        Me.PivotGridField_categoria_item.DataBinding = DataSourceColumnBinding21
        Me.PivotGridField_categoria_item.DisplayFolder = "Línea - producto"
        Me.PivotGridField_categoria_item.Name = "PivotGridField_categoria_item"
        '
        'PivotGridField_familia_item
        '
        Me.PivotGridField_familia_item.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_familia_item.Appearance.Cell.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_familia_item.Appearance.Cell.Options.UseBackColor = True
        Me.PivotGridField_familia_item.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_familia_item.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_familia_item.Appearance.CellTotal.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_familia_item.Appearance.CellTotal.Options.UseBackColor = True
        Me.PivotGridField_familia_item.Appearance.Header.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_familia_item.Appearance.Header.Options.UseBackColor = True
        Me.PivotGridField_familia_item.Appearance.Value.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_familia_item.Appearance.Value.Options.UseBackColor = True
        Me.PivotGridField_familia_item.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_familia_item.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_familia_item.Appearance.ValueTotal.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_familia_item.Appearance.ValueTotal.Options.UseBackColor = True
        Me.PivotGridField_familia_item.AreaIndex = 17
        Me.PivotGridField_familia_item.Caption = "Familia item"
        DataSourceColumnBinding22.ColumnName = "familia_item"
        Me.PivotGridField_familia_item.DataBinding = DataSourceColumnBinding22
        Me.PivotGridField_familia_item.DisplayFolder = "Línea - producto"
        Me.PivotGridField_familia_item.Name = "PivotGridField_familia_item"
        Me.PivotGridField_familia_item.Visible = False
        '
        'PivotGridField_item_cod
        '
        Me.PivotGridField_item_cod.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_item_cod.Appearance.Cell.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_item_cod.Appearance.Cell.Options.UseBackColor = True
        Me.PivotGridField_item_cod.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_item_cod.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_item_cod.Appearance.CellTotal.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_item_cod.Appearance.CellTotal.Options.UseBackColor = True
        Me.PivotGridField_item_cod.Appearance.Header.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_item_cod.Appearance.Header.Options.UseBackColor = True
        Me.PivotGridField_item_cod.Appearance.Value.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_item_cod.Appearance.Value.Options.UseBackColor = True
        Me.PivotGridField_item_cod.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_item_cod.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_item_cod.Appearance.ValueTotal.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_item_cod.Appearance.ValueTotal.Options.UseBackColor = True
        Me.PivotGridField_item_cod.AreaIndex = 19
        Me.PivotGridField_item_cod.Caption = "Cod Item"
        DataSourceColumnBinding23.ColumnName = "item_cod"
        Me.PivotGridField_item_cod.DataBinding = DataSourceColumnBinding23
        Me.PivotGridField_item_cod.DisplayFolder = "Línea - producto"
        Me.PivotGridField_item_cod.Name = "PivotGridField_item_cod"
        Me.PivotGridField_item_cod.Visible = False
        '
        'PivotGridField_item
        '
        Me.PivotGridField_item.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_item.Appearance.Cell.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_item.Appearance.Cell.Options.UseBackColor = True
        Me.PivotGridField_item.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_item.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_item.Appearance.CellTotal.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_item.Appearance.CellTotal.Options.UseBackColor = True
        Me.PivotGridField_item.Appearance.Header.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_item.Appearance.Header.Options.UseBackColor = True
        Me.PivotGridField_item.Appearance.Value.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_item.Appearance.Value.Options.UseBackColor = True
        Me.PivotGridField_item.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_item.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_item.Appearance.ValueTotal.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_item.Appearance.ValueTotal.Options.UseBackColor = True
        Me.PivotGridField_item.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField_item.AreaIndex = 4
        Me.PivotGridField_item.Caption = "Item"
        DataSourceColumnBinding24.ColumnName = "item"
        Me.PivotGridField_item.DataBinding = DataSourceColumnBinding24
        Me.PivotGridField_item.DisplayFolder = "Línea - producto"
        Me.PivotGridField_item.Name = "PivotGridField_item"
        Me.PivotGridField_item.Width = 150
        '
        'PivotGridField_estado_item
        '
        Me.PivotGridField_estado_item.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_estado_item.Appearance.Cell.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_estado_item.Appearance.Cell.Options.UseBackColor = True
        Me.PivotGridField_estado_item.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_estado_item.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_estado_item.Appearance.CellTotal.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_estado_item.Appearance.CellTotal.Options.UseBackColor = True
        Me.PivotGridField_estado_item.Appearance.Header.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_estado_item.Appearance.Header.Options.UseBackColor = True
        Me.PivotGridField_estado_item.Appearance.Value.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_estado_item.Appearance.Value.Options.UseBackColor = True
        Me.PivotGridField_estado_item.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_estado_item.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_estado_item.Appearance.ValueTotal.BackColor = System.Drawing.Color.Ivory
        Me.PivotGridField_estado_item.Appearance.ValueTotal.Options.UseBackColor = True
        Me.PivotGridField_estado_item.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField_estado_item.AreaIndex = 0
        Me.PivotGridField_estado_item.Caption = "Estado item"
        DataSourceColumnBinding25.ColumnName = "estado_item"
        Me.PivotGridField_estado_item.DataBinding = DataSourceColumnBinding25
        Me.PivotGridField_estado_item.DisplayFolder = "Línea - producto"
        Me.PivotGridField_estado_item.Name = "PivotGridField_estado_item"
        '
        'PivotGridField_marca
        '
        Me.PivotGridField_marca.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_marca.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField_marca.AreaIndex = 3
        Me.PivotGridField_marca.Caption = "Marca"
        DataSourceColumnBinding26.ColumnName = "marca"
        Me.PivotGridField_marca.DataBinding = DataSourceColumnBinding26
        Me.PivotGridField_marca.DisplayFolder = "Línea - producto"
        Me.PivotGridField_marca.Name = "PivotGridField_marca"
        '
        'PivotGridField_distrito
        '
        Me.PivotGridField_distrito.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_distrito.Appearance.Cell.BackColor = System.Drawing.Color.MintCream
        Me.PivotGridField_distrito.Appearance.Cell.Options.UseBackColor = True
        Me.PivotGridField_distrito.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.MintCream
        Me.PivotGridField_distrito.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_distrito.Appearance.CellTotal.BackColor = System.Drawing.Color.MintCream
        Me.PivotGridField_distrito.Appearance.CellTotal.Options.UseBackColor = True
        Me.PivotGridField_distrito.Appearance.Header.BackColor = System.Drawing.Color.MintCream
        Me.PivotGridField_distrito.Appearance.Header.Options.UseBackColor = True
        Me.PivotGridField_distrito.Appearance.Value.BackColor = System.Drawing.Color.MintCream
        Me.PivotGridField_distrito.Appearance.Value.Options.UseBackColor = True
        Me.PivotGridField_distrito.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.MintCream
        Me.PivotGridField_distrito.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_distrito.Appearance.ValueTotal.BackColor = System.Drawing.Color.MintCream
        Me.PivotGridField_distrito.Appearance.ValueTotal.Options.UseBackColor = True
        Me.PivotGridField_distrito.AreaIndex = 12
        Me.PivotGridField_distrito.Caption = "Distrito"
        DataSourceColumnBinding27.ColumnName = "distrito"
        Me.PivotGridField_distrito.DataBinding = DataSourceColumnBinding27
        Me.PivotGridField_distrito.DisplayFolder = "Regional"
        Me.PivotGridField_distrito.Name = "PivotGridField_distrito"
        Me.PivotGridField_distrito.Visible = False
        '
        'PivotGridField_provincia
        '
        Me.PivotGridField_provincia.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_provincia.Appearance.Cell.BackColor = System.Drawing.Color.MintCream
        Me.PivotGridField_provincia.Appearance.Cell.Options.UseBackColor = True
        Me.PivotGridField_provincia.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.MintCream
        Me.PivotGridField_provincia.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_provincia.Appearance.CellTotal.BackColor = System.Drawing.Color.MintCream
        Me.PivotGridField_provincia.Appearance.CellTotal.Options.UseBackColor = True
        Me.PivotGridField_provincia.Appearance.Header.BackColor = System.Drawing.Color.MintCream
        Me.PivotGridField_provincia.Appearance.Header.Options.UseBackColor = True
        Me.PivotGridField_provincia.Appearance.Value.BackColor = System.Drawing.Color.MintCream
        Me.PivotGridField_provincia.Appearance.Value.Options.UseBackColor = True
        Me.PivotGridField_provincia.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.MintCream
        Me.PivotGridField_provincia.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_provincia.Appearance.ValueTotal.BackColor = System.Drawing.Color.MintCream
        Me.PivotGridField_provincia.Appearance.ValueTotal.Options.UseBackColor = True
        Me.PivotGridField_provincia.AreaIndex = 12
        Me.PivotGridField_provincia.Caption = "Provincia"
        DataSourceColumnBinding28.ColumnName = "provincia"
        Me.PivotGridField_provincia.DataBinding = DataSourceColumnBinding28
        Me.PivotGridField_provincia.DisplayFolder = "Regional"
        Me.PivotGridField_provincia.Name = "PivotGridField_provincia"
        '
        'PivotGridField_region
        '
        Me.PivotGridField_region.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_region.Appearance.Cell.BackColor = System.Drawing.Color.MintCream
        Me.PivotGridField_region.Appearance.Cell.Options.UseBackColor = True
        Me.PivotGridField_region.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.MintCream
        Me.PivotGridField_region.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_region.Appearance.CellTotal.BackColor = System.Drawing.Color.MintCream
        Me.PivotGridField_region.Appearance.CellTotal.Options.UseBackColor = True
        Me.PivotGridField_region.Appearance.Header.BackColor = System.Drawing.Color.MintCream
        Me.PivotGridField_region.Appearance.Header.Options.UseBackColor = True
        Me.PivotGridField_region.Appearance.Value.BackColor = System.Drawing.Color.MintCream
        Me.PivotGridField_region.Appearance.Value.Options.UseBackColor = True
        Me.PivotGridField_region.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.MintCream
        Me.PivotGridField_region.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_region.Appearance.ValueTotal.BackColor = System.Drawing.Color.MintCream
        Me.PivotGridField_region.Appearance.ValueTotal.Options.UseBackColor = True
        Me.PivotGridField_region.AreaIndex = 11
        Me.PivotGridField_region.Caption = "Region"
        DataSourceColumnBinding29.ColumnName = "region"
        Me.PivotGridField_region.DataBinding = DataSourceColumnBinding29
        Me.PivotGridField_region.DisplayFolder = "Regional"
        Me.PivotGridField_region.Name = "PivotGridField_region"
        '
        'PivotGridField_ciudad
        '
        Me.PivotGridField_ciudad.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_ciudad.Appearance.Cell.BackColor = System.Drawing.Color.MintCream
        Me.PivotGridField_ciudad.Appearance.Cell.Options.UseBackColor = True
        Me.PivotGridField_ciudad.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.MintCream
        Me.PivotGridField_ciudad.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_ciudad.Appearance.CellTotal.BackColor = System.Drawing.Color.MintCream
        Me.PivotGridField_ciudad.Appearance.CellTotal.Options.UseBackColor = True
        Me.PivotGridField_ciudad.Appearance.Header.BackColor = System.Drawing.Color.MintCream
        Me.PivotGridField_ciudad.Appearance.Header.Options.UseBackColor = True
        Me.PivotGridField_ciudad.Appearance.Value.BackColor = System.Drawing.Color.MintCream
        Me.PivotGridField_ciudad.Appearance.Value.Options.UseBackColor = True
        Me.PivotGridField_ciudad.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.MintCream
        Me.PivotGridField_ciudad.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_ciudad.Appearance.ValueTotal.BackColor = System.Drawing.Color.MintCream
        Me.PivotGridField_ciudad.Appearance.ValueTotal.Options.UseBackColor = True
        Me.PivotGridField_ciudad.AreaIndex = 13
        Me.PivotGridField_ciudad.Caption = "Ciudad"
        DataSourceColumnBinding30.ColumnName = "ciudad"
        Me.PivotGridField_ciudad.DataBinding = DataSourceColumnBinding30
        Me.PivotGridField_ciudad.DisplayFolder = "Regional"
        Me.PivotGridField_ciudad.Name = "PivotGridField_ciudad"
        Me.PivotGridField_ciudad.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        '
        'PivotGridField_poblacion
        '
        Me.PivotGridField_poblacion.AllowedAreas = CType(((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.RowArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.ColumnArea) _
            Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_poblacion.Appearance.Cell.BackColor = System.Drawing.Color.MintCream
        Me.PivotGridField_poblacion.Appearance.Cell.Options.UseBackColor = True
        Me.PivotGridField_poblacion.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.MintCream
        Me.PivotGridField_poblacion.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_poblacion.Appearance.CellTotal.BackColor = System.Drawing.Color.MintCream
        Me.PivotGridField_poblacion.Appearance.CellTotal.Options.UseBackColor = True
        Me.PivotGridField_poblacion.Appearance.Header.BackColor = System.Drawing.Color.MintCream
        Me.PivotGridField_poblacion.Appearance.Header.Options.UseBackColor = True
        Me.PivotGridField_poblacion.Appearance.Value.BackColor = System.Drawing.Color.MintCream
        Me.PivotGridField_poblacion.Appearance.Value.Options.UseBackColor = True
        Me.PivotGridField_poblacion.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.MintCream
        Me.PivotGridField_poblacion.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_poblacion.Appearance.ValueTotal.BackColor = System.Drawing.Color.MintCream
        Me.PivotGridField_poblacion.Appearance.ValueTotal.Options.UseBackColor = True
        Me.PivotGridField_poblacion.AreaIndex = 16
        Me.PivotGridField_poblacion.Caption = "Población"
        DataSourceColumnBinding31.ColumnName = "poblacion"
        Me.PivotGridField_poblacion.DataBinding = DataSourceColumnBinding31
        Me.PivotGridField_poblacion.DisplayFolder = "Regional"
        Me.PivotGridField_poblacion.Name = "PivotGridField_poblacion"
        Me.PivotGridField_poblacion.Visible = False
        '
        'PivotGridField_pedido_unidades_reales
        '
        Me.PivotGridField_pedido_unidades_reales.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_pedido_unidades_reales.Appearance.Cell.BackColor = System.Drawing.Color.Beige
        Me.PivotGridField_pedido_unidades_reales.Appearance.Cell.Options.UseBackColor = True
        Me.PivotGridField_pedido_unidades_reales.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.Beige
        Me.PivotGridField_pedido_unidades_reales.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_pedido_unidades_reales.Appearance.CellTotal.BackColor = System.Drawing.Color.Beige
        Me.PivotGridField_pedido_unidades_reales.Appearance.CellTotal.Options.UseBackColor = True
        Me.PivotGridField_pedido_unidades_reales.Appearance.Header.BackColor = System.Drawing.Color.Beige
        Me.PivotGridField_pedido_unidades_reales.Appearance.Header.Options.UseBackColor = True
        Me.PivotGridField_pedido_unidades_reales.Appearance.Value.BackColor = System.Drawing.Color.Beige
        Me.PivotGridField_pedido_unidades_reales.Appearance.Value.Options.UseBackColor = True
        Me.PivotGridField_pedido_unidades_reales.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.Beige
        Me.PivotGridField_pedido_unidades_reales.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_pedido_unidades_reales.Appearance.ValueTotal.BackColor = System.Drawing.Color.Beige
        Me.PivotGridField_pedido_unidades_reales.Appearance.ValueTotal.Options.UseBackColor = True
        Me.PivotGridField_pedido_unidades_reales.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.PivotGridField_pedido_unidades_reales.AreaIndex = 0
        Me.PivotGridField_pedido_unidades_reales.Caption = "Items(U) pedido"
        DataSourceColumnBinding32.ColumnName = "pedido_unidades_reales"
        Me.PivotGridField_pedido_unidades_reales.DataBinding = DataSourceColumnBinding32
        Me.PivotGridField_pedido_unidades_reales.DisplayFolder = "Medidas\Pedido"
        Me.PivotGridField_pedido_unidades_reales.Name = "PivotGridField_pedido_unidades_reales"
        '
        'PivotGridField_pedido_unidades_bonificadas
        '
        Me.PivotGridField_pedido_unidades_bonificadas.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_pedido_unidades_bonificadas.Appearance.Cell.BackColor = System.Drawing.Color.Beige
        Me.PivotGridField_pedido_unidades_bonificadas.Appearance.Cell.Options.UseBackColor = True
        Me.PivotGridField_pedido_unidades_bonificadas.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.Beige
        Me.PivotGridField_pedido_unidades_bonificadas.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_pedido_unidades_bonificadas.Appearance.CellTotal.BackColor = System.Drawing.Color.Beige
        Me.PivotGridField_pedido_unidades_bonificadas.Appearance.CellTotal.Options.UseBackColor = True
        Me.PivotGridField_pedido_unidades_bonificadas.Appearance.Header.BackColor = System.Drawing.Color.Beige
        Me.PivotGridField_pedido_unidades_bonificadas.Appearance.Header.Options.UseBackColor = True
        Me.PivotGridField_pedido_unidades_bonificadas.Appearance.Value.BackColor = System.Drawing.Color.Beige
        Me.PivotGridField_pedido_unidades_bonificadas.Appearance.Value.Options.UseBackColor = True
        Me.PivotGridField_pedido_unidades_bonificadas.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.Beige
        Me.PivotGridField_pedido_unidades_bonificadas.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_pedido_unidades_bonificadas.Appearance.ValueTotal.BackColor = System.Drawing.Color.Beige
        Me.PivotGridField_pedido_unidades_bonificadas.Appearance.ValueTotal.Options.UseBackColor = True
        Me.PivotGridField_pedido_unidades_bonificadas.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.PivotGridField_pedido_unidades_bonificadas.AreaIndex = 1
        Me.PivotGridField_pedido_unidades_bonificadas.Caption = "Bonif.(U) pedido"
        DataSourceColumnBinding33.ColumnName = "pedido_unidades_bonificadas"
        Me.PivotGridField_pedido_unidades_bonificadas.DataBinding = DataSourceColumnBinding33
        Me.PivotGridField_pedido_unidades_bonificadas.DisplayFolder = "Medidas\Pedido"
        Me.PivotGridField_pedido_unidades_bonificadas.Name = "PivotGridField_pedido_unidades_bonificadas"
        '
        'PivotGridField_pedido_valor_venta_pvf
        '
        Me.PivotGridField_pedido_valor_venta_pvf.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_pedido_valor_venta_pvf.Appearance.Cell.BackColor = System.Drawing.Color.Beige
        Me.PivotGridField_pedido_valor_venta_pvf.Appearance.Cell.Options.UseBackColor = True
        Me.PivotGridField_pedido_valor_venta_pvf.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.Beige
        Me.PivotGridField_pedido_valor_venta_pvf.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_pedido_valor_venta_pvf.Appearance.CellTotal.BackColor = System.Drawing.Color.Beige
        Me.PivotGridField_pedido_valor_venta_pvf.Appearance.CellTotal.Options.UseBackColor = True
        Me.PivotGridField_pedido_valor_venta_pvf.Appearance.Header.BackColor = System.Drawing.Color.Beige
        Me.PivotGridField_pedido_valor_venta_pvf.Appearance.Header.Options.UseBackColor = True
        Me.PivotGridField_pedido_valor_venta_pvf.Appearance.Value.BackColor = System.Drawing.Color.Beige
        Me.PivotGridField_pedido_valor_venta_pvf.Appearance.Value.Options.UseBackColor = True
        Me.PivotGridField_pedido_valor_venta_pvf.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.Beige
        Me.PivotGridField_pedido_valor_venta_pvf.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_pedido_valor_venta_pvf.Appearance.ValueTotal.BackColor = System.Drawing.Color.Beige
        Me.PivotGridField_pedido_valor_venta_pvf.Appearance.ValueTotal.Options.UseBackColor = True
        Me.PivotGridField_pedido_valor_venta_pvf.AreaIndex = 21
        Me.PivotGridField_pedido_valor_venta_pvf.Caption = "PVF($)"
        DataSourceColumnBinding34.ColumnName = "pedido_valor_venta_pvf"
        Me.PivotGridField_pedido_valor_venta_pvf.DataBinding = DataSourceColumnBinding34
        Me.PivotGridField_pedido_valor_venta_pvf.DisplayFolder = "Medidas\Pedido"
        Me.PivotGridField_pedido_valor_venta_pvf.Name = "PivotGridField_pedido_valor_venta_pvf"
        Me.PivotGridField_pedido_valor_venta_pvf.Visible = False
        '
        'PivotGridField_pedido_valor_venta_pvp
        '
        Me.PivotGridField_pedido_valor_venta_pvp.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_pedido_valor_venta_pvp.Appearance.Cell.BackColor = System.Drawing.Color.Beige
        Me.PivotGridField_pedido_valor_venta_pvp.Appearance.Cell.Options.UseBackColor = True
        Me.PivotGridField_pedido_valor_venta_pvp.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.Beige
        Me.PivotGridField_pedido_valor_venta_pvp.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_pedido_valor_venta_pvp.Appearance.CellTotal.BackColor = System.Drawing.Color.Beige
        Me.PivotGridField_pedido_valor_venta_pvp.Appearance.CellTotal.Options.UseBackColor = True
        Me.PivotGridField_pedido_valor_venta_pvp.Appearance.Header.BackColor = System.Drawing.Color.Beige
        Me.PivotGridField_pedido_valor_venta_pvp.Appearance.Header.Options.UseBackColor = True
        Me.PivotGridField_pedido_valor_venta_pvp.Appearance.Value.BackColor = System.Drawing.Color.Beige
        Me.PivotGridField_pedido_valor_venta_pvp.Appearance.Value.Options.UseBackColor = True
        Me.PivotGridField_pedido_valor_venta_pvp.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.Beige
        Me.PivotGridField_pedido_valor_venta_pvp.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_pedido_valor_venta_pvp.Appearance.ValueTotal.BackColor = System.Drawing.Color.Beige
        Me.PivotGridField_pedido_valor_venta_pvp.Appearance.ValueTotal.Options.UseBackColor = True
        Me.PivotGridField_pedido_valor_venta_pvp.AreaIndex = 21
        Me.PivotGridField_pedido_valor_venta_pvp.Caption = "PVP($)"
        DataSourceColumnBinding35.ColumnName = "pedido_valor_venta_pvp"
        Me.PivotGridField_pedido_valor_venta_pvp.DataBinding = DataSourceColumnBinding35
        Me.PivotGridField_pedido_valor_venta_pvp.DisplayFolder = "Medidas\Pedido"
        Me.PivotGridField_pedido_valor_venta_pvp.Name = "PivotGridField_pedido_valor_venta_pvp"
        Me.PivotGridField_pedido_valor_venta_pvp.Visible = False
        '
        'PivotGridField_pedido_valor_descuento
        '
        Me.PivotGridField_pedido_valor_descuento.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_pedido_valor_descuento.Appearance.Cell.BackColor = System.Drawing.Color.Beige
        Me.PivotGridField_pedido_valor_descuento.Appearance.Cell.Options.UseBackColor = True
        Me.PivotGridField_pedido_valor_descuento.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.Beige
        Me.PivotGridField_pedido_valor_descuento.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_pedido_valor_descuento.Appearance.CellTotal.BackColor = System.Drawing.Color.Beige
        Me.PivotGridField_pedido_valor_descuento.Appearance.CellTotal.Options.UseBackColor = True
        Me.PivotGridField_pedido_valor_descuento.Appearance.Header.BackColor = System.Drawing.Color.Beige
        Me.PivotGridField_pedido_valor_descuento.Appearance.Header.Options.UseBackColor = True
        Me.PivotGridField_pedido_valor_descuento.Appearance.Value.BackColor = System.Drawing.Color.Beige
        Me.PivotGridField_pedido_valor_descuento.Appearance.Value.Options.UseBackColor = True
        Me.PivotGridField_pedido_valor_descuento.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.Beige
        Me.PivotGridField_pedido_valor_descuento.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_pedido_valor_descuento.Appearance.ValueTotal.BackColor = System.Drawing.Color.Beige
        Me.PivotGridField_pedido_valor_descuento.Appearance.ValueTotal.Options.UseBackColor = True
        Me.PivotGridField_pedido_valor_descuento.AreaIndex = 17
        Me.PivotGridField_pedido_valor_descuento.Caption = "Descuento(%)"
        DataSourceColumnBinding36.ColumnName = "pedido_valor_descuento"
        Me.PivotGridField_pedido_valor_descuento.DataBinding = DataSourceColumnBinding36
        Me.PivotGridField_pedido_valor_descuento.DisplayFolder = "Medidas\Pedido"
        Me.PivotGridField_pedido_valor_descuento.Name = "PivotGridField_pedido_valor_descuento"
        '
        'PivotGridField_pedido_utilidad
        '
        Me.PivotGridField_pedido_utilidad.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_pedido_utilidad.Appearance.Cell.BackColor = System.Drawing.Color.Beige
        Me.PivotGridField_pedido_utilidad.Appearance.Cell.Options.UseBackColor = True
        Me.PivotGridField_pedido_utilidad.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.Beige
        Me.PivotGridField_pedido_utilidad.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_pedido_utilidad.Appearance.CellTotal.BackColor = System.Drawing.Color.Beige
        Me.PivotGridField_pedido_utilidad.Appearance.CellTotal.Options.UseBackColor = True
        Me.PivotGridField_pedido_utilidad.Appearance.Header.BackColor = System.Drawing.Color.Beige
        Me.PivotGridField_pedido_utilidad.Appearance.Header.Options.UseBackColor = True
        Me.PivotGridField_pedido_utilidad.Appearance.Value.BackColor = System.Drawing.Color.Beige
        Me.PivotGridField_pedido_utilidad.Appearance.Value.Options.UseBackColor = True
        Me.PivotGridField_pedido_utilidad.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.Beige
        Me.PivotGridField_pedido_utilidad.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_pedido_utilidad.Appearance.ValueTotal.BackColor = System.Drawing.Color.Beige
        Me.PivotGridField_pedido_utilidad.Appearance.ValueTotal.Options.UseBackColor = True
        Me.PivotGridField_pedido_utilidad.AreaIndex = 20
        Me.PivotGridField_pedido_utilidad.Caption = "Utilidad"
        DataSourceColumnBinding37.ColumnName = "pedido_utilidad"
        Me.PivotGridField_pedido_utilidad.DataBinding = DataSourceColumnBinding37
        Me.PivotGridField_pedido_utilidad.DisplayFolder = "Medidas\Pedido"
        Me.PivotGridField_pedido_utilidad.Name = "PivotGridField_pedido_utilidad"
        Me.PivotGridField_pedido_utilidad.Visible = False
        '
        'calcTotalPedidosSolicitados
        '
        Me.calcTotalPedidosSolicitados.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.calcTotalPedidosSolicitados.Appearance.Cell.BackColor = System.Drawing.Color.Beige
        Me.calcTotalPedidosSolicitados.Appearance.Cell.Options.UseBackColor = True
        Me.calcTotalPedidosSolicitados.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.Beige
        Me.calcTotalPedidosSolicitados.Appearance.CellGrandTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.calcTotalPedidosSolicitados.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.calcTotalPedidosSolicitados.Appearance.CellGrandTotal.Options.UseFont = True
        Me.calcTotalPedidosSolicitados.Appearance.CellTotal.BackColor = System.Drawing.Color.Beige
        Me.calcTotalPedidosSolicitados.Appearance.CellTotal.Options.UseBackColor = True
        Me.calcTotalPedidosSolicitados.Appearance.Header.BackColor = System.Drawing.Color.Beige
        Me.calcTotalPedidosSolicitados.Appearance.Header.Options.UseBackColor = True
        Me.calcTotalPedidosSolicitados.Appearance.Value.BackColor = System.Drawing.Color.Beige
        Me.calcTotalPedidosSolicitados.Appearance.Value.Options.UseBackColor = True
        Me.calcTotalPedidosSolicitados.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.Beige
        Me.calcTotalPedidosSolicitados.Appearance.ValueGrandTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.calcTotalPedidosSolicitados.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.calcTotalPedidosSolicitados.Appearance.ValueGrandTotal.Options.UseFont = True
        Me.calcTotalPedidosSolicitados.Appearance.ValueTotal.BackColor = System.Drawing.Color.Beige
        Me.calcTotalPedidosSolicitados.Appearance.ValueTotal.Options.UseBackColor = True
        Me.calcTotalPedidosSolicitados.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcTotalPedidosSolicitados.AreaIndex = 2
        Me.calcTotalPedidosSolicitados.Caption = "Items + Bonif (pedido)."
        ExpressionDataBinding1.Expression = "[PivotGridField_pedido_unidades_reales] + [PivotGridField_pedido_unidades_bonific" & _
    "adas]"
        Me.calcTotalPedidosSolicitados.DataBinding = ExpressionDataBinding1
        Me.calcTotalPedidosSolicitados.DisplayFolder = "Medidas\Pedido"
        Me.calcTotalPedidosSolicitados.Name = "calcTotalPedidosSolicitados"
        Me.calcTotalPedidosSolicitados.Width = 121
        '
        'PivotGridField_unidades_reales_despachadas
        '
        Me.PivotGridField_unidades_reales_despachadas.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_unidades_reales_despachadas.Appearance.Cell.BackColor = System.Drawing.Color.LightCyan
        Me.PivotGridField_unidades_reales_despachadas.Appearance.Cell.Options.UseBackColor = True
        Me.PivotGridField_unidades_reales_despachadas.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.LightCyan
        Me.PivotGridField_unidades_reales_despachadas.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_unidades_reales_despachadas.Appearance.CellTotal.BackColor = System.Drawing.Color.LightCyan
        Me.PivotGridField_unidades_reales_despachadas.Appearance.CellTotal.Options.UseBackColor = True
        Me.PivotGridField_unidades_reales_despachadas.Appearance.Header.BackColor = System.Drawing.Color.LightCyan
        Me.PivotGridField_unidades_reales_despachadas.Appearance.Header.Options.UseBackColor = True
        Me.PivotGridField_unidades_reales_despachadas.Appearance.Value.BackColor = System.Drawing.Color.LightCyan
        Me.PivotGridField_unidades_reales_despachadas.Appearance.Value.Options.UseBackColor = True
        Me.PivotGridField_unidades_reales_despachadas.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.LightCyan
        Me.PivotGridField_unidades_reales_despachadas.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_unidades_reales_despachadas.Appearance.ValueTotal.BackColor = System.Drawing.Color.LightCyan
        Me.PivotGridField_unidades_reales_despachadas.Appearance.ValueTotal.Options.UseBackColor = True
        Me.PivotGridField_unidades_reales_despachadas.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.PivotGridField_unidades_reales_despachadas.AreaIndex = 3
        Me.PivotGridField_unidades_reales_despachadas.Caption = "Items despachados"
        DataSourceColumnBinding38.ColumnName = "unidades_reales_despachadas"
        Me.PivotGridField_unidades_reales_despachadas.DataBinding = DataSourceColumnBinding38
        Me.PivotGridField_unidades_reales_despachadas.DisplayFolder = "Medidas\Despacho"
        Me.PivotGridField_unidades_reales_despachadas.Name = "PivotGridField_unidades_reales_despachadas"
        '
        'PivotGridField_unidades_bonificadas_despachadas
        '
        Me.PivotGridField_unidades_bonificadas_despachadas.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_unidades_bonificadas_despachadas.Appearance.Cell.BackColor = System.Drawing.Color.LightCyan
        Me.PivotGridField_unidades_bonificadas_despachadas.Appearance.Cell.Options.UseBackColor = True
        Me.PivotGridField_unidades_bonificadas_despachadas.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.LightCyan
        Me.PivotGridField_unidades_bonificadas_despachadas.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_unidades_bonificadas_despachadas.Appearance.CellTotal.BackColor = System.Drawing.Color.LightCyan
        Me.PivotGridField_unidades_bonificadas_despachadas.Appearance.CellTotal.Options.UseBackColor = True
        Me.PivotGridField_unidades_bonificadas_despachadas.Appearance.Header.BackColor = System.Drawing.Color.LightCyan
        Me.PivotGridField_unidades_bonificadas_despachadas.Appearance.Header.Options.UseBackColor = True
        Me.PivotGridField_unidades_bonificadas_despachadas.Appearance.Value.BackColor = System.Drawing.Color.LightCyan
        Me.PivotGridField_unidades_bonificadas_despachadas.Appearance.Value.Options.UseBackColor = True
        Me.PivotGridField_unidades_bonificadas_despachadas.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.LightCyan
        Me.PivotGridField_unidades_bonificadas_despachadas.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.PivotGridField_unidades_bonificadas_despachadas.Appearance.ValueTotal.BackColor = System.Drawing.Color.LightCyan
        Me.PivotGridField_unidades_bonificadas_despachadas.Appearance.ValueTotal.Options.UseBackColor = True
        Me.PivotGridField_unidades_bonificadas_despachadas.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.PivotGridField_unidades_bonificadas_despachadas.AreaIndex = 4
        Me.PivotGridField_unidades_bonificadas_despachadas.Caption = "Bonif. despachados"
        DataSourceColumnBinding39.ColumnName = "unidades_bonificadas_despachadas"
        Me.PivotGridField_unidades_bonificadas_despachadas.DataBinding = DataSourceColumnBinding39
        Me.PivotGridField_unidades_bonificadas_despachadas.DisplayFolder = "Medidas\Despacho"
        Me.PivotGridField_unidades_bonificadas_despachadas.Name = "PivotGridField_unidades_bonificadas_despachadas"
        '
        'calcTotalPedidosFespachados
        '
        Me.calcTotalPedidosFespachados.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.calcTotalPedidosFespachados.Appearance.Cell.BackColor = System.Drawing.Color.LightCyan
        Me.calcTotalPedidosFespachados.Appearance.Cell.Options.UseBackColor = True
        Me.calcTotalPedidosFespachados.Appearance.CellGrandTotal.BackColor = System.Drawing.Color.LightCyan
        Me.calcTotalPedidosFespachados.Appearance.CellGrandTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.calcTotalPedidosFespachados.Appearance.CellGrandTotal.Options.UseBackColor = True
        Me.calcTotalPedidosFespachados.Appearance.CellGrandTotal.Options.UseFont = True
        Me.calcTotalPedidosFespachados.Appearance.CellTotal.BackColor = System.Drawing.Color.LightCyan
        Me.calcTotalPedidosFespachados.Appearance.CellTotal.Options.UseBackColor = True
        Me.calcTotalPedidosFespachados.Appearance.Header.BackColor = System.Drawing.Color.LightCyan
        Me.calcTotalPedidosFespachados.Appearance.Header.Options.UseBackColor = True
        Me.calcTotalPedidosFespachados.Appearance.Value.BackColor = System.Drawing.Color.LightCyan
        Me.calcTotalPedidosFespachados.Appearance.Value.Options.UseBackColor = True
        Me.calcTotalPedidosFespachados.Appearance.ValueGrandTotal.BackColor = System.Drawing.Color.LightCyan
        Me.calcTotalPedidosFespachados.Appearance.ValueGrandTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.calcTotalPedidosFespachados.Appearance.ValueGrandTotal.Options.UseBackColor = True
        Me.calcTotalPedidosFespachados.Appearance.ValueGrandTotal.Options.UseFont = True
        Me.calcTotalPedidosFespachados.Appearance.ValueTotal.BackColor = System.Drawing.Color.LightCyan
        Me.calcTotalPedidosFespachados.Appearance.ValueTotal.Options.UseBackColor = True
        Me.calcTotalPedidosFespachados.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.calcTotalPedidosFespachados.AreaIndex = 5
        Me.calcTotalPedidosFespachados.Caption = "Items + Bonif (despachados)."
        ExpressionDataBinding2.Expression = "[PivotGridField_unidades_reales_despachadas] + [PivotGridField_unidades_bonifica" & _
    "das_despachadas]"
        Me.calcTotalPedidosFespachados.DataBinding = ExpressionDataBinding2
        Me.calcTotalPedidosFespachados.DisplayFolder = "Medidas\Pedido"
        Me.calcTotalPedidosFespachados.Name = "calcTotalPedidosFespachados"
        '
        'PivotGridField_saldo_unidades
        '
        Me.PivotGridField_saldo_unidades.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_saldo_unidades.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.PivotGridField_saldo_unidades.AreaIndex = 6
        Me.PivotGridField_saldo_unidades.Caption = "Saldo unidades"
        DataSourceColumnBinding40.ColumnName = "saldo_unidades"
        Me.PivotGridField_saldo_unidades.DataBinding = DataSourceColumnBinding40
        Me.PivotGridField_saldo_unidades.DisplayFolder = "Medidas\Saldo"
        Me.PivotGridField_saldo_unidades.Name = "PivotGridField_saldo_unidades"
        '
        'PivotGridField_saldo_bonificaciones
        '
        Me.PivotGridField_saldo_bonificaciones.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_saldo_bonificaciones.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.PivotGridField_saldo_bonificaciones.AreaIndex = 7
        Me.PivotGridField_saldo_bonificaciones.Caption = "Saldo bonificaciones"
        DataSourceColumnBinding41.ColumnName = "saldo_bonificaciones"
        Me.PivotGridField_saldo_bonificaciones.DataBinding = DataSourceColumnBinding41
        Me.PivotGridField_saldo_bonificaciones.DisplayFolder = "Medidas\Saldo"
        Me.PivotGridField_saldo_bonificaciones.Name = "PivotGridField_saldo_bonificaciones"
        '
        'PivotGridField_lead_time_pedido
        '
        Me.PivotGridField_lead_time_pedido.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_lead_time_pedido.AreaIndex = 5
        Me.PivotGridField_lead_time_pedido.Caption = "Lead time pedido"
        DataSourceColumnBinding42.ColumnName = "lead_time_pedido"
        Me.PivotGridField_lead_time_pedido.DataBinding = DataSourceColumnBinding42
        Me.PivotGridField_lead_time_pedido.DisplayFolder = "Medidas\Pedido"
        Me.PivotGridField_lead_time_pedido.Name = "PivotGridField_lead_time_pedido"
        Me.PivotGridField_lead_time_pedido.Visible = False
        '
        'PivotGridField_subtotal_pedido_valor_venta_pvf
        '
        Me.PivotGridField_subtotal_pedido_valor_venta_pvf.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_subtotal_pedido_valor_venta_pvf.AreaIndex = 23
        Me.PivotGridField_subtotal_pedido_valor_venta_pvf.Caption = "subtotal_pedido_valor_venta_pvf"
        DataSourceColumnBinding43.ColumnName = "subtotal_pedido_valor_venta_pvf"
        Me.PivotGridField_subtotal_pedido_valor_venta_pvf.DataBinding = DataSourceColumnBinding43
        Me.PivotGridField_subtotal_pedido_valor_venta_pvf.DisplayFolder = "Medidas\Otros"
        Me.PivotGridField_subtotal_pedido_valor_venta_pvf.Name = "PivotGridField_subtotal_pedido_valor_venta_pvf"
        Me.PivotGridField_subtotal_pedido_valor_venta_pvf.Visible = False
        '
        'PivotGridField_subtotal_pedido_valor_venta_pvp
        '
        Me.PivotGridField_subtotal_pedido_valor_venta_pvp.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_subtotal_pedido_valor_venta_pvp.AreaIndex = 23
        Me.PivotGridField_subtotal_pedido_valor_venta_pvp.Caption = "subtotal_pedido_valor_venta_pvp"
        DataSourceColumnBinding44.ColumnName = "subtotal_pedido_valor_venta_pvp"
        Me.PivotGridField_subtotal_pedido_valor_venta_pvp.DataBinding = DataSourceColumnBinding44
        Me.PivotGridField_subtotal_pedido_valor_venta_pvp.DisplayFolder = "Medidas\Otros"
        Me.PivotGridField_subtotal_pedido_valor_venta_pvp.Name = "PivotGridField_subtotal_pedido_valor_venta_pvp"
        Me.PivotGridField_subtotal_pedido_valor_venta_pvp.Visible = False
        '
        'PivotGridFieldsubtotal_pedido_valor_descuento
        '
        Me.PivotGridFieldsubtotal_pedido_valor_descuento.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridFieldsubtotal_pedido_valor_descuento.AreaIndex = 23
        Me.PivotGridFieldsubtotal_pedido_valor_descuento.Caption = "subtotal_pedido_valor_descuento"
        DataSourceColumnBinding45.ColumnName = "subtotal_pedido_valor_descuento"
        Me.PivotGridFieldsubtotal_pedido_valor_descuento.DataBinding = DataSourceColumnBinding45
        Me.PivotGridFieldsubtotal_pedido_valor_descuento.DisplayFolder = "Medidas\Otros"
        Me.PivotGridFieldsubtotal_pedido_valor_descuento.Name = "PivotGridFieldsubtotal_pedido_valor_descuento"
        Me.PivotGridFieldsubtotal_pedido_valor_descuento.Visible = False
        '
        'PivotGridField_subtotal_pedido_utilidad
        '
        Me.PivotGridField_subtotal_pedido_utilidad.AllowedAreas = CType((DevExpress.XtraPivotGrid.PivotGridAllowedAreas.FilterArea Or DevExpress.XtraPivotGrid.PivotGridAllowedAreas.DataArea), DevExpress.XtraPivotGrid.PivotGridAllowedAreas)
        Me.PivotGridField_subtotal_pedido_utilidad.AreaIndex = 23
        Me.PivotGridField_subtotal_pedido_utilidad.Caption = "subtotal_pedido_utilidad"
        DataSourceColumnBinding46.ColumnName = "subtotal_pedido_utilidad"
        Me.PivotGridField_subtotal_pedido_utilidad.DataBinding = DataSourceColumnBinding46
        Me.PivotGridField_subtotal_pedido_utilidad.DisplayFolder = "Medidas\Otros"
        Me.PivotGridField_subtotal_pedido_utilidad.Name = "PivotGridField_subtotal_pedido_utilidad"
        Me.PivotGridField_subtotal_pedido_utilidad.Visible = False
        '
        'PivotGridField1
        '
        Me.PivotGridField1.AreaIndex = 4
        Me.PivotGridField1.Caption = "Cod Pedido"
        DataSourceColumnBinding47.ColumnName = "cod_pedido"
        Me.PivotGridField1.DataBinding = DataSourceColumnBinding47
        Me.PivotGridField1.Name = "PivotGridField1"
        Me.PivotGridField1.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
        Me.PivotGridField1.Visible = False
        '
        'FluentDesignFormContainer1
        '
        Me.FluentDesignFormContainer1.Controls.Add(Me.SplitContainerControlPrincipal)
        Me.FluentDesignFormContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FluentDesignFormContainer1.Location = New System.Drawing.Point(0, 30)
        Me.FluentDesignFormContainer1.Name = "FluentDesignFormContainer1"
        Me.FluentDesignFormContainer1.Size = New System.Drawing.Size(1631, 825)
        Me.FluentDesignFormContainer1.TabIndex = 2
        '
        'prn_ImpresionInformes
        '
        Me.prn_ImpresionInformes.Links.AddRange(New Object() {Me.PrintableComponentLinkPivotGridControlP360AnaliticaPedidos})
        '
        'PrintableComponentLinkPivotGridControlP360AnaliticaPedidos
        '
        Me.PrintableComponentLinkPivotGridControlP360AnaliticaPedidos.Component = Me.PivotGridControlP360AnaliticaPedidos
        Me.PrintableComponentLinkPivotGridControlP360AnaliticaPedidos.Landscape = True
        Me.PrintableComponentLinkPivotGridControlP360AnaliticaPedidos.PaperKind = DevExpress.Drawing.Printing.DXPaperKind.A4
        Me.PrintableComponentLinkPivotGridControlP360AnaliticaPedidos.PrintingSystemBase = Me.prn_ImpresionInformes
        '
        'frmGestionPedidos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1631, 855)
        Me.ControlContainer = Me.FluentDesignFormContainer1
        Me.Controls.Add(Me.FluentDesignFormContainer1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.FluentDesignFormControl1)
        Me.FluentDesignFormControl = Me.FluentDesignFormControl1
        Me.Name = "frmGestionPedidos"
        Me.Text = "MODULO DE ADMINISTRACION Y GESTION DE DESPACHO DE PEDIDOS"
        CType(Me.VREPORTEHISTORICOPEDIDOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_V_REPORTE_HISTORICO_PEDIDOS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToolbarFormManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VCABECERAPEDIDOPED0001BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_V_CABECERAPEDIDO_PED0001, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FluentDesignFormControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridSplitContainer1.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridSplitContainer1.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridSplitContainer1.ResumeLayout(False)
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlDespachoItemsPedido, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewGridViewDespachoItemsPedido, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlPedidos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewPedidos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControlPrincipal.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPrincipal.Panel1.ResumeLayout(False)
        Me.SplitContainerControlPrincipal.Panel1.PerformLayout()
        CType(Me.SplitContainerControlPrincipal.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPrincipal.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControlPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPrincipal.ResumeLayout(False)
        CType(Me.PictureEditLogoEmpresaImplementacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControlPrincipal_Contenido.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPrincipal_Contenido.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControlPrincipal_Contenido.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPrincipal_Contenido.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControlPrincipal_Contenido, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPrincipal_Contenido.ResumeLayout(False)
        CType(Me.AccordionControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControlPrincipalGestionAdministracionyVisualizacionPedidos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControlPrincipalGestionAdministracionyVisualizacionPedidos.ResumeLayout(False)
        Me.XtraTabPage_AdministracionyGestionPedidos.ResumeLayout(False)
        Me.TabFormContentContainer1.ResumeLayout(False)
        CType(Me.SplitContainerControlAdministracionGestionPedidos.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlAdministracionGestionPedidos.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControlAdministracionGestionPedidos.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlAdministracionGestionPedidos.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControlAdministracionGestionPedidos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlAdministracionGestionPedidos.ResumeLayout(False)
        Me.XtraTabPage_VisualizacionPedidos.ResumeLayout(False)
        Me.XtraTabPage_VisualizacionDespachos.ResumeLayout(False)
        Me.XtraTabPage_CuboAnaliticoPedidos.ResumeLayout(False)
        CType(Me.SplitContainerControlAnaliticaPedidos.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlAnaliticaPedidos.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControlAnaliticaPedidos.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlAnaliticaPedidos.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControlAnaliticaPedidos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlAnaliticaPedidos.ResumeLayout(False)
        CType(Me.PivotGridControlP360AnaliticaPedidos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FluentDesignFormContainer1.ResumeLayout(False)
        CType(Me.prn_ImpresionInformes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
