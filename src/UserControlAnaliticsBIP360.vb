' Declares the fields of a DevExpress user control for choosing and parameterising reports:
' navigation-bar groups and items, checked lists, a date editor, a toggle, check buttons and a
' combo box, plus typed datasets, table adapters and binding sources to feed them. The class is
' Partial and marked DesignerGenerated, and nothing here assigns these fields, so each stays
' Nothing until it is created and wired.
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class UserControlAnaliticsBIP360
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Component Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring the navigation group and items WithEvents lets methods of this class handle their
    ''' events with Handles clauses.
    ''' </summary>
    Friend WithEvents NavBar_Item_InfoB2B As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBar_Item_GeneracionInformacionB2B As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBar_ReporteOperativo_Operativo1 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBar_ReporteOperativo_Operativo2 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBar_ReporteOperativo_Operativo3 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents Memo_ayudaReportes As DevExpress.XtraEditors.MemoEdit
    ''' <summary>
    ''' CheckedListBoxControl keeps a check state per item, so several entries can be selected at
    ''' once as report filters.
    ''' </summary>
    Friend WithEvents ListBox_ColaboradoresContactosNotificaciones As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents ListBox_CampanasMedicas_Reportes As DevExpress.XtraEditors.CheckedListBoxControl
    ''' <summary>
    ''' The adapter fills its typed dataset, and the BindingSource exposes a table of it to bound
    ''' controls. The data shows only after a Fill call on that adapter.
    ''' </summary>
    Friend WithEvents DSVAPPCAMPANASPANELMEDICOBindingSource As BindingSource
    Friend WithEvents DS_V_APP_CAMPANAS_PANELMEDICO As DS_V_APP_CAMPANAS_PANELMEDICO
    Friend WithEvents V_APP_CAMPANAS_PANELMEDICOTableAdapter As DS_V_APP_CAMPANAS_PANELMEDICOTableAdapters.V_APP_CAMPANAS_PANELMEDICOTableAdapter
    Friend WithEvents DS_V_INTERFASE_COLABORADOR As DS_V_INTERFASE_COLABORADOR
    Friend WithEvents V_INTERFASE_COLABORADORTableAdapter As DS_V_INTERFASE_COLABORADORTableAdapters.V_INTERFASE_COLABORADORTableAdapter
    Friend WithEvents VINTERFASEREGIONBindingSource As BindingSource
    Friend WithEvents DS_V_INTERFASE_REGION As DS_V_INTERFASE_REGION
    Friend WithEvents V_INTERFASE_REGIONTableAdapter As DS_V_INTERFASE_REGIONTableAdapters.V_INTERFASE_POBLACIONTableAdapter
    Friend WithEvents VLINEASBindingSource As BindingSource
    Friend WithEvents DS_V_LINEAS As DS_V_LINEAS
    Friend WithEvents V_LINEASTableAdapter As DS_V_LINEASTableAdapters.V_LINEASTableAdapter
    Friend WithEvents VINTERFASECOLABORADORBindingSource As BindingSource
    Friend WithEvents DSVINTERFASECOLABORADOR As BindingSource
    Friend WithEvents SplitContainerControlAnaliticsBIP360 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents SplitContainerControlAnaliticsBIP360_B As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents LabelControlNombreReporteVigente As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControlParametrosConsultaReportes As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents VAPPCAMPANASPANELMEDICOBindingSource As BindingSource
    Friend WithEvents GroupControlColaboradoresContactosNotificaciones As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' ToggleSwitch exposes a single on/off IsOn state.
    ''' </summary>
    Friend WithEvents ToggleSwitchSelectUnSelect As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents ButtonRefresh As Button
    ''' <summary>
    ''' A CheckButton stays pressed or released through its Checked property, unlike a plain button.
    ''' </summary>
    Friend WithEvents CheckButtonOnlySUPs As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckButtonOnlyREPs As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Label_ListBox_LineasNegocio_Reportes As DevExpress.XtraEditors.LabelControl
    Friend WithEvents NavBar_ReportesVisitaPedidosyCRM As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBar_Item_ReporteGeneralVisitaxCaras As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBar_Item_ReportelVisitaxCapacitacion As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBar_Item_ReporteGeneralVisitaxExhibiciones As DevExpress.XtraNavBar.NavBarItem
    ''' <summary>
    ''' DateEdit holds its chosen date in EditValue, which is Nothing when the editor is left empty.
    ''' </summary>
    Friend WithEvents ComboBox_fechaCorteFin_Reportes As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label_ComboBox_fechaCorteFin_Reportes As DevExpress.XtraEditors.LabelControl
    Friend WithEvents NavBar_Item_ReportePerformanceVisita As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBar_Item_ReportePerformanceVisitaxSupervisor As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents CheckButtonOnlyGERs As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Label_cmbVersionFicheroMedico_RX As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Standard WinForms ComboBox, so it is read through SelectedItem or SelectedIndex rather than
    ''' a DevExpress EditValue.
    ''' </summary>
    Friend WithEvents cmbVersionFicheroMedico_RX As ComboBox

    ''' <summary>
    ''' A class-level Dim is a Private field. It is not WithEvents, so its events cannot be handled
    ''' with Handles clauses, and it is Nothing until assigned.
    ''' </summary>
    Dim oFormularioContenedor As Form

    ' Parámetros de propiedad reporte seleccionado visor

End Class
