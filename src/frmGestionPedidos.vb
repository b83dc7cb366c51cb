Imports System.Data.SqlClient
Imports DevExpress.Services.Internal
Imports DevExpress.XtraBars.Alerter
Imports DevExpress.XtraBars.FluentDesignSystem
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid


Imports System.ComponentModel
Imports DevExpress.XtraPivotGrid
Imports DevExpress.Utils.Drawing
Imports DevExpress.Utils
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraCharts

Partial Public Class frmGestionPedidos
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm

    Private vgc_codPedido As Integer = 0
    Private miMenuContextual As New ContextMenu
    Private menuContextualVisualizacionReportes As New ContextMenuStrip
    ''' <summary>
    ''' -1 stands for no row selected yet.
    ''' </summary>
    Private selectedRowIndex As Integer = -1

    'Esta variable indica (y debe crearse al iniciar cada uno de los mètodos) el orden de los datos en la grilla dado 
    'que en algunos hay muchos campos ocultos
    Private camposVisiblesySuOrdenPresentacionModoDespacho As New List(Of String) From {
    "item_cod",
    "item",
    "input_numero_factura",
    "input_numero_lote",
    "input_fecha_vencimiento_lote",
    "input_cantidad_unidades_reales_despachada",
    "input_cantidad_unidades_bonificadas_despachada",
    "input_observaciones_despacho",
    "input_fecha_despacho"
}


    ''' <summary>
    ''' Columns for viewing order lines, listed in the order they are displayed.
    ''' </summary>
    Private camposVisiblesySuOrdenVisualizacion As New List(Of String) From {
    "item_cod",
    "item",
    "pedido_unidades_reales",
    "pedido_unidades_bonificadas",
    "unidades_reales_despachadas",
    "unidades_bonificadas_despachadas",
    "saldo_unidades",
    "saldo_bonificaciones"
}

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False the call comes from the finalizer, so the components
            ' container must not be touched then.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base form still releases its handle and child controls even
            ' if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

End Class
