' Declares fields for the frmPharma360 ribbon form: three more V_INTERFASE_COLABORADOR table
' adapters, labels, two processing group boxes, refresh and calculate buttons, version combo
' boxes, a sales tab page with a pivot grid, typed datasets with their binding sources and table
' adapters, pivot fields and two bar button groups. Every field is Friend WithEvents, so any part
' of this partial class can attach handlers to it with Handles clauses, and other code in the
' assembly can reach it. The declarations hold no logic of their own.
Imports Seguridad
Imports DevExpress.XtraWizard
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraNavBar
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraTab
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraCharts
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraSpreadsheet.Commands
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.Utils.MVVM
Imports DevExpress.XtraPdfViewer
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.iCalendar.Components
Imports DevExpress.XtraScheduler.UI
Imports System.Net.Mail
Imports DevExpress.XtraMap
Imports DevExpress.XtraMap.Native
Imports DevExpress.DXperience.Demos
Imports DevExpress.XtraPdfViewer.Actions
Imports System.Media
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors.Filtering.Templates
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.Dashboard
Imports DevExpress.XtraLayout
Imports DevExpress.XtraLayout.Helpers
Imports DevExpress.Office.Utils
Imports DevExpress.Office.History
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.DXErrorProvider
Imports Newtonsoft
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports Newtonsoft.Json
Imports CrystalDecisions.CrystalReports.Engine
Imports DevExpress.DataProcessing
Imports DevExpress.XtraRichEdit.Fields
Imports Newtonsoft.Json.Linq
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraGauges.Core.Model

Partial Public Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' These three adapters share one type and differ only by numeric suffix. Each is a separate
    ''' instance, so filling or reconfiguring one leaves the others untouched.
    ''' </summary>
    Friend WithEvents V_INTERFASE_COLABORADORTableAdapter8 As Pharma360.DS_V_INTERFASE_COLABORADORTableAdapters.V_INTERFASE_COLABORADORTableAdapter
    Friend WithEvents V_INTERFASE_COLABORADORTableAdapter9 As Pharma360.DS_V_INTERFASE_COLABORADORTableAdapters.V_INTERFASE_COLABORADORTableAdapter
    Friend WithEvents V_INTERFASE_COLABORADORTableAdapter10 As Pharma360.DS_V_INTERFASE_COLABORADORTableAdapters.V_INTERFASE_COLABORADORTableAdapter
    Friend WithEvents Label16 As System.Windows.Forms.Label
    ''' <summary>
    ''' Both group boxes carry the tp_Procesamiento suffix. One is named for DDD and the other for
    ''' incentives, which matches the refresh and calculate buttons declared below.
    ''' </summary>
    Friend WithEvents GroupBox_ProcesaDDD_tp_Procesamiento As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox_ProcesaIncentivos_tp_Procesamiento As System.Windows.Forms.GroupBox
    Friend WithEvents btnRefrescarInformacionRotacion As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    ''' <summary>
    ''' This triple of ComboBox fields uses the _Mercado suffix and mirrors the _RX triple that
    ''' follows. Keep the suffixes consistent when adding a selector, so that code reading one set
    ''' can be repeated for the other.
    ''' </summary>
    Friend WithEvents cmbVersionBloquesTerritoriales_Mercado As System.Windows.Forms.ComboBox
    Friend WithEvents cmbVersionSegmentos_Mercado As System.Windows.Forms.ComboBox
    Friend WithEvents cmbVersionData_Mercado As System.Windows.Forms.ComboBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents cmbVersionFicheroMedico_RX As System.Windows.Forms.ComboBox
    Friend WithEvents cmbVersionSegmentos_RX As System.Windows.Forms.ComboBox
    Friend WithEvents cmbVersionData_RX As System.Windows.Forms.ComboBox
    Friend WithEvents btnRefrescarInformacionDDD As System.Windows.Forms.Button
    Friend WithEvents btnRefrescarInformacionRX As System.Windows.Forms.Button
    Friend WithEvents btnCalcularInformacionIncentivos As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    ''' <summary>
    ''' These two selectors, for process type and data version, are the ones named for the
    ''' commission model.
    ''' </summary>
    Friend WithEvents cmbTipoProcesoModelo_Comisiones As System.Windows.Forms.ComboBox
    Friend WithEvents cmbVersionData_Comisiones As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' This tab page is the container that the sales pivot grid on the next line is typed to sit
    ''' in.
    ''' </summary>
    Friend WithEvents xtp_partHist_Ventas As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PivotGridControl_VentasFACT As DevExpress.XtraPivotGrid.PivotGridControl
    ''' <summary>
    ''' A BindingSource is the usual link between a typed dataset such as DS_SP_GetFactSELLIN and a
    ''' bound control. Its DataSource and DataMember decide which table the pivot grid sees.
    ''' </summary>
    Friend WithEvents SP_GetFactSELLINBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DS_SP_GetFactSELLIN As Pharma360.DS_SP_GetFactSELLIN
    ''' <summary>
    ''' The year, month, product line, product, presentation and geography fields are descriptive
    ''' attributes of each sales row, from country down to town.
    ''' </summary>
    Friend WithEvents fieldFactVentas_ANO As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldFactVentas_MES As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldFactVentas_LINEA As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldFactVentas_PRODUCTO As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldFactVentas_PRESENTACION As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldFactVentas_PAIS As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldFactVentas_REGION As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldFactVentas_PROVINCIA As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldFactVentas_CIUDAD As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldFactVentas_POBLACION As DevExpress.XtraPivotGrid.PivotGridField
    ''' <summary>
    ''' The units and plan, sales, bonus units, gross sales, discount and net sales fields are the
    ''' numeric values a pivot grid can summarise.
    ''' </summary>
    Friend WithEvents fieldFactVentas_UNIDADESPLAN As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldFactVentas_PLAN As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldFactVentas_UNIDADESVTA As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldFactVentas_UNIDADESVTABONIFICADAS As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldFactVentas_VENTABRUTA As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldFactVentas_DESCUENTO As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldFactVentas_VENTA As DevExpress.XtraPivotGrid.PivotGridField
    ''' <summary>
    ''' This adapter fills DS_SP_GetFactSELLIN. Its name and dataset type tie it to a
    ''' stored-procedure result rather than a view.
    ''' </summary>
    Friend WithEvents SP_GetFactSELLINTableAdapter As Pharma360.DS_SP_GetFactSELLINTableAdapters.SP_GetFactSELLINTableAdapter
    ''' <summary>
    ''' The dates dataset, its binding source and its table adapter form a second, separate dataset,
    ''' binding source and adapter chain.
    ''' </summary>
    Friend WithEvents DS_V_FECHAS_DIARIOVENTAS As Pharma360.DS_V_FECHAS_DIARIOVENTAS
    Friend WithEvents VFECHASDIARIOVENTASBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_FECHAS_DIARIOVENTASTableAdapter As Pharma360.DS_V_FECHAS_DIARIOVENTASTableAdapters.V_FECHAS_DIARIOVENTASTableAdapter
    ''' <summary>
    ''' Both Calc_ fields are declared as plain PivotGridField objects. The type alone holds no data
    ''' binding or formula.
    ''' </summary>
    Friend WithEvents Calc_fieldFactVentas_CUMPLIMIENTOVALORES As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents auditVtas_Tipovisita As DevExpress.XtraPivotGrid.PivotGridField
    ''' <summary>
    ''' A BarButtonGroup holds several bar items side by side within one ribbon page group.
    ''' </summary>
    Friend WithEvents BarButtonGroup1 As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents BarButtonGroup2 As DevExpress.XtraBars.BarButtonGroup
End Class
