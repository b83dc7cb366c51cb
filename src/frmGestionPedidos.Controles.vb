' Declares the fields of the frmGestionPedidos form, a partial class built on a DevExpress
' FluentDesignForm. These fields hold a bar shell, an accordion navigation list, a tab control
' whose pages host two data grids, two document viewers and a pivot grid, plus typed DataSet,
' BindingSource and TableAdapter trios and printing components. Each control field is Friend
' WithEvents, so Handles clauses anywhere in the partial class can attach to it, and assigning a
' new instance to such a field moves those handlers to the new object. The five trailing fields
' are form-level state shared by the class's methods; none is initialized here, so the Integers
' start at 0 and the menu and list references start as Nothing.
Imports Pharma360
Imports System.ComponentModel
Imports System.Security.AccessControl
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Window
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.CalendarControlViews
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports Newtonsoft.Json
Imports System.Net.Http
Imports System.Drawing.Printing
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraCharts
Imports DevExpress.PivotGrid
Imports DevExpress.XtraPrinting

Namespace Global.Jalneren
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmGestionPedidos
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The toolbar form manager owns the bar items declared below, and the four dock controls are
    ''' the edges where its bars can be placed, so bar items and dock controls belong to this one
    ''' manager.
    ''' </summary>
    Friend WithEvents ToolbarFormManager1 As DevExpress.XtraBars.ToolbarForm.ToolbarFormManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    ''' <summary>
    ''' The three sub-items and the docking menu item are menu entries of the manager's bars;
    ''' because they are WithEvents, a Handles clause can respond to their item clicks.
    ''' </summary>
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarSubItem2 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarSubItem3 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarDockingMenuItem1 As DevExpress.XtraBars.BarDockingMenuItem
    Friend WithEvents FluentDesignFormControl1 As DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl
    ''' <summary>
    ''' Each of the two trios here follows the typed DataSet pattern: the TableAdapter reads rows
    ''' into the matching table of its DataSet, and the BindingSource exposes that table to bound
    ''' controls, so a refill through the adapter shows up in every control bound to the source.
    ''' </summary>
    Friend WithEvents DS_V_REPORTE_HISTORICO_PEDIDOS As DS_V_REPORTE_HISTORICO_PEDIDOS
    Friend WithEvents VREPORTEHISTORICOPEDIDOSBindingSource As BindingSource
    Friend WithEvents V_REPORTE_HISTORICO_PEDIDOSTableAdapter As DS_V_REPORTE_HISTORICO_PEDIDOSTableAdapters.V_REPORTE_HISTORICO_PEDIDOSTableAdapter
    ''' <summary>
    ''' The second trio has the same shape as the first, with its own DataSet, BindingSource and
    ''' TableAdapter types, so it can be filled and refreshed independently of the first.
    ''' </summary>
    Friend WithEvents DS_V_CABECERAPEDIDO_PED0001 As DS_V_CABECERAPEDIDO_PED0001
    Friend WithEvents VCABECERAPEDIDOPED0001BindingSource As BindingSource
    Friend WithEvents V_CABECERAPEDIDO_PED0001TableAdapter As DS_V_CABECERAPEDIDO_PED0001TableAdapters.V_CABECERAPEDIDO_PED0001TableAdapter
    ''' <summary>
    ''' GridSplitContainer wraps a GridControl and can show a second, synchronized view of the same
    ''' grid in a split pane.
    ''' </summary>
    Friend WithEvents GridSplitContainer1 As DevExpress.XtraGrid.GridSplitContainer
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PivotGridField6 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents FluentDesignFormContainer1 As DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormContainer
    ''' <summary>
    ''' The principal split container and its nested content split container arrange the accordion,
    ''' the logo and the tab control side by side; resizing one panel changes the space available to
    ''' the other.
    ''' </summary>
    Friend WithEvents SplitContainerControlPrincipal As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SplitContainerControlPrincipal_Contenido As DevExpress.XtraEditors.SplitContainerControl
    ''' <summary>
    ''' The accordion list has two groups of elements, with separators between items; an element
    ''' only reacts to clicks if a handler is attached to it through its WithEvents field.
    ''' </summary>
    Friend WithEvents AccordionControl1 As DevExpress.XtraBars.Navigation.AccordionControl
    Friend WithEvents AccordionControlElement1 As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionControlElementPedidosPendientes As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionControlElementPedidosDespachados As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionControlElementPedidosParcialmenteDespachados As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionControlElementPedidosAnulados As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionControlElementPedidosDevuetos As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionControlElementTodoslosPedidos As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionControlSeparator1 As DevExpress.XtraBars.Navigation.AccordionControlSeparator
    Friend WithEvents AccordionControlSeparator3 As DevExpress.XtraBars.Navigation.AccordionControlSeparator
    Friend WithEvents AccordionControlSeparator2 As DevExpress.XtraBars.Navigation.AccordionControlSeparator
    Friend WithEvents AccordionControlElement2 As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionControlElementBusquedaPorItem As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionControlElementBusquedaPorCliente As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionControlElementBusquedaPorREP As DevExpress.XtraBars.Navigation.AccordionControlElement
    ''' <summary>
    ''' The tab control has four pages declared below: order administration, order visualization,
    ''' dispatch visualization and the analytic cube; code that switches pages must use these page
    ''' fields.
    ''' </summary>
    Friend WithEvents XtraTabControlPrincipalGestionAdministracionyVisualizacionPedidos As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage_AdministracionyGestionPedidos As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabFormContentContainer1 As DevExpress.XtraBars.TabFormContentContainer
    Friend WithEvents SplitContainerControlAdministracionGestionPedidos As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents SimpleButtonProcesarDespacho As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' The orders grid shows one row per record with the columns declared next; its GridView is the
    ''' object that reports focus and selection changes.
    ''' </summary>
    Friend WithEvents GridControlPedidos As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewPedidos As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colcod_pedido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfecha_pedido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colestado_pedido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_visitado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcolaborador As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colciudad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldireccion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colarchivo_evidencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfecha_propuestaEntrega As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfecha_propuestaPago As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colobservaciones As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltipo_visitado As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' RepositoryItemImageComboBox displays a cell value through its Items list, matching each
    ''' value to a description and optional image; values with no matching item show without that
    ''' mapping.
    ''' </summary>
    Friend WithEvents RepositoryItemImageComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    ''' <summary>
    ''' The dispatch grid lists item rows with ordered units, bonus units, dispatched amounts and
    ''' balances, followed by the INPUT-prefixed columns declared after them.
    ''' </summary>
    Friend WithEvents GridControlDespachoItemsPedido As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewGridViewDespachoItemsPedido As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colitem_cod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colitem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpedido_unidades_reales As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpedido_unidades_bonificadas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colunidades_reales_despachadas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colunidades_bonificadas_despachadas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsaldo_unidades As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsaldo_bonificaciones As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' RepositoryItemTextEdit1 is a repository editor, so one instance can serve as the in-place
    ''' editor for several grid columns at once.
    ''' </summary>
    Friend WithEvents INPUTGridColumnNumeroFactura As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents INPUTGridColumnNumeroLote As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents INPUTGridColumnFechaVencimientoLote As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents INPUTGridColumnCantidadUnidadesRealesDespachada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents INPUTGridColumnCantidadUnidadesBonificadasDespachada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents INPUTGridColumnObservacionesDespacho As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents INPUTGridColumnFechaDespacho As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBox2 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents XtraTabPage_VisualizacionPedidos As DevExpress.XtraTab.XtraTabPage
    ''' <summary>
    ''' The two DocumentViewer controls display documents produced by a printing system or report;
    ''' each viewer shows only the document most recently assigned to it.
    ''' </summary>
    Friend WithEvents DocumentViewerVisualizacionPedido As DevExpress.XtraPrinting.Preview.DocumentViewer
    Friend WithEvents XtraTabPage_VisualizacionDespachos As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DocumentViewerVisualizacionDespachos As DevExpress.XtraPrinting.Preview.DocumentViewer
    Friend WithEvents XtraTabPage_CuboAnaliticoPedidos As DevExpress.XtraTab.XtraTabPage
    ''' <summary>
    ''' The pivot grid arranges its fields in row, column, data and filter areas; a field appears in
    ''' the cube only after it is added to the grid's Fields collection.
    ''' </summary>
    Friend WithEvents PivotGridControlP360AnaliticaPedidos As DevExpress.XtraPivotGrid.PivotGridControl
    ''' <summary>
    ''' The year, quarter, month and date fields are separate PivotGridField objects, so each can be
    ''' placed in a different area or hidden without affecting the others.
    ''' </summary>
    Friend WithEvents PivotGridField_fecha_pedido_year As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField3_fecha_entrega_pedido As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_lead_time_pedido As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_despachador_pedido As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_cod_cliente As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_tipo_visitado As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_grupo_cliente As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_categoria_cliente As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_cadena_cliente As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_cliente As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_cod_colab As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_colaborador As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_cod_sup As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_supervisor As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_cod_linea As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_linea As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_producto As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_categoria_item As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_familia_item As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_item_cod As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_item As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_estado_item As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_distrito As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_provincia As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_region As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_ciudad As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_poblacion As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_pedido_unidades_reales As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_pedido_unidades_bonificadas As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_unidades_reales_despachadas As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_unidades_bonificadas_despachadas As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_saldo_unidades As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_saldo_bonificaciones As DevExpress.XtraPivotGrid.PivotGridField
    ''' <summary>
    ''' The value and subtotal fields come in matching pairs, such as valor_venta_pvf and
    ''' subtotal_pedido_valor_venta_pvf, so a change made to one field of a pair does not carry over
    ''' to its partner.
    ''' </summary>
    Friend WithEvents PivotGridField_pedido_valor_venta_pvf As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_pedido_valor_venta_pvp As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_pedido_valor_descuento As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_pedido_utilidad As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_subtotal_pedido_valor_venta_pvf As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_subtotal_pedido_valor_venta_pvp As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridFieldsubtotal_pedido_valor_descuento As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_subtotal_pedido_utilidad As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_marca As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BarButtonItemCambiarClave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBox3 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents colestado_item As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' calcTotalPedidosSolicitados and calcTotalPedidosFespachados are pivot fields like the
    ''' others, and their names are used exactly as declared.
    ''' </summary>
    Friend WithEvents calcTotalPedidosSolicitados As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_fecha_pedido_quarter As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_fecha_pedido_month As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_fecha_pedido_fecha As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents calcTotalPedidosFespachados As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents SplitContainerControlAnaliticaPedidos As DevExpress.XtraEditors.SplitContainerControl
    ''' <summary>
    ''' This user control sits beside the pivot grid inside SplitContainerControlAnaliticaPedidos,
    ''' and its WithEvents field lets the form handle the events it raises.
    ''' </summary>
    Friend WithEvents UserControlRecuperaryGrabarPlantillaCubosInformacion_AnaliticaPedidos As UserControlRecuperaryGrabarPlantillaCubosInformacion
    ''' <summary>
    ''' A PrintableComponentLink builds pages in the PrintingSystem that owns it from an IPrintable
    ''' component such as a pivot grid, and the generated document can then be previewed, printed or
    ''' exported.
    ''' </summary>
    Friend WithEvents prn_ImpresionInformes As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLinkPivotGridControlP360AnaliticaPedidos As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents PictureEditLogoEmpresaImplementacion As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PivotGridField1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents coldespachador As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' A class-level Dim is Private, so only this class can read this order code; it stays 0 until
    ''' a method assigns it.
    ''' </summary>
    Dim vgc_codPedido As Integer
    ''' <summary>
    ''' This legacy WinForms ContextMenu is Nothing until a method creates it, so a control's menu
    ''' can only be set after that happens.
    ''' </summary>
    Private miMenuContextual As ContextMenu

    ''' <summary>
    ''' This ContextMenuStrip reference is Nothing until a method creates it and adds items to it.
    ''' </summary>
    Dim menuContextualVisualizacionReportes As ContextMenuStrip

    ''' <summary>
    ''' Starts at 0, which in a DevExpress grid is also the handle of the first data row, so the
    ''' default value looks the same as a real focus on that first row.
    ''' </summary>
    Dim selectedRowIndex As Integer

    ''' <summary>
    ''' Both lists are Nothing until a method creates them with New, and calling Add or For Each on
    ''' them before that raises NullReferenceException. List(Of String) keeps insertion order, so
    ''' the order in which names are added can serve as the presentation order that the field names
    ''' refer to.
    ''' </summary>
    Dim camposVisiblesySuOrdenPresentacionModoDespacho As List(Of String)
    Dim camposVisiblesySuOrdenVisualizacion As List(Of String)

End Class
End Namespace
