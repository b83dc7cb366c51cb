' Builds the form's designer controls when constructed, holds origin and destination year and
' month strings that start empty, and frees designer components when the form is disposed.
Imports DevExpress.XtraGauges
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraScheduler

Partial Public Class frmColaboradoresxBrickxSegmento
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido por el Diseñador de Windows Forms

    Private v_anioOrigenBricksxColaborador As String = String.Empty
    Private v_mesOrigenBricksxColaborador As String = String.Empty
    Private v_anioDestinoBricksxColaborador As String = String.Empty
    Private v_mesDestinoBricksxColaborador As String = String.Empty
    Private v_detalleAlertaUsuario As String = String.Empty
    Private oRedimensionarP360 As New Module_ClasesP360.RedimensionarP360

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza al Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Designer components are released only on explicit disposal, not during finalization,
            ' and only when the container exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form's cleanup still runs even if releasing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
