Partial Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents TITEMSBindingSource1 As BindingSource
    Friend WithEvents T_ITEMSTableAdapter1 As DS_ItemsSinHistoriaDistribucionTableAdapters.T_ITEMSTableAdapter
    Friend WithEvents cmb_versionPLANBaseSP_DistribuirPresupuesto As ComboBox
    Friend WithEvents Label30 As Label
    Friend WithEvents colSegmentosCompetitivosCOD_SEG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSegmentosCompetitivosCOD_SEG_AUDITORIA_RX As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSegmentosCompetitivosDES_SEGMENTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSegmentosCompetitivosCOD_LINEA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckedComboBoxEdit_V_LINEAS As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents colSegmentosCompetitivosPESO_RELATIVO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents prn_ImpresionInformes As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink_PivotGridControl_RotacionTemp As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents PrintableComponentLink_PivotGridControl_RotacionFACT As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents PrintableComponentLink_PivotGridControl_VentasFACT As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents PrintableComponentLink_PivotGridControl_Plan As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents PrintableComponentLink_PivotGridControl_AuditoriaMercadoFACT As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents PrintableComponentLink_PivotGridControl_AuditoriaPrescripcionesFACT As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_Ajuste As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_ResultadosPreliminares As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents btnimpAjusteSP_DistribuirPresupuesto As DevExpress.XtraEditors.CheckButton
    Friend WithEvents PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_ResultadosAplicar As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents xtp_conf_st_Clientes As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ButtonRefresh_ClientesDistribuidores As Button
    Friend WithEvents BindingNavigator1 As BindingNavigator
    Friend WithEvents ToolStripButton91 As ToolStripButton
    Friend WithEvents ToolStripLabel14 As ToolStripLabel
    Friend WithEvents ToolStripButton92 As ToolStripButton
    Friend WithEvents ToolStripButton93 As ToolStripButton
    Friend WithEvents ToolStripButton94 As ToolStripButton
    Friend WithEvents ToolStripSeparator40 As ToolStripSeparator
    Friend WithEvents ToolStripTextBox14 As ToolStripTextBox
    Friend WithEvents ToolStripSeparator41 As ToolStripSeparator
    Friend WithEvents ToolStripButton95 As ToolStripButton
    Friend WithEvents ToolStripButton96 As ToolStripButton
    Friend WithEvents ToolStripSeparator42 As ToolStripSeparator
    Friend WithEvents ToolStripButton97 As ToolStripButton
    Friend WithEvents btnGrabarClientesDistribuidores As ToolStripButton
    Friend WithEvents GridControl_ClientesDistribuidores As DevExpress.XtraGrid.GridControl
End Class
