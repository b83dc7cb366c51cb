<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UserControlGestionPedidos
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.DS_V_REPORTE_HISTORICO_PEDIDOS = New Pharma360.DS_V_REPORTE_HISTORICO_PEDIDOS()
        Me.VREPORTEHISTORICOPEDIDOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.V_REPORTE_HISTORICO_PEDIDOSTableAdapter = New Pharma360.DS_V_REPORTE_HISTORICO_PEDIDOSTableAdapters.V_REPORTE_HISTORICO_PEDIDOSTableAdapter()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcod_pedido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfecha_pedido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfecha_entrega_pedido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.collead_time_pedido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldespachador_pedido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colestado_pedido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_cliente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltipo_visitado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColClienteGrupo_cliente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColClienteCategoria = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcadena_cliente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcliente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_colab = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcolaborador = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_sup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsupervisor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_linea = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldistrito = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprovincia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colregion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colciudad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpoblacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.collatitud = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.collongitud = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel2.SuspendLayout()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl2.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl2.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_REPORTE_HISTORICO_PEDIDOS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VREPORTEHISTORICOPEDIDOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SplitContainerControl2)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1512, 811)
        Me.SplitContainerControl1.SplitterPosition = 111
        Me.SplitContainerControl1.TabIndex = 0
        '
        'SplitContainerControl2
        '
        Me.SplitContainerControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl2.Horizontal = False
        Me.SplitContainerControl2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        '
        'SplitContainerControl2.Panel1
        '
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl2.Panel1.Text = "Panel1"
        '
        'SplitContainerControl2.Panel2
        '
        Me.SplitContainerControl2.Panel2.Text = "Panel2"
        Me.SplitContainerControl2.Size = New System.Drawing.Size(1393, 811)
        Me.SplitContainerControl2.SplitterPosition = 379
        Me.SplitContainerControl2.TabIndex = 0
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.VREPORTEHISTORICOPEDIDOSBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        GridLevelNode1.LevelTemplate = Me.GridView2
        GridLevelNode1.RelationName = "Detalle"
        Me.GridControl1.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1393, 379)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1, Me.GridView2})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcod_pedido, Me.colfecha_pedido, Me.colfecha_entrega_pedido, Me.collead_time_pedido, Me.coldespachador_pedido, Me.colestado_pedido, Me.colcod_cliente, Me.coltipo_visitado, Me.ColClienteGrupo_cliente, Me.ColClienteCategoria, Me.colcadena_cliente, Me.colcliente, Me.colcod_colab, Me.colcolaborador, Me.colcod_sup, Me.colsupervisor, Me.colcod_linea, Me.coldistrito, Me.colprovincia, Me.colregion, Me.colciudad, Me.colpoblacion, Me.collatitud, Me.collongitud})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowFooter = True
        '
        'DS_V_REPORTE_HISTORICO_PEDIDOS
        '
        Me.DS_V_REPORTE_HISTORICO_PEDIDOS.DataSetName = "DS_V_REPORTE_HISTORICO_PEDIDOS"
        Me.DS_V_REPORTE_HISTORICO_PEDIDOS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VREPORTEHISTORICOPEDIDOSBindingSource
        '
        Me.VREPORTEHISTORICOPEDIDOSBindingSource.DataMember = "V_REPORTE_HISTORICO_PEDIDOS"
        Me.VREPORTEHISTORICOPEDIDOSBindingSource.DataSource = Me.DS_V_REPORTE_HISTORICO_PEDIDOS
        '
        'V_REPORTE_HISTORICO_PEDIDOSTableAdapter
        '
        Me.V_REPORTE_HISTORICO_PEDIDOSTableAdapter.ClearBeforeFill = True
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5})
        Me.GridView2.GridControl = Me.GridControl1
        Me.GridView2.Name = "GridView2"
        '
        'colcod_pedido
        '
        Me.colcod_pedido.FieldName = "cod_pedido"
        Me.colcod_pedido.Name = "colcod_pedido"
        Me.colcod_pedido.Visible = True
        Me.colcod_pedido.VisibleIndex = 0
        '
        'colfecha_pedido
        '
        Me.colfecha_pedido.FieldName = "fecha_pedido"
        Me.colfecha_pedido.Name = "colfecha_pedido"
        Me.colfecha_pedido.Visible = True
        Me.colfecha_pedido.VisibleIndex = 1
        '
        'colfecha_entrega_pedido
        '
        Me.colfecha_entrega_pedido.FieldName = "fecha_entrega_pedido"
        Me.colfecha_entrega_pedido.Name = "colfecha_entrega_pedido"
        Me.colfecha_entrega_pedido.Visible = True
        Me.colfecha_entrega_pedido.VisibleIndex = 2
        '
        'collead_time_pedido
        '
        Me.collead_time_pedido.FieldName = "lead_time_pedido"
        Me.collead_time_pedido.Name = "collead_time_pedido"
        Me.collead_time_pedido.Visible = True
        Me.collead_time_pedido.VisibleIndex = 3
        '
        'coldespachador_pedido
        '
        Me.coldespachador_pedido.FieldName = "despachador_pedido"
        Me.coldespachador_pedido.Name = "coldespachador_pedido"
        Me.coldespachador_pedido.Visible = True
        Me.coldespachador_pedido.VisibleIndex = 4
        '
        'colestado_pedido
        '
        Me.colestado_pedido.FieldName = "estado_pedido"
        Me.colestado_pedido.Name = "colestado_pedido"
        Me.colestado_pedido.Visible = True
        Me.colestado_pedido.VisibleIndex = 5
        '
        'colcod_cliente
        '
        Me.colcod_cliente.FieldName = "cod_cliente"
        Me.colcod_cliente.Name = "colcod_cliente"
        Me.colcod_cliente.Visible = True
        Me.colcod_cliente.VisibleIndex = 6
        '
        'coltipo_visitado
        '
        Me.coltipo_visitado.FieldName = "tipo_visitado"
        Me.coltipo_visitado.Name = "coltipo_visitado"
        Me.coltipo_visitado.Visible = True
        Me.coltipo_visitado.VisibleIndex = 7
        '
        'ColClienteGrupo_cliente
        '
        Me.ColClienteGrupo_cliente.FieldName = "grupo_cliente"
        Me.ColClienteGrupo_cliente.Name = "ColClienteGrupo_cliente"
        Me.ColClienteGrupo_cliente.Visible = True
        Me.ColClienteGrupo_cliente.VisibleIndex = 8
        '
        'ColClienteCategoria
        '
        Me.ColClienteCategoria.FieldName = "categoria_cliente"
        Me.ColClienteCategoria.Name = "ColClienteCategoria"
        Me.ColClienteCategoria.Visible = True
        Me.ColClienteCategoria.VisibleIndex = 9
        '
        'colcadena_cliente
        '
        Me.colcadena_cliente.FieldName = "cadena_cliente"
        Me.colcadena_cliente.Name = "colcadena_cliente"
        Me.colcadena_cliente.Visible = True
        Me.colcadena_cliente.VisibleIndex = 10
        '
        'colcliente
        '
        Me.colcliente.FieldName = "cliente"
        Me.colcliente.Name = "colcliente"
        Me.colcliente.Visible = True
        Me.colcliente.VisibleIndex = 11
        '
        'colcod_colab
        '
        Me.colcod_colab.FieldName = "cod_colab"
        Me.colcod_colab.Name = "colcod_colab"
        Me.colcod_colab.Visible = True
        Me.colcod_colab.VisibleIndex = 12
        '
        'colcolaborador
        '
        Me.colcolaborador.FieldName = "colaborador"
        Me.colcolaborador.Name = "colcolaborador"
        Me.colcolaborador.Visible = True
        Me.colcolaborador.VisibleIndex = 13
        '
        'colcod_sup
        '
        Me.colcod_sup.FieldName = "cod_sup"
        Me.colcod_sup.Name = "colcod_sup"
        Me.colcod_sup.Visible = True
        Me.colcod_sup.VisibleIndex = 14
        '
        'colsupervisor
        '
        Me.colsupervisor.FieldName = "supervisor"
        Me.colsupervisor.Name = "colsupervisor"
        Me.colsupervisor.Visible = True
        Me.colsupervisor.VisibleIndex = 15
        '
        'colcod_linea
        '
        Me.colcod_linea.FieldName = "cod_linea"
        Me.colcod_linea.Name = "colcod_linea"
        Me.colcod_linea.Visible = True
        Me.colcod_linea.VisibleIndex = 16
        '
        'coldistrito
        '
        Me.coldistrito.FieldName = "distrito"
        Me.coldistrito.Name = "coldistrito"
        Me.coldistrito.Visible = True
        Me.coldistrito.VisibleIndex = 17
        '
        'colprovincia
        '
        Me.colprovincia.FieldName = "provincia"
        Me.colprovincia.Name = "colprovincia"
        Me.colprovincia.Visible = True
        Me.colprovincia.VisibleIndex = 18
        '
        'colregion
        '
        Me.colregion.FieldName = "region"
        Me.colregion.Name = "colregion"
        Me.colregion.Visible = True
        Me.colregion.VisibleIndex = 19
        '
        'colciudad
        '
        Me.colciudad.FieldName = "ciudad"
        Me.colciudad.Name = "colciudad"
        Me.colciudad.Visible = True
        Me.colciudad.VisibleIndex = 20
        '
        'colpoblacion
        '
        Me.colpoblacion.FieldName = "poblacion"
        Me.colpoblacion.Name = "colpoblacion"
        Me.colpoblacion.Visible = True
        Me.colpoblacion.VisibleIndex = 21
        '
        'collatitud
        '
        Me.collatitud.FieldName = "latitud"
        Me.collatitud.Name = "collatitud"
        Me.collatitud.Visible = True
        Me.collatitud.VisibleIndex = 22
        '
        'collongitud
        '
        Me.collongitud.FieldName = "longitud"
        Me.collongitud.Name = "collongitud"
        Me.collongitud.Visible = True
        Me.collongitud.VisibleIndex = 23
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "GridColumn1"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "GridColumn2"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "GridColumn3"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "GridColumn4"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "GridColumn5"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        '
        'UserControlGestionPedidos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Name = "UserControlGestionPedidos"
        Me.Size = New System.Drawing.Size(1512, 811)
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.SplitContainerControl2.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControl2.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_V_REPORTE_HISTORICO_PEDIDOS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VREPORTEHISTORICOPEDIDOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents SplitContainerControl2 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DS_V_REPORTE_HISTORICO_PEDIDOS As Pharma360.DS_V_REPORTE_HISTORICO_PEDIDOS
    Friend WithEvents VREPORTEHISTORICOPEDIDOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_REPORTE_HISTORICO_PEDIDOSTableAdapter As Pharma360.DS_V_REPORTE_HISTORICO_PEDIDOSTableAdapters.V_REPORTE_HISTORICO_PEDIDOSTableAdapter
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_pedido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfecha_pedido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfecha_entrega_pedido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents collead_time_pedido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldespachador_pedido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colestado_pedido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_cliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltipo_visitado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColClienteGrupo_cliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColClienteCategoria As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcadena_cliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_colab As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcolaborador As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_sup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsupervisor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_linea As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldistrito As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprovincia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colregion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colciudad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpoblacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents collatitud As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents collongitud As DevExpress.XtraGrid.Columns.GridColumn

End Class
