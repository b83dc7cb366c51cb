<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmGestionCiclosFichero
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression1 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Me.colvigente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarButtonItemGrabarInformacion = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemCrearNuevoCiclo = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemEliminarCiclo = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemRefrescar = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroupOpcionesGestionFichero = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.FluentDesignFormContainer1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormContainer()
        Me.GridControlGestionarCiclosFichero = New DevExpress.XtraGrid.GridControl()
        Me.T_FICHEROBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_T_FICHERO = New Pharma360.DS_T_FICHERO()
        Me.GridViewGestionarCiclosFichero = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcod_fichero = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnombre = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldescripcion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colobservacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvalido_desde = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvalido_hasta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfechaTransaccion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colusuario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.T_FICHEROTableAdapter = New Pharma360.DS_T_FICHEROTableAdapters.T_FICHEROTableAdapter()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FluentDesignFormContainer1.SuspendLayout()
        CType(Me.GridControlGestionarCiclosFichero, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_FICHEROBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_T_FICHERO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewGestionarCiclosFichero, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colvigente
        '
        Me.colvigente.FieldName = "vigente"
        Me.colvigente.Name = "colvigente"
        Me.colvigente.OptionsColumn.AllowEdit = False
        Me.colvigente.Visible = True
        Me.colvigente.VisibleIndex = 4
        Me.colvigente.Width = 70
        '
        'RibbonControl1
        '
        '
        '
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.BarButtonItemGrabarInformacion, Me.BarButtonItemCrearNuevoCiclo, Me.BarButtonItemEliminarCiclo, Me.BarButtonItemRefrescar})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 5
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.Size = New System.Drawing.Size(709, 148)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        '
        'BarButtonItemGrabarInformacion
        '
        Me.BarButtonItemGrabarInformacion.Caption = "Grabar información"
        Me.BarButtonItemGrabarInformacion.Id = 1
        Me.BarButtonItemGrabarInformacion.ImageOptions.Image = My.Resources.Resources.savetheme_16x16
        Me.BarButtonItemGrabarInformacion.ImageOptions.LargeImage = My.Resources.Resources.savetheme_32x32
        Me.BarButtonItemGrabarInformacion.Name = "BarButtonItemGrabarInformacion"
        '
        'BarButtonItemCrearNuevoCiclo
        '
        Me.BarButtonItemCrearNuevoCiclo.Caption = "Crear nuevo ciclo"
        Me.BarButtonItemCrearNuevoCiclo.Id = 2
        Me.BarButtonItemCrearNuevoCiclo.ImageOptions.Image = My.Resources.Resources.newdatasource_16x16
        Me.BarButtonItemCrearNuevoCiclo.ImageOptions.LargeImage = My.Resources.Resources.newdatasource_32x32
        Me.BarButtonItemCrearNuevoCiclo.Name = "BarButtonItemCrearNuevoCiclo"
        '
        'BarButtonItemEliminarCiclo
        '
        Me.BarButtonItemEliminarCiclo.Caption = "Eliminar ciclo"
        Me.BarButtonItemEliminarCiclo.Id = 3
        Me.BarButtonItemEliminarCiclo.ImageOptions.Image = My.Resources.Resources.removesheetrows_16x16
        Me.BarButtonItemEliminarCiclo.ImageOptions.LargeImage = My.Resources.Resources.removesheetrows_32x32
        Me.BarButtonItemEliminarCiclo.Name = "BarButtonItemEliminarCiclo"
        '
        'BarButtonItemRefrescar
        '
        Me.BarButtonItemRefrescar.Caption = "Refrescar"
        Me.BarButtonItemRefrescar.Id = 4
        Me.BarButtonItemRefrescar.ImageOptions.Image = My.Resources.Resources.refreshallpivottable_16x16
        Me.BarButtonItemRefrescar.ImageOptions.LargeImage = My.Resources.Resources.refreshallpivottable_32x32
        Me.BarButtonItemRefrescar.Name = "BarButtonItemRefrescar"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroupOpcionesGestionFichero})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Opciones"
        '
        'RibbonPageGroupOpcionesGestionFichero
        '
        Me.RibbonPageGroupOpcionesGestionFichero.ItemLinks.Add(Me.BarButtonItemRefrescar)
        Me.RibbonPageGroupOpcionesGestionFichero.ItemLinks.Add(Me.BarButtonItemCrearNuevoCiclo)
        Me.RibbonPageGroupOpcionesGestionFichero.ItemLinks.Add(Me.BarButtonItemEliminarCiclo)
        Me.RibbonPageGroupOpcionesGestionFichero.ItemLinks.Add(Me.BarButtonItemGrabarInformacion)
        Me.RibbonPageGroupOpcionesGestionFichero.Name = "RibbonPageGroupOpcionesGestionFichero"
        Me.RibbonPageGroupOpcionesGestionFichero.Text = "Opciones gestión fichero"
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 674)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(709, 23)
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
        '
        'FluentDesignFormContainer1
        '
        Me.FluentDesignFormContainer1.Controls.Add(Me.GridControlGestionarCiclosFichero)
        Me.FluentDesignFormContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FluentDesignFormContainer1.Location = New System.Drawing.Point(0, 148)
        Me.FluentDesignFormContainer1.Name = "FluentDesignFormContainer1"
        Me.FluentDesignFormContainer1.Size = New System.Drawing.Size(709, 526)
        Me.FluentDesignFormContainer1.TabIndex = 2
        '
        'GridControlGestionarCiclosFichero
        '
        Me.GridControlGestionarCiclosFichero.DataSource = Me.T_FICHEROBindingSource
        Me.GridControlGestionarCiclosFichero.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlGestionarCiclosFichero.Location = New System.Drawing.Point(0, 0)
        Me.GridControlGestionarCiclosFichero.MainView = Me.GridViewGestionarCiclosFichero
        Me.GridControlGestionarCiclosFichero.MenuManager = Me.RibbonControl1
        Me.GridControlGestionarCiclosFichero.Name = "GridControlGestionarCiclosFichero"
        Me.GridControlGestionarCiclosFichero.Size = New System.Drawing.Size(709, 526)
        Me.GridControlGestionarCiclosFichero.TabIndex = 0
        Me.GridControlGestionarCiclosFichero.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewGestionarCiclosFichero})
        '
        'T_FICHEROBindingSource
        '
        Me.T_FICHEROBindingSource.DataMember = "T_FICHERO"
        Me.T_FICHEROBindingSource.DataSource = Me.DS_T_FICHERO
        '
        'DS_T_FICHERO
        '
        Me.DS_T_FICHERO.DataSetName = "DS_T_FICHERO"
        Me.DS_T_FICHERO.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridViewGestionarCiclosFichero
        '
        Me.GridViewGestionarCiclosFichero.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcod_fichero, Me.colnombre, Me.coldescripcion, Me.colobservacion, Me.colvalido_desde, Me.colvalido_hasta, Me.colvigente, Me.colfechaTransaccion, Me.colusuario})
        Me.GridViewGestionarCiclosFichero.CustomizationFormBounds = New System.Drawing.Rectangle(582, 552, 258, 229)
        GridFormatRule1.ApplyToRow = True
        GridFormatRule1.Column = Me.colvigente
        GridFormatRule1.Name = "FormatCicloVigente"
        FormatConditionRuleExpression1.Appearance.BackColor = System.Drawing.Color.Tomato
        FormatConditionRuleExpression1.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression1.Expression = "[vigente] = True Or [vigente] = 1"
        GridFormatRule1.Rule = FormatConditionRuleExpression1
        GridFormatRule1.StopIfTrue = True
        Me.GridViewGestionarCiclosFichero.FormatRules.Add(GridFormatRule1)
        Me.GridViewGestionarCiclosFichero.GridControl = Me.GridControlGestionarCiclosFichero
        Me.GridViewGestionarCiclosFichero.Name = "GridViewGestionarCiclosFichero"
        Me.GridViewGestionarCiclosFichero.OptionsView.ShowGroupPanel = False
        Me.GridViewGestionarCiclosFichero.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colcod_fichero, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colcod_fichero
        '
        Me.colcod_fichero.Caption = "Código de ciclo"
        Me.colcod_fichero.FieldName = "cod_fichero"
        Me.colcod_fichero.Name = "colcod_fichero"
        Me.colcod_fichero.OptionsColumn.AllowEdit = False
        Me.colcod_fichero.OptionsColumn.AllowFocus = False
        Me.colcod_fichero.OptionsColumn.ReadOnly = True
        Me.colcod_fichero.Visible = True
        Me.colcod_fichero.VisibleIndex = 0
        Me.colcod_fichero.Width = 98
        '
        'colnombre
        '
        Me.colnombre.Caption = "Detalle ciclo visitas"
        Me.colnombre.FieldName = "nombre"
        Me.colnombre.Name = "colnombre"
        Me.colnombre.OptionsColumn.AllowEdit = False
        Me.colnombre.OptionsColumn.ReadOnly = True
        Me.colnombre.Visible = True
        Me.colnombre.VisibleIndex = 3
        Me.colnombre.Width = 318
        '
        'coldescripcion
        '
        Me.coldescripcion.Caption = "Decsripcion ciclo"
        Me.coldescripcion.FieldName = "descripcion"
        Me.coldescripcion.Name = "coldescripcion"
        '
        'colobservacion
        '
        Me.colobservacion.FieldName = "observacion"
        Me.colobservacion.Name = "colobservacion"
        '
        'colvalido_desde
        '
        Me.colvalido_desde.Caption = "Inicio ciclo"
        Me.colvalido_desde.FieldName = "valido_desde"
        Me.colvalido_desde.Name = "colvalido_desde"
        Me.colvalido_desde.Visible = True
        Me.colvalido_desde.VisibleIndex = 1
        Me.colvalido_desde.Width = 107
        '
        'colvalido_hasta
        '
        Me.colvalido_hasta.Caption = "Fin ciclo"
        Me.colvalido_hasta.FieldName = "valido_hasta"
        Me.colvalido_hasta.Name = "colvalido_hasta"
        Me.colvalido_hasta.Visible = True
        Me.colvalido_hasta.VisibleIndex = 2
        Me.colvalido_hasta.Width = 97
        '
        'colfechaTransaccion
        '
        Me.colfechaTransaccion.FieldName = "fechaTransaccion"
        Me.colfechaTransaccion.Name = "colfechaTransaccion"
        Me.colfechaTransaccion.OptionsColumn.AllowEdit = False
        Me.colfechaTransaccion.OptionsColumn.ReadOnly = True
        '
        'colusuario
        '
        Me.colusuario.FieldName = "usuario"
        Me.colusuario.Name = "colusuario"
        '
        'T_FICHEROTableAdapter
        '
        Me.T_FICHEROTableAdapter.ClearBeforeFill = True
        '
        'frmGestionCiclosFichero
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(709, 697)
        Me.Controls.Add(Me.FluentDesignFormContainer1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGestionCiclosFichero"
        Me.Ribbon = Me.RibbonControl1
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Text = "Gestión de los periodos de cilos de visita"
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FluentDesignFormContainer1.ResumeLayout(False)
        CType(Me.GridControlGestionarCiclosFichero, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_FICHEROBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_T_FICHERO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewGestionarCiclosFichero, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroupOpcionesGestionFichero As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents FluentDesignFormContainer1 As DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormContainer
    Friend WithEvents BarButtonItemGrabarInformacion As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControlGestionarCiclosFichero As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewGestionarCiclosFichero As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DS_T_FICHERO As Pharma360.DS_T_FICHERO
    Friend WithEvents T_FICHEROBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_FICHEROTableAdapter As Pharma360.DS_T_FICHEROTableAdapters.T_FICHEROTableAdapter
    Friend WithEvents colcod_fichero As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnombre As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescripcion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colobservacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvalido_desde As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvalido_hasta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvigente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfechaTransaccion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colusuario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItemCrearNuevoCiclo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemEliminarCiclo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemRefrescar As DevExpress.XtraBars.BarButtonItem
End Class
