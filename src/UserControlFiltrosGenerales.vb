' Defines the designer half of a DevExpress user control, which declares layout containers, a
' group box, a tooltip controller and two picture editors, plus private state for dashboard
' filtering. The state covers a comparison option, grouping and filter flags, a dashboard source,
' a filter table, process names, a selected-information string and an alert list. The constructor
' runs InitializeComponent, and Dispose releases the component container.
Imports System.Net.Http
Imports System.Security.Permissions
Imports CrystalDecisions.Shared
Imports Newtonsoft.Json
Imports Pharma360.Module_EncryptDecrypt
Imports Seguridad.Seguridad.ModuloSeguridad
Imports ValidacionProduccion

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UserControlFiltrosGenerales
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes the base class Dispose run even if disposing the component
        ' container throws.
        Try
            ' Components are released only on an explicit Dispose call, when disposing is True,
            ' and only if the container was ever created; otherwise nothing is touched here.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers declared with Handles attach to these controls whenever the fields
    ''' are assigned.
    ''' </summary>
    Friend WithEvents SplitContainerControl_Inferior1_Fechas As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents SplitContainerControl4 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents SplitContainerControl_Inferior2_Segmentos As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents SplitContainerControl_Inferior3_EquiposFFVV As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents SplitContainerControl6 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents SplitContainerControl7 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents SplitContainerControl8 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GroupControlBotonesAnaliticos As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SplitContainerControl_SuperiorModulosIzquierda As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents SplitContainerControl_SuperiorModulosDerecha As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents ToolTipController2 As DevExpress.Utils.ToolTipController
    Friend WithEvents PictureEditLogoEmpresaImplementacion As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PictureEditLogoGalteria As DevExpress.XtraEditors.PictureEdit

    Private v_opcionComparacion As String = Nothing
    Private v_agruparCuboGerencial As Boolean = False


    ''' <summary>
    ''' All three filter flags start False, so no filter applies until one is set.
    ''' </summary>
    Private v_FiltraxSegmentosCompetitivos As Boolean = False
    Private v_FiltraxEstructuraFuerzaVentas As Boolean = False
    Private v_FiltraxEstructuraGeograficaPoblaciones As Boolean = False

    ' CATALOGO DE DASHBOARDS
    Private v_nombreDashboardaConsultar As String = "https://media.example/dashboardsP360/dashboardPerformanceVisita.xml"
    Private v_tablaFiltros As DataTable = Nothing
    Private v_tipoPlanaConsultar As String = Nothing


    Private v_procesoaEjecutar As String = "DASHBOARDS_GERENCIALES"
    Private v_procesoaEjecutarInfo As String = String.Empty

    ' Modelo de seleccion de plana
    Private v_informacionSeleccionada As String = String.Empty

    ''' <summary>
    ''' A field declared with Dim at class level is Private, and the list is created with the
    ''' instance, so it is never Nothing at the start.
    ''' </summary>
    Dim listaAlertas As New List(Of alertasPharma360)

    ''' <summary>
    ''' VB runs the field initializers above before this body, so InitializeComponent already sees
    ''' their defaults.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
