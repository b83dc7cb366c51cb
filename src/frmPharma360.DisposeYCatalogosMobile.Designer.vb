Partial Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents mnuMain As System.Windows.Forms.MainMenu
    Friend WithEvents RepositoryItemSearchLookUpEditUnidadDeNegocio As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit4View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DS_V_NEGOCIO As Pharma360.DS_V_NEGOCIO
    Friend WithEvents VNEGOCIOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_NEGOCIOTableAdapter As Pharma360.DS_V_NEGOCIOTableAdapters.V_NEGOCIOTableAdapter
    Friend WithEvents colNEGOCIO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEMPRESA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents rx_fieldprescriptoresLaboratorio As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents rx_fieldprescriptoresMercado As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents RepositoryItemToggleSwitch3 As DevExpress.XtraEditors.Repository.RepositoryItemToggleSwitch
    Friend WithEvents ESTADOSpinEdit As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents COD_TIPOSpinEdit As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents PivotGridField16 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField18 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField19 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField20 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents rx_fieldcodmedico As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents colSegmentosCompetitivosESPECIALIDAD_TERAPEUTICA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCOD_PRESENTACION_DDD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSearchLookUpEdit_cod_presentacion_ddd As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents VAPPPRESENTACIONESDDDBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents GridViewPresentacionAuditoriaMercado As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCOD_PRESENTACION_RX As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSearchLookUpEdit_cod_presentacion_rx As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents VAPPPRESENTACIONESRXBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents GridViewPresentacionAuditoriaRX As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colpresentacion2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpresentacion3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSearchLookUpEditEspecialidadTerapeutica As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents GridViewEspecialidadTerapeutica As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DS_V_CATALOGOS_MOBILE As Pharma360.DS_V_CATALOGOS_MOBILE
    Friend WithEvents VCATALOGOSMOBILEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_CATALOGOS_MOBILETableAdapter As Pharma360.DS_V_CATALOGOS_MOBILETableAdapters.V_CATALOGOS_MOBILETableAdapter
    Friend WithEvents colCatalog_name As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSearchLookUpEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents GridViewEspecialidadesMedicas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DS_V_ESPECIALIDADES_MEDICAS As Pharma360.DS_V_ESPECIALIDADES_MEDICAS
    Friend WithEvents VESPECIALIDADESMEDICASBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_ESPECIALIDADES_MEDICASTableAdapter As Pharma360.DS_V_ESPECIALIDADES_MEDICASTableAdapters.V_ESPECIALIDADES_MEDICASTableAdapter
    Friend WithEvents colespecialidad_nombre As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colespecialidad_icono As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_presentacion2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_presentacion3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSearchLookUpEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit5View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemSearchLookUpEdit6 As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit6View As DevExpress.XtraGrid.Views.Grid.GridView
End Class
