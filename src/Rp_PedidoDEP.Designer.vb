Imports DevExpress.XtraReports.UI

Partial Class Rp_PedidoDEP
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso (components IsNot Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Report Designer
    ' It can be modified using the Report Designer. 
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Rp_PedidoDEP))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.DS_Dep1 = New Pharma360.DS_Dep()
        Me.T_DEPTableAdapter = New Pharma360.DS_DepTableAdapters.T_DEPTableAdapter()
        Me.DS_Pedidos = New Pharma360.DS_Pedidos()
        Me.TAUsarDetallePedido = New Pharma360.DS_PedidosTableAdapters.USAR_DETALLEPEDIDOTableAdapter()
        Me.TAUsarCabeceraPedido = New Pharma360.DS_PedidosTableAdapters.USAR_PEDIDOSTableAdapter()
        CType(Me.DS_Dep1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_Pedidos, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'DS_Dep1
        '
        Me.DS_Dep1.DataSetName = "DS_Dep"
        Me.DS_Dep1.EnforceConstraints = False
        Me.DS_Dep1.Namespace = "http://tempuri.org/DS_Dep.xsd"
        Me.DS_Dep1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'T_DEPTableAdapter
        '
        Me.T_DEPTableAdapter.ClearBeforeFill = True
        '
        'DS_Pedidos
        '
        Me.DS_Pedidos.DataSetName = "DS_Pedidos"
        Me.DS_Pedidos.EnforceConstraints = False
        Me.DS_Pedidos.Namespace = "http://tempuri.org/DS_Pedidos.xsd"
        Me.DS_Pedidos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TAUsarDetallePedido
        '
        Me.TAUsarDetallePedido.ClearBeforeFill = True
        '
        'TAUsarCabeceraPedido
        '
        Me.TAUsarCabeceraPedido.ClearBeforeFill = True
        '
        'Rp_PedidoDEP
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail})
        Me.DataSource = Me.DS_Pedidos.USAR_DETALLEPEDIDO
        Me.Margins = New System.Drawing.Printing.Margins(50, 50, 50, 50)
        Me.Version = "16.1"
        CType(Me.DS_Dep1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_Pedidos, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents DS_Dep1 As Pharma360.DS_Dep
    Friend WithEvents T_DEPTableAdapter As Pharma360.DS_DepTableAdapters.T_DEPTableAdapter
    Friend WithEvents DS_Pedidos As Pharma360.DS_Pedidos
    Friend WithEvents TAUsarDetallePedido As Pharma360.DS_PedidosTableAdapters.USAR_DETALLEPEDIDOTableAdapter
    Friend WithEvents TAUsarCabeceraPedido As Pharma360.DS_PedidosTableAdapters.USAR_PEDIDOSTableAdapter
End Class
