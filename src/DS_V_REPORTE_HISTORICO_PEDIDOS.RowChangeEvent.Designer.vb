Option Strict Off
Option Explicit On

Partial Public Class DS_V_REPORTE_HISTORICO_PEDIDOS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_REPORTE_HISTORICO_PEDIDOSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setinput_numero_facturaNull()
            Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.input_numero_facturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isinput_fecha_despachoNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_PEDIDOS.input_fecha_despachoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setinput_fecha_despachoNull()
            Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.input_fecha_despachoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isinput_numero_factura1Null() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_PEDIDOS.input_numero_factura1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setinput_numero_factura1Null()
            Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.input_numero_factura1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isinput_numero_lote1Null() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_PEDIDOS.input_numero_lote1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setinput_numero_lote1Null()
            Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.input_numero_lote1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isinput_fecha_vencimiento_lote1Null() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_PEDIDOS.input_fecha_vencimiento_lote1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setinput_fecha_vencimiento_lote1Null()
            Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.input_fecha_vencimiento_lote1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isinput_observaciones_despacho1Null() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_PEDIDOS.input_observaciones_despacho1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setinput_observaciones_despacho1Null()
            Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.input_observaciones_despacho1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isnumero_fiscalNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_PEDIDOS.numero_fiscalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setnumero_fiscalNull()
            Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.numero_fiscalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ismotivo_estado_pedidoNull() As Boolean
            Return Me.IsNull(Me.tableV_REPORTE_HISTORICO_PEDIDOS.motivo_estado_pedidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setmotivo_estado_pedidoNull()
            Me(Me.tableV_REPORTE_HISTORICO_PEDIDOS.motivo_estado_pedidoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class V_REPORTE_HISTORICO_PEDIDOSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As V_REPORTE_HISTORICO_PEDIDOSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As V_REPORTE_HISTORICO_PEDIDOSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As V_REPORTE_HISTORICO_PEDIDOSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub V_REPORTE_HISTORICO_PEDIDOSRowChangeEventHandler(ByVal sender As Object, ByVal e As V_REPORTE_HISTORICO_PEDIDOSRowChangeEvent)
End Class
