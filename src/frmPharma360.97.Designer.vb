Imports Pharma360
Namespace Global.Jalneren
Partial Class frmJalneren
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents RepositoryItemGridLookUpEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Friend WithEvents GridView40 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colpresentacion1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chk_RemplazarItemsEspejo As System.Windows.Forms.CheckBox
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents xtp_partPlanVentasRotacion As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PivotGridControl_PlanVentasRotacion As DevExpress.XtraPivotGrid.PivotGridControl
    Friend WithEvents field_Plan_NoDistrib_anio As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents field_Plan_NoDistrib_mes As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents field_Plan_NoDistrib_linea As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents field_Plan_NoDistrib_producto As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents field_Plan_NoDistrib_codItem As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents field_Plan_NoDistrib_item As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents field_Plan_NoDistrib_region As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents field_Plan_NoDistrib_provincia As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents field_Plan_NoDistrib_ciudad As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents field_Plan_NoDistrib_codpobl As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents field_Plan_NoDistrib_poblacion As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents field_Plan_NoDistrib_ClienteDistribuidor As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents field_Plan_NoDistrib_planunidades As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents field_Plan_NoDistrib_planvalores As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents VAPPPLANVENTASYROTACIONBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents field_Plan_NoDistrib_distrito As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents field_Plan_NoDistrib_versionPlan As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents DS_fechasPlanCargado As DS_fechasPlanCargado
    Friend WithEvents TTVTASROTACIONPLANBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents fechasPlanCargadoTableAdapter As DS_fechasPlanCargadoTableAdapters.DataTableFechasEjecucionPlanTableAdapter
    Friend WithEvents DS_SP_GetFactPresupuestoSELLINySELLOUT As DS_SP_GetFactPresupuestoSELLINySELLOUT
    Friend WithEvents SP_GetFactPresupuestoSELLINySELLOUTBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SP_GetFactPresupuestoSELLINySELLOUTTableAdapter As DS_SP_GetFactPresupuestoSELLINySELLOUTTableAdapters.SP_GetFactPresupuestoSELLINySELLOUTTableAdapter
    Friend WithEvents PrintableComponentLink_PivotGridControl_PlanNoDistribuido As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents colcod_tipoPresupuesto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnActualizacionCodigosItems As System.Windows.Forms.Button
    Friend WithEvents RepositoryItemCheckedComboBoxEdit_SEGMENTOCOMPETITIVOItem As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents DS_V_SEGMENTOSXLINEA As DS_V_SEGMENTOSXLINEA
    Friend WithEvents VSEGMENTOSXLINEABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_SEGMENTOSXLINEATableAdapter As DS_V_SEGMENTOSXLINEATableAdapters.V_SEGMENTOSXLINEATableAdapter
    Friend WithEvents btnAdministrarPesosPorcentuales As System.Windows.Forms.Button
    Friend WithEvents DS_v_app_InformacionValidacionProcesos As DS_v_app_InformacionValidacionProcesos
    Friend WithEvents VAPPInformacionValidacionProcesosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_APP_InformacionValidacionProcesosTableAdapter As DS_v_app_InformacionValidacionProcesosTableAdapters.V_APP_InformacionValidacionProcesosTableAdapter
    Friend WithEvents btnadministracionFuncionesFFVV As System.Windows.Forms.Button
    Friend WithEvents SimpleSeparator1 As DevExpress.XtraLayout.SimpleSeparator
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SimpleSeparator2 As DevExpress.XtraLayout.SimpleSeparator
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Private WithEvents rgReportFACTVentas As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents fieldFactVentas_LINEAQUEAPOYA As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldFactVentas_SEGMENTOQUEAPOYA As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents fieldFactVentas_TIPOGIRA As DevExpress.XtraPivotGrid.PivotGridField
    Private WithEvents PanelControlPivotGridControl_VentasFACT As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnAdministrarPlanesapoyo As System.Windows.Forms.Button
    Friend WithEvents TextBox_buscaNombreAPM As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_buscaCodigoAPM As System.Windows.Forms.TextBox
End Class
End Namespace
