Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraSplashScreen

Imports System.DateTime
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraPivotGrid
Imports DevExpress.Utils.Drawing
Imports DevExpress.LookAndFeel

Imports DevExpress.Spreadsheet.Model
Imports DevExpress.Office.PInvoke
Imports DevExpress.Spreadsheet.Functions
Imports DevExpress.Office.Utils
Imports DevExpress.Office.Import
Imports DevExpress.Office
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraPrinting

Partial Public Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart64()
        CType(Me.RepositoryItemComboBox10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemCheckedComboBoxEdit9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemComboBox11,System.ComponentModel.ISupportInitialize).EndInit
        Me.xtp_conf_st_PoblacDistr.ResumeLayout(false)
        CType(Me.SplitContainerControl_PoblacionescDistribuidor.Panel1,System.ComponentModel.ISupportInitialize).EndInit
        Me.SplitContainerControl_PoblacionescDistribuidor.Panel1.ResumeLayout(false)
        Me.SplitContainerControl_PoblacionescDistribuidor.Panel1.PerformLayout
        CType(Me.SplitContainerControl_PoblacionescDistribuidor.Panel2,System.ComponentModel.ISupportInitialize).EndInit
        Me.SplitContainerControl_PoblacionescDistribuidor.Panel2.ResumeLayout(false)
        CType(Me.SplitContainerControl_PoblacionescDistribuidor,System.ComponentModel.ISupportInitialize).EndInit
        Me.SplitContainerControl_PoblacionescDistribuidor.ResumeLayout(false)
        CType(Me.ToggleSwitchPoblacionesxDistribuidor.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.BindingNavigator_PoblacionesxDistribuidor,System.ComponentModel.ISupportInitialize).EndInit
        Me.BindingNavigator_PoblacionesxDistribuidor.ResumeLayout(false)
        Me.BindingNavigator_PoblacionesxDistribuidor.PerformLayout
        CType(Me.TCORRESPONDENCIAPOBLACIONXDISTRIBUIDORBindingSource,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DS_t_correspondencia_poblacion_x_distribuidor,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.GridControl_PoblacionesxDistribuidor,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.GridView_poblacionesxRepresentante,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Repository_Combodistribuidores,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemComboBox5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemPopupContainerEdit2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemCheckedComboBoxEdit4,System.ComponentModel.ISupportInitialize).EndInit
        Me.xtp_conf_st_BloquesTerritoriales.ResumeLayout(false)
        CType(Me.SplitContainerControl11.Panel1,System.ComponentModel.ISupportInitialize).EndInit
        Me.SplitContainerControl11.Panel1.ResumeLayout(false)
        Me.SplitContainerControl11.Panel1.PerformLayout
        CType(Me.SplitContainerControl11.Panel2,System.ComponentModel.ISupportInitialize).EndInit
        Me.SplitContainerControl11.Panel2.ResumeLayout(false)
        CType(Me.SplitContainerControl11,System.ComponentModel.ISupportInitialize).EndInit
        Me.SplitContainerControl11.ResumeLayout(false)
        CType(Me.BindingNavigator21,System.ComponentModel.ISupportInitialize).EndInit
        Me.BindingNavigator21.ResumeLayout(false)
        Me.BindingNavigator21.PerformLayout
        CType(Me.TBRICKDDDBindingSource,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DS_T_BRICK_DDD,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.GridControl1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.GridView3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemComboBox4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemPopupContainerEdit5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemCheckedComboBoxEdit128,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemCheckedComboBoxEdit126,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemCheckedComboBoxEdit127,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemGridLookUpEdit12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemGridLookUpEdit12View,System.ComponentModel.ISupportInitialize).EndInit
        Me.xtp_conf_ConfParametros.ResumeLayout(false)
        CType(Me.SplitContainerControl_ConfiguracionParametros.Panel1,System.ComponentModel.ISupportInitialize).EndInit
        Me.SplitContainerControl_ConfiguracionParametros.Panel1.ResumeLayout(false)
        CType(Me.SplitContainerControl_ConfiguracionParametros.Panel2,System.ComponentModel.ISupportInitialize).EndInit
        Me.SplitContainerControl_ConfiguracionParametros.Panel2.ResumeLayout(false)
        CType(Me.SplitContainerControl_ConfiguracionParametros,System.ComponentModel.ISupportInitialize).EndInit
        Me.SplitContainerControl_ConfiguracionParametros.ResumeLayout(false)
        CType(Me.SplitContainerControl_ConfiguracionParametros_A.Panel1,System.ComponentModel.ISupportInitialize).EndInit
        Me.SplitContainerControl_ConfiguracionParametros_A.Panel1.ResumeLayout(false)
        CType(Me.SplitContainerControl_ConfiguracionParametros_A.Panel2,System.ComponentModel.ISupportInitialize).EndInit
        Me.SplitContainerControl_ConfiguracionParametros_A.Panel2.ResumeLayout(false)
        Me.SplitContainerControl_ConfiguracionParametros_A.Panel2.PerformLayout
        CType(Me.SplitContainerControl_ConfiguracionParametros_A,System.ComponentModel.ISupportInitialize).EndInit
        Me.SplitContainerControl_ConfiguracionParametros_A.ResumeLayout(false)
        CType(Me.TextEdit3.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.BindingNavigator11,System.ComponentModel.ISupportInitialize).EndInit
        Me.BindingNavigator11.ResumeLayout(false)
        Me.BindingNavigator11.PerformLayout
        CType(Me.TPARAMETROSBindingSource,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DS_t_parametros_ADMIN,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.GridControl_ConfiguracionParametros,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.GridView_ConfiguracionParametros,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemComboBox28,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemPopupContainerEdit10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemCheckedComboBoxEdit35,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemCheckedComboBoxEdit36,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemCheckedComboBoxEdit37,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemComboBox29,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemComboBox30,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemGridLookUpEdit6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.GridView17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemGridLookUpEdit7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.GridView18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemComboBox31,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemCheckedComboBoxEdit38,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemCheckedComboBoxEdit39,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemCheckedComboBoxEdit40,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemCheckedComboBoxEdit41,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SplitContainerControl_ConfiguracionParametros_B.Panel1,System.ComponentModel.ISupportInitialize).EndInit
        Me.SplitContainerControl_ConfiguracionParametros_B.Panel1.ResumeLayout(false)
        CType(Me.SplitContainerControl_ConfiguracionParametros_B.Panel2,System.ComponentModel.ISupportInitialize).EndInit
        Me.SplitContainerControl_ConfiguracionParametros_B.Panel2.ResumeLayout(false)
        CType(Me.SplitContainerControl_ConfiguracionParametros_B,System.ComponentModel.ISupportInitialize).EndInit
        Me.SplitContainerControl_ConfiguracionParametros_B.ResumeLayout(false)
        CType(Me.TextEdit2.Properties,System.ComponentModel.ISupportInitialize).EndInit
        Me.xtp_conf_Seguridad.ResumeLayout(false)
        CType(Me.SplitContainerControl_Seguridad.Panel1,System.ComponentModel.ISupportInitialize).EndInit
        Me.SplitContainerControl_Seguridad.Panel1.ResumeLayout(false)
        Me.SplitContainerControl_Seguridad.Panel1.PerformLayout
        CType(Me.SplitContainerControl_Seguridad.Panel2,System.ComponentModel.ISupportInitialize).EndInit
        Me.SplitContainerControl_Seguridad.Panel2.ResumeLayout(false)
        Me.SplitContainerControl_Seguridad.Panel2.PerformLayout
        CType(Me.SplitContainerControl_Seguridad,System.ComponentModel.ISupportInitialize).EndInit
        Me.SplitContainerControl_Seguridad.ResumeLayout(false)
        CType(Me.BindingNavigator16,System.ComponentModel.ISupportInitialize).EndInit
        Me.BindingNavigator16.ResumeLayout(false)
        Me.BindingNavigator16.PerformLayout
        CType(Me.UsersBindingSource,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DS_Users,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.BindingNavigator13,System.ComponentModel.ISupportInitialize).EndInit
        Me.BindingNavigator13.ResumeLayout(false)
        Me.BindingNavigator13.PerformLayout
        CType(Me.SecurityRightAssignBindingSource,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DS_SecurityRightAssign,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.BindingNavigator15,System.ComponentModel.ISupportInitialize).EndInit
        Me.BindingNavigator15.ResumeLayout(false)
        Me.BindingNavigator15.PerformLayout
        CType(Me.SecurityGroupAssignsBindingSource,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DS_SecurityGroupAssigns,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.GridControl_Seguridad_Usuarios,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.GridView_SeguridadUsuarios,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.GridControl_Seguridad_OpcionesxGrupo,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.GridView_Seguridad_OpcionesxGrupo,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemCheckedComboBox_GrupoSeguridad,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemSearchLookUpEdit_MoludoSeguridadP360,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.VappSecurityRightBindingSource,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DS_v_app_SecurityRight,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.GridView9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemComboBox53,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemPopupContainerEdit19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemCheckedComboBoxEdit94,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemCheckedComboBoxEdit95,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemCheckedComboBoxEdit96,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemComboBox54,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemComboBox55,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemGridLookUpEdit15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.GridView37,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemGridLookUpEdit16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.GridView38,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemComboBox56,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemCheckedComboBoxEdit97,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemCheckedComboBoxEdit98,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemCheckedComboBoxEdit99,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemCheckedComboBoxEdit100,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemCheckedComboBoxEdit103,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemLookUpEdit2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.BindingNavigator14,System.ComponentModel.ISupportInitialize).EndInit
        Me.BindingNavigator14.ResumeLayout(false)
        Me.BindingNavigator14.PerformLayout
        CType(Me.GridControl_Seguridad_Grupos,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.GridView_Seguridad_Grupos,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.GridControl_Seguridad_UsuariosxGrupo,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.GridView_Seguridad_UsuariosxGrupo,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.VAPPFICHEROMEDICOBindingSource,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DS_V_APP_FICHERO_MEDICO,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TPOBLACIONBindingSource2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DS_Regiones,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.VINTERFASECOLABORADORES_ACTIVOSBindingSource,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.VPanelFuerzaVentasBindingSource,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DS_V_PanelFuerzaVentas,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.VRESUMENRANKINGBindingSource,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DS_V_RESUMEN_RANKING,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DS_T_EJECUCIONES_RX,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DSVAPPBRICKBindingSource,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DS_V_APP_BRICK,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.VLINEASBindingSource,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CmbLineasDSBindingSource,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TEJECUCIONESRXBindingSource,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TEJECUCIONESDDDBindingSource,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DS_T_EJECUCIONES_DDD,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TTVTASROTACIONPLANBindingSource,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DS_fechasPlanCargado,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.VFECHASDIARIOVENTASBindingSource,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DS_V_FECHAS_DIARIOVENTAS,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Group2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Item12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.VAPPPLANVENTASYROTACIONBindingSource,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SecurityRightBindingSource,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DS_SecurityRight,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TTIPOCOLABORADORBindingSource,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DS_T_TIPOCOLABORADOR,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TITEMSBindingSource1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DS_ItemsSinHistoriaDistribucion,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TSEGMENTOSBindingSource1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DStpoblacionADMINBindingSource,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TPOBLACIONBindingSource,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.T_VALORACIONES_MEDICASBindingSource,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.VAPPPRESCRIPCIONESRESUMIDOBindingSource,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DS_prescr_resumenPagos,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.VAPPPRESCRIPCIONESBASEBindingSource,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.VAPPPARTICIPACIONREPSBRICKSSEGMENTOSBindingSource,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.VAPPPARTICIPACIONREPSSEGMENTOSBindingSource,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.VAPPPRESCRIPCIONESBASEBindingSource1,System.ComponentModel.ISupportInitialize).EndInit
        Me.TabPage2.ResumeLayout(false)
        Me.TabPage2.PerformLayout
        CType(Me.DSappprescripcionesresumidoBindingSource,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DSappprescripcionesresumidoBindingSource1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.CmbLineasDSBindingSource1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DockManager1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PoblacionDistinctDataSet,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.VINTERFASEPOBLACIONBindingSource,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.prn_ImpresionInformes,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PrintableComponentLink_PivotGridControl_RotacionTemp.ImageCollection,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PrintableComponentLink_PivotGridControl_RotacionFACT.ImageCollection,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PrintableComponentLink_PivotGridControl_VentasFACT.ImageCollection,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PrintableComponentLink_PivotGridControl_Plan.ImageCollection,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PrintableComponentLink_PivotGridControl_AuditoriaMercadoFACT.ImageCollection,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PrintableComponentLink_PivotGridControl_AuditoriaPrescripcionesFACT.ImageCollection,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_Ajuste.ImageCollection,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_ResultadosPreliminares.ImageCollection,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_ResultadosAplicar.ImageCollection,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PrintableComponentLink_PivotGridControl_PlanNoDistribuido.ImageCollection,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PrintableComponentLink_GridControl_Items.ImageCollection,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PrintableComponentLink_GridControl_ClientesDistribuidores.ImageCollection,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PrintableComponentLinkGridControl_FicheroPanelMedico.ImageCollection,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.LayoutControlGroup3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DefaultBarAndDockingController1.Controller,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.BindingSource2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ApplicationMenu1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ApplicationMenu2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemProgressBar3,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
End Class
