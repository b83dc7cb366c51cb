<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmValidaConsistenciaIntegralInformacion
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Me.GridControl_ValidacionIntegralInformacion = New DevExpress.XtraGrid.GridControl()
        Me.TvalidacionesIntegralesprocesosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DStvalidaciónesIntegralesprocesosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_t_validaciones_Integrales_procesos = New Pharma360.DS_t_validaciones_Integrales_procesos()
        Me.GridView_ValidacionIntegralInformacion = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcategoria = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcodigo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvalor_descriptivo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfuente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colaccion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colobservaciones = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DS_valoracionesmedicasxColaborador = New Pharma360.DS_valoracionesmedicasxColaborador()
        Me.DSvaloracionesmedicasxColaboradorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_validaciones_Integrales_procesosTableAdapter = New Pharma360.DS_t_validaciones_Integrales_procesosTableAdapters.t_validaciones_Integrales_procesosTableAdapter()
        Me.btnRefrescar = New System.Windows.Forms.Button()
        Me.Label_TituloGridenForm = New System.Windows.Forms.Label()
        CType(Me.GridControl_ValidacionIntegralInformacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TvalidacionesIntegralesprocesosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DStvalidaciónesIntegralesprocesosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_t_validaciones_Integrales_procesos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView_ValidacionIntegralInformacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_valoracionesmedicasxColaborador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSvaloracionesmedicasxColaboradorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridControl_ValidacionIntegralInformacion
        '
        Me.GridControl_ValidacionIntegralInformacion.DataSource = Me.TvalidacionesIntegralesprocesosBindingSource
        Me.GridControl_ValidacionIntegralInformacion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl_ValidacionIntegralInformacion.Location = New System.Drawing.Point(0, 0)
        Me.GridControl_ValidacionIntegralInformacion.MainView = Me.GridView_ValidacionIntegralInformacion
        Me.GridControl_ValidacionIntegralInformacion.Name = "GridControl_ValidacionIntegralInformacion"
        Me.GridControl_ValidacionIntegralInformacion.Size = New System.Drawing.Size(1160, 512)
        Me.GridControl_ValidacionIntegralInformacion.TabIndex = 1
        Me.GridControl_ValidacionIntegralInformacion.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView_ValidacionIntegralInformacion})
        '
        'TvalidacionesIntegralesprocesosBindingSource
        '
        Me.TvalidacionesIntegralesprocesosBindingSource.DataMember = "t_validaciones_Integrales_procesos"
        Me.TvalidacionesIntegralesprocesosBindingSource.DataSource = Me.DStvalidaciónesIntegralesprocesosBindingSource
        '
        'DStvalidaciónesIntegralesprocesosBindingSource
        '
        Me.DStvalidaciónesIntegralesprocesosBindingSource.DataSource = Me.DS_t_validaciones_Integrales_procesos
        Me.DStvalidaciónesIntegralesprocesosBindingSource.Position = 0
        '
        'DS_t_validaciones_Integrales_procesos
        '
        Me.DS_t_validaciones_Integrales_procesos.DataSetName = "DS_t_validaciones_Integrales_procesos"
        Me.DS_t_validaciones_Integrales_procesos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView_ValidacionIntegralInformacion
        '
        Me.GridView_ValidacionIntegralInformacion.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ValidacionIntegralInformacion.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_ValidacionIntegralInformacion.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ValidacionIntegralInformacion.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView_ValidacionIntegralInformacion.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_ValidacionIntegralInformacion.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridView_ValidacionIntegralInformacion.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_ValidacionIntegralInformacion.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView_ValidacionIntegralInformacion.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_ValidacionIntegralInformacion.Appearance.Empty.Options.UseBackColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ValidacionIntegralInformacion.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView_ValidacionIntegralInformacion.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView_ValidacionIntegralInformacion.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView_ValidacionIntegralInformacion.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ValidacionIntegralInformacion.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridView_ValidacionIntegralInformacion.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ValidacionIntegralInformacion.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView_ValidacionIntegralInformacion.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView_ValidacionIntegralInformacion.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GridView_ValidacionIntegralInformacion.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ValidacionIntegralInformacion.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView_ValidacionIntegralInformacion.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView_ValidacionIntegralInformacion.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.GridView_ValidacionIntegralInformacion.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView_ValidacionIntegralInformacion.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.GridView_ValidacionIntegralInformacion.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView_ValidacionIntegralInformacion.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ValidacionIntegralInformacion.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ValidacionIntegralInformacion.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView_ValidacionIntegralInformacion.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ValidacionIntegralInformacion.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ValidacionIntegralInformacion.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView_ValidacionIntegralInformacion.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView_ValidacionIntegralInformacion.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridView_ValidacionIntegralInformacion.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView_ValidacionIntegralInformacion.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.GridView_ValidacionIntegralInformacion.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView_ValidacionIntegralInformacion.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView_ValidacionIntegralInformacion.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView_ValidacionIntegralInformacion.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.GroupRow.BackColor = System.Drawing.Color.Orange
        Me.GridView_ValidacionIntegralInformacion.Appearance.GroupRow.ForeColor = System.Drawing.Color.White
        Me.GridView_ValidacionIntegralInformacion.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ValidacionIntegralInformacion.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ValidacionIntegralInformacion.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView_ValidacionIntegralInformacion.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView_ValidacionIntegralInformacion.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridView_ValidacionIntegralInformacion.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ValidacionIntegralInformacion.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ValidacionIntegralInformacion.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridView_ValidacionIntegralInformacion.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView_ValidacionIntegralInformacion.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView_ValidacionIntegralInformacion.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView_ValidacionIntegralInformacion.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView_ValidacionIntegralInformacion.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridView_ValidacionIntegralInformacion.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridView_ValidacionIntegralInformacion.Appearance.Preview.Options.UseBackColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.Preview.Options.UseForeColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView_ValidacionIntegralInformacion.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView_ValidacionIntegralInformacion.Appearance.Row.Options.UseBackColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.Row.Options.UseForeColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView_ValidacionIntegralInformacion.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridView_ValidacionIntegralInformacion.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.GridView_ValidacionIntegralInformacion.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView_ValidacionIntegralInformacion.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView_ValidacionIntegralInformacion.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView_ValidacionIntegralInformacion.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView_ValidacionIntegralInformacion.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcategoria, Me.colcodigo, Me.colvalor_descriptivo, Me.colfuente, Me.colaccion, Me.colobservaciones})
        StyleFormatCondition1.Appearance.ForeColor = System.Drawing.Color.Red
        StyleFormatCondition1.Appearance.Options.UseForeColor = True
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Expression
        StyleFormatCondition1.Expression = "[asociado] ==" & Global.Microsoft.VisualBasic.ChrW(39) & "no asociado" & Global.Microsoft.VisualBasic.ChrW(39)
        Me.GridView_ValidacionIntegralInformacion.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1})
        Me.GridView_ValidacionIntegralInformacion.GridControl = Me.GridControl_ValidacionIntegralInformacion
        Me.GridView_ValidacionIntegralInformacion.GroupCount = 1
        Me.GridView_ValidacionIntegralInformacion.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "asociado", Nothing, "")})
        Me.GridView_ValidacionIntegralInformacion.Name = "GridView_ValidacionIntegralInformacion"
        Me.GridView_ValidacionIntegralInformacion.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView_ValidacionIntegralInformacion.OptionsView.EnableAppearanceOddRow = True
        Me.GridView_ValidacionIntegralInformacion.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.ShowAlways
        Me.GridView_ValidacionIntegralInformacion.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colcategoria, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colcategoria
        '
        Me.colcategoria.Caption = "Categoría Error"
        Me.colcategoria.FieldName = "categoria"
        Me.colcategoria.Name = "colcategoria"
        '
        'colcodigo
        '
        Me.colcodigo.Caption = "Código transacción"
        Me.colcodigo.FieldName = "codigo"
        Me.colcodigo.Name = "colcodigo"
        Me.colcodigo.Visible = True
        Me.colcodigo.VisibleIndex = 0
        Me.colcodigo.Width = 129
        '
        'colvalor_descriptivo
        '
        Me.colvalor_descriptivo.Caption = "Valor Descriptivo transacción"
        Me.colvalor_descriptivo.FieldName = "valor_descriptivo"
        Me.colvalor_descriptivo.Name = "colvalor_descriptivo"
        Me.colvalor_descriptivo.Visible = True
        Me.colvalor_descriptivo.VisibleIndex = 1
        Me.colvalor_descriptivo.Width = 246
        '
        'colfuente
        '
        Me.colfuente.Caption = "Fuente"
        Me.colfuente.FieldName = "fuente"
        Me.colfuente.Name = "colfuente"
        Me.colfuente.Visible = True
        Me.colfuente.VisibleIndex = 4
        Me.colfuente.Width = 104
        '
        'colaccion
        '
        Me.colaccion.Caption = "Acción de corección"
        Me.colaccion.FieldName = "accion"
        Me.colaccion.Name = "colaccion"
        Me.colaccion.Visible = True
        Me.colaccion.VisibleIndex = 2
        Me.colaccion.Width = 277
        '
        'colobservaciones
        '
        Me.colobservaciones.Caption = "Observaciones"
        Me.colobservaciones.FieldName = "observaciones"
        Me.colobservaciones.Name = "colobservaciones"
        Me.colobservaciones.Visible = True
        Me.colobservaciones.VisibleIndex = 3
        Me.colobservaciones.Width = 637
        '
        'DS_valoracionesmedicasxColaborador
        '
        Me.DS_valoracionesmedicasxColaborador.DataSetName = "DS_valoracionesmedicasxColaborador"
        Me.DS_valoracionesmedicasxColaborador.EnforceConstraints = False
        Me.DS_valoracionesmedicasxColaborador.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DSvaloracionesmedicasxColaboradorBindingSource
        '
        Me.DSvaloracionesmedicasxColaboradorBindingSource.DataSource = Me.DS_valoracionesmedicasxColaborador
        Me.DSvaloracionesmedicasxColaboradorBindingSource.Position = 0
        '
        'T_validaciones_Integrales_procesosTableAdapter
        '
        Me.T_validaciones_Integrales_procesosTableAdapter.ClearBeforeFill = True
        '
        'btnRefrescar
        '
        Me.btnRefrescar.Image = My.Resources.Resources.refreshicon
        Me.btnRefrescar.Location = New System.Drawing.Point(975, 4)
        Me.btnRefrescar.Name = "btnRefrescar"
        Me.btnRefrescar.Size = New System.Drawing.Size(33, 29)
        Me.btnRefrescar.TabIndex = 60
        Me.btnRefrescar.UseVisualStyleBackColor = True
        '
        'Label_TituloGridenForm
        '
        Me.Label_TituloGridenForm.AutoSize = True
        Me.Label_TituloGridenForm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TituloGridenForm.ForeColor = System.Drawing.Color.Red
        Me.Label_TituloGridenForm.Location = New System.Drawing.Point(164, 18)
        Me.Label_TituloGridenForm.Name = "Label_TituloGridenForm"
        Me.Label_TituloGridenForm.Size = New System.Drawing.Size(153, 15)
        Me.Label_TituloGridenForm.TabIndex = 61
        Me.Label_TituloGridenForm.Text = "<llenado desde script>"
        '
        'frmValidaConsistenciaIntegralInformacion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1160, 512)
        Me.Controls.Add(Me.Label_TituloGridenForm)
        Me.Controls.Add(Me.btnRefrescar)
        Me.Controls.Add(Me.GridControl_ValidacionIntegralInformacion)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.MaximizeBox = False
        Me.Name = "frmValidaConsistenciaIntegralInformacion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Utilitario para validación integral y quality assurance QA de la información pl" & _
    "ataforma P360°"
        CType(Me.GridControl_ValidacionIntegralInformacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TvalidacionesIntegralesprocesosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DStvalidaciónesIntegralesprocesosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_t_validaciones_Integrales_procesos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView_ValidacionIntegralInformacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_valoracionesmedicasxColaborador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSvaloracionesmedicasxColaboradorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GridControl_ValidacionIntegralInformacion As DevExpress.XtraGrid.GridControl
    Friend WithEvents DStvalidaciónesIntegralesprocesosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DS_t_validaciones_Integrales_procesos As Pharma360.DS_t_validaciones_Integrales_procesos
    Friend WithEvents GridView_ValidacionIntegralInformacion As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DS_valoracionesmedicasxColaborador As Pharma360.DS_valoracionesmedicasxColaborador
    Friend WithEvents DSvaloracionesmedicasxColaboradorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TvalidacionesIntegralesprocesosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_validaciones_Integrales_procesosTableAdapter As Pharma360.DS_t_validaciones_Integrales_procesosTableAdapters.t_validaciones_Integrales_procesosTableAdapter
    Friend WithEvents btnRefrescar As System.Windows.Forms.Button
    Friend WithEvents colcategoria As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcodigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvalor_descriptivo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfuente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colaccion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colobservaciones As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label_TituloGridenForm As System.Windows.Forms.Label
End Class
