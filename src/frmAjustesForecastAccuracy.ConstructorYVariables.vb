' Holds the shared state and lifetime code for a forecast-adjustment ribbon form: query-mode
' fields, fixed colors for header and cell styling, and a dashboard URI looked up once per
' instance. Field initializers run when the form is constructed, before InitializeComponent in
' New, so every new form queries the database for the URI. Dispose releases the designer
' components and then hands off to the base form.
Imports Pharma360.Module_CapaAccesoDatos
Imports Pharma360.Module_CapaNegocios
Imports System.Data.SqlClient
Imports DevExpress.Utils.CodedUISupport
Imports System.Data.Entity.Core.Common.CommandTrees.ExpressionBuilder
Imports DevExpress.Data.Async.Helpers
Imports DevExpress.XtraPivotGrid.QueryMode
Imports DevExpress.Utils
Imports System.Windows.Diagnostics
Imports DevExpress.Utils.Drawing
Imports System.Management.Instrumentation
Imports DevExpress.XtraExport.Helpers
Imports DevExpress.XtraRichEdit.API.Word
Imports DevExpress.Data.Filtering.Helpers
Imports DevExpress.XtraPrinting.Native.Lines
Imports DevExpress.LookAndFeel
Imports DevExpress.DataProcessing.ObjectHelpers
Imports DevExpress.DataAccess
Imports DevExpress.ClipboardSource.SpreadsheetML
Imports System.Drawing.Wrapper
Imports DevExpress.CodeParser
Imports System.Net.Http
Imports Newtonsoft.Json
Imports DevExpress.Dashboard
Imports DevExpress.XtraGrid.Views.Card.ViewInfo
Imports DevExpress.LookAndFeel.Design
Imports DevExpress.Pdf.Native
Imports DevExpress.XtraEditors.Filtering.Templates

Partial Public Class frmAjustesForecastAccuracy
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Dim v_modalidadActualConsultaTipo As String = "Todos"
    Dim v_modalidadActualConsultaCodigo As String = String.Empty
    Dim v_detalleAlertaUsuario As String = String.Empty

    'creamos un objeto para redimensionar el formulario
    Dim oRedimensionarP360 As New Module_ClasesP360.RedimensionarP360

    ' Definir los colores a usar
    Private ReadOnly BackColorHeadersPrimeras3Columnas As Color = Color.DarkBlue ' back color cabeceras filas con codigo producto, laboratorio 
    Private ReadOnly FontColorHeadersPrimeras3Columnas As Color = Color.White ' font color cabeceras filas con codigo producto, laboratorio 

    ''' <summary>
    ''' These month-band colors are ReadOnly, so they can only be set here or in a constructor and
    ''' stay fixed for the form's life.
    ''' </summary>
    Private ReadOnly BackColorPastMonths As Color = Color.LightBlue
    Private ReadOnly BackColorCurrentMonth As Color = Color.Yellow
    Private ReadOnly BackColorNextThreeMonths As Color = Color.Gray
    Private ReadOnly BackColorFourthMonth As Color = Color.Coral
    Private ReadOnly BackColorFutureMonths As Color = Color.Green
    Private ReadOnly FontColorCabeceras As Color = Color.White

    Private ReadOnly editableColorCeldasForecastAjustable As Color = Color.LightBlue
    Private ReadOnly borderColorCeldasForecast As Color = Color.Black


    ''' <summary>
    ''' Reads DASHBOARD_URI from DASHBOARDS.V_DASHBOARDS_P360 for the row whose DASHBOARD_NOMBRE is
    ''' "Forecast Accuracy"; any exception from this lookup surfaces from New and the form is not
    ''' created.
    ''' </summary>
    Dim v_URIDashboardaEjecutar As String = Pharma360.Module_CapaAccesoDatos.ObtieneValorEscalarPorFiltro(
        "DASHBOARDS.V_DASHBOARDS_P360",
        "DASHBOARD_URI",
        "DASHBOARD_NOMBRE",
        "Forecast Accuracy")

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are disposed only on an explicit Dispose, not during finalization, and only
        ' when the designer created them; the base call runs in every case.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms

End Class
