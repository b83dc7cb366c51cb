Partial Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents Label46 As System.Windows.Forms.Label

    Friend WithEvents Label45 As System.Windows.Forms.Label

    Friend WithEvents RepositoryItemTextEditPesoRelativoSegmento As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents rx_fieldpoblacion As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents rx_fieldCiudad As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents rx_fieldProvincia As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents rx_fieldRegion As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents rx_fieldDistrito As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents auditVtas_Distrito As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents auditVtas_Poblacion As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents ColClienteDireccion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColClienteNombreAlterno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColClienteGrupoCadena As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColClientePoblacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckedComboBoxEdit84 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents ColClienteLatitud As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColClienteLongitud As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColClienteEmpresa As DevExpress.XtraGrid.Columns.GridColumn

    Friend WithEvents VINTERFASEPOBLACIONBindingSource2 As System.Windows.Forms.BindingSource

    Friend WithEvents XtraTabControlMetodosCalculoIncentivos As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents xtp_ConfiguracionTablasCalculoModelo2_Incentivos As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents xtp_ConfiguracionTablasCalculoModelo3_Incentivos As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents RepositoryItemCheckedComboBoxEdit_VersionEsquemaPagos As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit19 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit_tablaPagos As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents cmbVersionPlanesExclusion_Comisiones As System.Windows.Forms.ComboBox
    Friend WithEvents DISTRITO_SUPERVISORTextEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ItemForDISTRITO_SUPERVISOR As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DS_distrito As Pharma360.DS_distrito
    Friend WithEvents TPARAMETROSBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents T_PARAMETROSTableAdapter1 As Pharma360.DS_distritoTableAdapters.T_PARAMETROSTableAdapter

    Friend WithEvents xtp_PanelMedico As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnRefreshPanelMedico As System.Windows.Forms.Button
    Friend WithEvents BindingNavigator19 As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripButton171 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel26 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton172 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton173 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton174 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator76 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox26 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator77 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton175 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton176 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator78 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton177 As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnGrabarPanelMedico As System.Windows.Forms.ToolStripButton
    Friend WithEvents GridControl_PanelMedico As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView_PanelMedico As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemCheckedComboBoxEdit15 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemGridLookUpEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Friend WithEvents GridView42 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckedComboBoxEdit16 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemComboBox16 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemPopupContainerEdit7 As DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit17 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit115 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit116 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit117 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit118 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemComboBox17 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
End Class
