Partial Class UserControlAnaliticsBIP360
    Inherits DevExpress.XtraEditors.XtraUserControl

    Friend WithEvents btnRefrescarParametrosReportes As Button
    Friend WithEvents Label_ListBox_CampanasMedicas_Reportes As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label_CheckBox_enviaMail_Reportes As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ListBox_Regiones_Reportes As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents ListBox_LineasNegocio_Reportes As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents Label_ListBox_Regiones_Reportes As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label_ComboBox_periodo_Reportes As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboBox_periodo_Reportes As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label_ComboBox_fechaCorteInicio_Reportes As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboBox_fechaCorteInicio_Reportes As DevExpress.XtraEditors.DateEdit
    Friend WithEvents CheckBox_enviaMail_Reportes As CheckBox
    Friend WithEvents PictureBox_PreviewReport As PictureBox
    Friend WithEvents btnCentralEjecucionReportes As Button
    Friend WithEvents barraNavegacionReportes As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBar_ReportesGerenciales As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBar_Item_ReporteGerencialVentasRotacion As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBar_Item_ReporteEstrategico_Estrategico1 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBar_Item_ReporteEstrategico_DashBoardExcel1 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBar_ReportesCyritias As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBar_Item_ReporteCyritia_Cyritia1 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBar_Item_ReporteCyritia_Cyritia2 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBar_Item_ReporteCyritia_Cyritia3 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBar_ReportesFuerzaVentas As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBar_Item_ReporteFFVV_Integral As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBar_Item_ReporteFFVV_Integral_sinDDD As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBar_Item_ReporteProductividadFFVV As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBar_Item_ReportesIncentivosModelo1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBar_Item_ReporteFFVVComisionesConsolidadoRanking_Modelo3 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBar_Item_ReporteFFVVComisionesColaboradores_Modelo3 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBar_Item_ReporteFFVVComisionesVentas_Modelo3 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBar_Item_ReporteFFVVComisionesPrescripciones_Modelo3 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBar_Item_ReporteFFVVComisionesMercado_Modelo3 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBar_Item_ReportesIncentivosModelo2 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBar_Item_ReporteConfiguracionParametrosIncentivos_Modelo1 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBar_Item_ReporteResultadosSegmentos_Modelo1 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBar_Item_ReporteResultadosIncentivos_Modelo1 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBar_Item_ReportesIncentivosModelo3 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBar_Item_ReporteResultadosIncentivos_Modelo2 As DevExpress.XtraNavBar.NavBarItem
End Class
