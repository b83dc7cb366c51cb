' Holds the state of one partial form class: six origin strings, six matching destination strings,
' six integer flags, a mode string and an origin and destination integer code. It also overrides
' Dispose to release the designer's component container. Every field starts as an empty string,
' zero or a fixed mode, so code that reads it before assigning sees that value rather than
' Nothing.
Imports System.Data.SqlClient
Imports System.Runtime.ConstrainedExecution
Imports DevExpress.Spreadsheet
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.ModelMappings
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Camera.ShaderSourceCode
Imports DevExpress.XtraGauges.Win.Gauges
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraRichEdit.Model
Imports DevExpress.XtraSpreadsheet.Commands
Imports DevExpress.XtraSpreadsheet.Model.History
Imports DevExpress.XtraWizard
Imports Seguridad

Partial Public Class frmPerfil360Colaborador
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms

    Private v_cadenaVersionesSegmentosxColaboradorOrigen As String = String.Empty
    Private v_cadenaVersionesPoblacionesxColaboradorOrigen As String = String.Empty
    Private v_cadenaVersionesPesosRepresentacionVentasOrigen As String = String.Empty
    Private v_cadenaVersionesPesosComisionesOrigen As String = String.Empty
    Private v_cadenaVersionesBricksOrigen As String = String.Empty
    Private v_cadenaVersionesPesosFicheroMedicoOrigen As String = String.Empty

    ''' <summary>
    ''' These six destination strings mirror, one for one, the six origin strings above, and
    ''' likewise start empty.
    ''' </summary>
    Private v_cadenaVersionesSegmentosxColaboradorDestino As String = String.Empty
    Private v_cadenaVersionesPoblacionesxColaboradorDestino As String = String.Empty
    Private v_cadenaVersionesPesosRepresentacionVentasDestino As String = String.Empty
    Private v_cadenaVersionesPesosComisionesDestino As String = String.Empty
    Private v_cadenaVersionesBricksDestino As String = String.Empty
    Private v_cadenaVersionesPesosFicheroMedicoDestino As String = String.Empty

    ''' <summary>
    ''' These integer flags start at 0 until code sets them.
    ''' </summary>
    Private v_heredaSegmentosxColaborador As Integer = 0
    Private v_heredaPoblacionesxColaborador As Integer = 0
    Private v_heredaPesosRepresentacionVentas As Integer = 0
    Private v_heredaPesosComisiones As Integer = 0
    Private v_heredaBricks As Integer = 0
    Private v_heredaFicheroMedico As Integer = 0

    ''' <summary>
    ''' The form starts in this mode unless something changes the value.
    ''' </summary>
    Private v_modalidad As String = "VISUALIZAR PERFIL"

    Private v_CodColaboradoroSupervisorOrigen As Integer = 0
    Private v_CodColaboradoroSupervisorDestino As Integer = 0

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The components container is disposed only on explicit disposal, not on the finalizer
            ' path, and only when it exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Because this sits in Finally, base form disposal still runs even if disposing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
