<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAdministracionFuncionesFFVV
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdministracionFuncionesFFVV))
        Me.GridControlFuncionesFuerzaVentas = New DevExpress.XtraGrid.GridControl()
        Me.TFUNCIONBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_t_funcion_ADMIN = New Pharma360.DS_t_funcion_ADMIN()
        Me.GridViewFuncionesFuerzaVentas = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCOD_FUNCION = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFUNCION = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFUNC_ABREV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colDESCRIPCION = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTABLAPAGOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCOD_EMPRESA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemGridLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCODIGO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNOMBRE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemGridLookUpEdit_Brick = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
        Me.RepositoryItemGridLookUpEdit2View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colbrick = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BindingFuncionesFFVV = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.btnCrearFuncionesFFVV = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel15 = New System.Windows.Forms.ToolStripLabel()
        Me.btnEliminarFuncionesFFVV = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton100 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton101 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator43 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox15 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator44 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton102 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton103 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator45 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton104 = New System.Windows.Forms.ToolStripButton()
        Me.btnGrabarFuncionesFFVV = New System.Windows.Forms.ToolStripButton()
        Me.T_FUNCIONTableAdapter = New Pharma360.DS_t_funcion_ADMINTableAdapters.T_FUNCIONTableAdapter()
        Me.btnRefrescarInformacionDDD = New System.Windows.Forms.Button()
        CType(Me.GridControlFuncionesFuerzaVentas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TFUNCIONBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_t_funcion_ADMIN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewFuncionesFuerzaVentas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit_Brick, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit2View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingFuncionesFFVV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingFuncionesFFVV.SuspendLayout()
        Me.SuspendLayout()
        '
        'GridControlFuncionesFuerzaVentas
        '
        Me.GridControlFuncionesFuerzaVentas.DataSource = Me.TFUNCIONBindingSource
        Me.GridControlFuncionesFuerzaVentas.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridControlFuncionesFuerzaVentas.Location = New System.Drawing.Point(0, 41)
        Me.GridControlFuncionesFuerzaVentas.MainView = Me.GridViewFuncionesFuerzaVentas
        Me.GridControlFuncionesFuerzaVentas.Name = "GridControlFuncionesFuerzaVentas"
        Me.GridControlFuncionesFuerzaVentas.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemGridLookUpEdit1, Me.RepositoryItemComboBox2, Me.RepositoryItemLookUpEdit1, Me.RepositoryItemGridLookUpEdit_Brick, Me.RepositoryItemTextEdit1})
        Me.GridControlFuncionesFuerzaVentas.Size = New System.Drawing.Size(986, 525)
        Me.GridControlFuncionesFuerzaVentas.TabIndex = 73
        Me.GridControlFuncionesFuerzaVentas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewFuncionesFuerzaVentas})
        '
        'TFUNCIONBindingSource
        '
        Me.TFUNCIONBindingSource.DataMember = "T_FUNCION"
        Me.TFUNCIONBindingSource.DataSource = Me.DS_t_funcion_ADMIN
        '
        'DS_t_funcion_ADMIN
        '
        Me.DS_t_funcion_ADMIN.DataSetName = "DS_t_funcion_ADMIN"
        Me.DS_t_funcion_ADMIN.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridViewFuncionesFuerzaVentas
        '
        Me.GridViewFuncionesFuerzaVentas.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewFuncionesFuerzaVentas.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewFuncionesFuerzaVentas.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewFuncionesFuerzaVentas.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridViewFuncionesFuerzaVentas.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewFuncionesFuerzaVentas.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridViewFuncionesFuerzaVentas.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewFuncionesFuerzaVentas.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridViewFuncionesFuerzaVentas.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewFuncionesFuerzaVentas.Appearance.Empty.Options.UseBackColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewFuncionesFuerzaVentas.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridViewFuncionesFuerzaVentas.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewFuncionesFuerzaVentas.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewFuncionesFuerzaVentas.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewFuncionesFuerzaVentas.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridViewFuncionesFuerzaVentas.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewFuncionesFuerzaVentas.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewFuncionesFuerzaVentas.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewFuncionesFuerzaVentas.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GridViewFuncionesFuerzaVentas.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewFuncionesFuerzaVentas.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewFuncionesFuerzaVentas.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewFuncionesFuerzaVentas.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.GridViewFuncionesFuerzaVentas.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewFuncionesFuerzaVentas.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.GridViewFuncionesFuerzaVentas.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewFuncionesFuerzaVentas.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewFuncionesFuerzaVentas.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewFuncionesFuerzaVentas.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewFuncionesFuerzaVentas.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewFuncionesFuerzaVentas.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewFuncionesFuerzaVentas.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewFuncionesFuerzaVentas.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridViewFuncionesFuerzaVentas.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridViewFuncionesFuerzaVentas.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridViewFuncionesFuerzaVentas.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.GridViewFuncionesFuerzaVentas.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridViewFuncionesFuerzaVentas.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewFuncionesFuerzaVentas.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewFuncionesFuerzaVentas.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.GroupPanel.Options.UseFont = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewFuncionesFuerzaVentas.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridViewFuncionesFuerzaVentas.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewFuncionesFuerzaVentas.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewFuncionesFuerzaVentas.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewFuncionesFuerzaVentas.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewFuncionesFuerzaVentas.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridViewFuncionesFuerzaVentas.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewFuncionesFuerzaVentas.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewFuncionesFuerzaVentas.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridViewFuncionesFuerzaVentas.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridViewFuncionesFuerzaVentas.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewFuncionesFuerzaVentas.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridViewFuncionesFuerzaVentas.Appearance.OddRow.Options.UseBackColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.OddRow.Options.UseForeColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridViewFuncionesFuerzaVentas.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridViewFuncionesFuerzaVentas.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewFuncionesFuerzaVentas.Appearance.Preview.Options.UseBackColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.Preview.Options.UseForeColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridViewFuncionesFuerzaVentas.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridViewFuncionesFuerzaVentas.Appearance.Row.Options.UseBackColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.Row.Options.UseForeColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridViewFuncionesFuerzaVentas.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewFuncionesFuerzaVentas.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.GridViewFuncionesFuerzaVentas.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewFuncionesFuerzaVentas.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewFuncionesFuerzaVentas.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewFuncionesFuerzaVentas.Appearance.VertLine.Options.UseBackColor = True
        Me.GridViewFuncionesFuerzaVentas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCOD_FUNCION, Me.colFUNCION, Me.colFUNC_ABREV, Me.colDESCRIPCION, Me.colTABLAPAGOS, Me.colCOD_EMPRESA})
        Me.GridViewFuncionesFuerzaVentas.GridControl = Me.GridControlFuncionesFuerzaVentas
        Me.GridViewFuncionesFuerzaVentas.Name = "GridViewFuncionesFuerzaVentas"
        Me.GridViewFuncionesFuerzaVentas.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewFuncionesFuerzaVentas.OptionsView.EnableAppearanceOddRow = True
        '
        'colCOD_FUNCION
        '
        Me.colCOD_FUNCION.Caption = "Código función"
        Me.colCOD_FUNCION.FieldName = "COD_FUNCION"
        Me.colCOD_FUNCION.Name = "colCOD_FUNCION"
        Me.colCOD_FUNCION.Visible = True
        Me.colCOD_FUNCION.VisibleIndex = 0
        Me.colCOD_FUNCION.Width = 115
        '
        'colFUNCION
        '
        Me.colFUNCION.Caption = "Función detallada"
        Me.colFUNCION.FieldName = "FUNCION"
        Me.colFUNCION.Name = "colFUNCION"
        Me.colFUNCION.Visible = True
        Me.colFUNCION.VisibleIndex = 2
        Me.colFUNCION.Width = 220
        '
        'colFUNC_ABREV
        '
        Me.colFUNC_ABREV.Caption = "Abreviación"
        Me.colFUNC_ABREV.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colFUNC_ABREV.FieldName = "FUNC_ABREV"
        Me.colFUNC_ABREV.Name = "colFUNC_ABREV"
        Me.colFUNC_ABREV.Visible = True
        Me.colFUNC_ABREV.VisibleIndex = 1
        Me.colFUNC_ABREV.Width = 108
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.MaxLength = 3
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'colDESCRIPCION
        '
        Me.colDESCRIPCION.Caption = "Función (Descripción ampliada del ROL de esta función)"
        Me.colDESCRIPCION.FieldName = "DESCRIPCION"
        Me.colDESCRIPCION.Name = "colDESCRIPCION"
        Me.colDESCRIPCION.Visible = True
        Me.colDESCRIPCION.VisibleIndex = 3
        Me.colDESCRIPCION.Width = 355
        '
        'colTABLAPAGOS
        '
        Me.colTABLAPAGOS.Caption = "Tabla Pagos"
        Me.colTABLAPAGOS.FieldName = "TABLAPAGOS"
        Me.colTABLAPAGOS.Name = "colTABLAPAGOS"
        Me.colTABLAPAGOS.Width = 60
        '
        'colCOD_EMPRESA
        '
        Me.colCOD_EMPRESA.Caption = "Empresa"
        Me.colCOD_EMPRESA.FieldName = "COD_EMPRESA"
        Me.colCOD_EMPRESA.Name = "colCOD_EMPRESA"
        '
        'RepositoryItemGridLookUpEdit1
        '
        Me.RepositoryItemGridLookUpEdit1.AutoHeight = False
        Me.RepositoryItemGridLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemGridLookUpEdit1.DisplayMember = "NOMBRE"
        Me.RepositoryItemGridLookUpEdit1.Name = "RepositoryItemGridLookUpEdit1"
        Me.RepositoryItemGridLookUpEdit1.PopupFilterMode = DevExpress.XtraEditors.PopupFilterMode.Contains
        Me.RepositoryItemGridLookUpEdit1.PopupView = Me.GridView1
        Me.RepositoryItemGridLookUpEdit1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemGridLookUpEdit1.ValidateOnEnterKey = True
        Me.RepositoryItemGridLookUpEdit1.ValueMember = "CODIGO"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCODIGO, Me.colNOMBRE})
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colCODIGO
        '
        Me.colCODIGO.Caption = "Código"
        Me.colCODIGO.FieldName = "CODIGO"
        Me.colCODIGO.Name = "colCODIGO"
        Me.colCODIGO.Visible = True
        Me.colCODIGO.VisibleIndex = 0
        Me.colCODIGO.Width = 200
        '
        'colNOMBRE
        '
        Me.colNOMBRE.Caption = "Colaborador"
        Me.colNOMBRE.FieldName = "NOMBRE"
        Me.colNOMBRE.Name = "colNOMBRE"
        Me.colNOMBRE.Visible = True
        Me.colNOMBRE.VisibleIndex = 1
        Me.colNOMBRE.Width = 1210
        '
        'RepositoryItemComboBox2
        '
        Me.RepositoryItemComboBox2.AutoHeight = False
        Me.RepositoryItemComboBox2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox2.Name = "RepositoryItemComboBox2"
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("brick", "Brick", 32, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit1.DisplayMember = "brick"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.ValueMember = "cod_brick"
        '
        'RepositoryItemGridLookUpEdit_Brick
        '
        Me.RepositoryItemGridLookUpEdit_Brick.AutoHeight = False
        Me.RepositoryItemGridLookUpEdit_Brick.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemGridLookUpEdit_Brick.DisplayMember = "brick"
        Me.RepositoryItemGridLookUpEdit_Brick.Name = "RepositoryItemGridLookUpEdit_Brick"
        Me.RepositoryItemGridLookUpEdit_Brick.PopupFilterMode = DevExpress.XtraEditors.PopupFilterMode.Contains
        Me.RepositoryItemGridLookUpEdit_Brick.PopupView = Me.RepositoryItemGridLookUpEdit2View
        Me.RepositoryItemGridLookUpEdit_Brick.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemGridLookUpEdit_Brick.ValidateOnEnterKey = True
        Me.RepositoryItemGridLookUpEdit_Brick.ValueMember = "cod_brick"
        '
        'RepositoryItemGridLookUpEdit2View
        '
        Me.RepositoryItemGridLookUpEdit2View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colbrick})
        Me.RepositoryItemGridLookUpEdit2View.DetailHeight = 400
        Me.RepositoryItemGridLookUpEdit2View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemGridLookUpEdit2View.Name = "RepositoryItemGridLookUpEdit2View"
        Me.RepositoryItemGridLookUpEdit2View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemGridLookUpEdit2View.OptionsView.ShowGroupPanel = False
        '
        'colbrick
        '
        Me.colbrick.Caption = "Brick"
        Me.colbrick.FieldName = "brick"
        Me.colbrick.Name = "colbrick"
        Me.colbrick.OptionsColumn.ReadOnly = True
        Me.colbrick.Visible = True
        Me.colbrick.VisibleIndex = 0
        Me.colbrick.Width = 250
        '
        'BindingFuncionesFFVV
        '
        Me.BindingFuncionesFFVV.AddNewItem = Me.btnCrearFuncionesFFVV
        Me.BindingFuncionesFFVV.BindingSource = Me.TFUNCIONBindingSource
        Me.BindingFuncionesFFVV.CountItem = Me.ToolStripLabel15
        Me.BindingFuncionesFFVV.DeleteItem = Me.btnEliminarFuncionesFFVV
        Me.BindingFuncionesFFVV.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingFuncionesFFVV.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BindingFuncionesFFVV.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton100, Me.ToolStripButton101, Me.ToolStripSeparator43, Me.ToolStripTextBox15, Me.ToolStripLabel15, Me.ToolStripSeparator44, Me.ToolStripButton102, Me.ToolStripButton103, Me.ToolStripSeparator45, Me.btnCrearFuncionesFFVV, Me.btnEliminarFuncionesFFVV, Me.ToolStripButton104, Me.btnGrabarFuncionesFFVV})
        Me.BindingFuncionesFFVV.Location = New System.Drawing.Point(12, 9)
        Me.BindingFuncionesFFVV.MoveFirstItem = Me.ToolStripButton100
        Me.BindingFuncionesFFVV.MoveLastItem = Me.ToolStripButton103
        Me.BindingFuncionesFFVV.MoveNextItem = Me.ToolStripButton102
        Me.BindingFuncionesFFVV.MovePreviousItem = Me.ToolStripButton101
        Me.BindingFuncionesFFVV.Name = "BindingFuncionesFFVV"
        Me.BindingFuncionesFFVV.PositionItem = Me.ToolStripTextBox15
        Me.BindingFuncionesFFVV.Size = New System.Drawing.Size(310, 27)
        Me.BindingFuncionesFFVV.TabIndex = 74
        Me.BindingFuncionesFFVV.Text = "BindingNavigator1"
        '
        'btnCrearFuncionesFFVV
        '
        Me.btnCrearFuncionesFFVV.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnCrearFuncionesFFVV.Image = CType(resources.GetObject("btnCrearFuncionesFFVV.Image"), System.Drawing.Image)
        Me.btnCrearFuncionesFFVV.Name = "btnCrearFuncionesFFVV"
        Me.btnCrearFuncionesFFVV.RightToLeftAutoMirrorImage = True
        Me.btnCrearFuncionesFFVV.Size = New System.Drawing.Size(24, 24)
        Me.btnCrearFuncionesFFVV.Text = "Add new"
        '
        'ToolStripLabel15
        '
        Me.ToolStripLabel15.Name = "ToolStripLabel15"
        Me.ToolStripLabel15.Size = New System.Drawing.Size(37, 24)
        Me.ToolStripLabel15.Text = "de {0}"
        Me.ToolStripLabel15.ToolTipText = "Total number of items"
        '
        'btnEliminarFuncionesFFVV
        '
        Me.btnEliminarFuncionesFFVV.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnEliminarFuncionesFFVV.Image = CType(resources.GetObject("btnEliminarFuncionesFFVV.Image"), System.Drawing.Image)
        Me.btnEliminarFuncionesFFVV.Name = "btnEliminarFuncionesFFVV"
        Me.btnEliminarFuncionesFFVV.RightToLeftAutoMirrorImage = True
        Me.btnEliminarFuncionesFFVV.Size = New System.Drawing.Size(24, 24)
        Me.btnEliminarFuncionesFFVV.Text = "Delete"
        '
        'ToolStripButton100
        '
        Me.ToolStripButton100.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton100.Image = CType(resources.GetObject("ToolStripButton100.Image"), System.Drawing.Image)
        Me.ToolStripButton100.Name = "ToolStripButton100"
        Me.ToolStripButton100.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton100.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton100.Text = "Move first"
        '
        'ToolStripButton101
        '
        Me.ToolStripButton101.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton101.Image = CType(resources.GetObject("ToolStripButton101.Image"), System.Drawing.Image)
        Me.ToolStripButton101.Name = "ToolStripButton101"
        Me.ToolStripButton101.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton101.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton101.Text = "Move previous"
        '
        'ToolStripSeparator43
        '
        Me.ToolStripSeparator43.Name = "ToolStripSeparator43"
        Me.ToolStripSeparator43.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripTextBox15
        '
        Me.ToolStripTextBox15.AccessibleName = "Position"
        Me.ToolStripTextBox15.AutoSize = False
        Me.ToolStripTextBox15.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBox15.Name = "ToolStripTextBox15"
        Me.ToolStripTextBox15.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox15.Text = "0"
        Me.ToolStripTextBox15.ToolTipText = "Current position"
        '
        'ToolStripSeparator44
        '
        Me.ToolStripSeparator44.Name = "ToolStripSeparator44"
        Me.ToolStripSeparator44.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton102
        '
        Me.ToolStripButton102.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton102.Image = CType(resources.GetObject("ToolStripButton102.Image"), System.Drawing.Image)
        Me.ToolStripButton102.Name = "ToolStripButton102"
        Me.ToolStripButton102.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton102.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton102.Text = "Move next"
        '
        'ToolStripButton103
        '
        Me.ToolStripButton103.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton103.Image = CType(resources.GetObject("ToolStripButton103.Image"), System.Drawing.Image)
        Me.ToolStripButton103.Name = "ToolStripButton103"
        Me.ToolStripButton103.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton103.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton103.Text = "Move last"
        '
        'ToolStripSeparator45
        '
        Me.ToolStripSeparator45.Name = "ToolStripSeparator45"
        Me.ToolStripSeparator45.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton104
        '
        Me.ToolStripButton104.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton104.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton104.Name = "ToolStripButton104"
        Me.ToolStripButton104.Size = New System.Drawing.Size(23, 24)
        Me.ToolStripButton104.Text = "ToolStripButton1"
        '
        'btnGrabarFuncionesFFVV
        '
        Me.btnGrabarFuncionesFFVV.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGrabarFuncionesFFVV.Image = My.Resources.Resources._4848_save
        Me.btnGrabarFuncionesFFVV.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGrabarFuncionesFFVV.Name = "btnGrabarFuncionesFFVV"
        Me.btnGrabarFuncionesFFVV.Size = New System.Drawing.Size(24, 24)
        Me.btnGrabarFuncionesFFVV.Text = "Grabar Información"
        '
        'T_FUNCIONTableAdapter
        '
        Me.T_FUNCIONTableAdapter.ClearBeforeFill = True
        '
        'btnRefrescarInformacionDDD
        '
        Me.btnRefrescarInformacionDDD.Image = CType(resources.GetObject("btnRefrescarInformacionDDD.Image"), System.Drawing.Image)
        Me.btnRefrescarInformacionDDD.Location = New System.Drawing.Point(497, 6)
        Me.btnRefrescarInformacionDDD.Name = "btnRefrescarInformacionDDD"
        Me.btnRefrescarInformacionDDD.Size = New System.Drawing.Size(37, 30)
        Me.btnRefrescarInformacionDDD.TabIndex = 75
        Me.btnRefrescarInformacionDDD.UseVisualStyleBackColor = True
        '
        'frmAdministracionFuncionesFFVV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(986, 566)
        Me.Controls.Add(Me.btnRefrescarInformacionDDD)
        Me.Controls.Add(Me.BindingFuncionesFFVV)
        Me.Controls.Add(Me.GridControlFuncionesFuerzaVentas)
        Me.MaximizeBox = False
        Me.Name = "frmAdministracionFuncionesFFVV"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Administración funciones Fuerza de Ventas"
        CType(Me.GridControlFuncionesFuerzaVentas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TFUNCIONBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_t_funcion_ADMIN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewFuncionesFuerzaVentas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEdit_Brick, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEdit2View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingFuncionesFFVV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingFuncionesFFVV.ResumeLayout(False)
        Me.BindingFuncionesFFVV.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GridControlFuncionesFuerzaVentas As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewFuncionesFuerzaVentas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemGridLookUpEdit_Brick As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Friend WithEvents RepositoryItemGridLookUpEdit2View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colbrick As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemGridLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCODIGO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNOMBRE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemComboBox2 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents BindingFuncionesFFVV As BindingNavigator
    Friend WithEvents btnCrearFuncionesFFVV As ToolStripButton
    Friend WithEvents ToolStripLabel15 As ToolStripLabel
    Friend WithEvents btnEliminarFuncionesFFVV As ToolStripButton
    Friend WithEvents ToolStripButton100 As ToolStripButton
    Friend WithEvents ToolStripButton101 As ToolStripButton
    Friend WithEvents ToolStripSeparator43 As ToolStripSeparator
    Friend WithEvents ToolStripTextBox15 As ToolStripTextBox
    Friend WithEvents ToolStripSeparator44 As ToolStripSeparator
    Friend WithEvents ToolStripButton102 As ToolStripButton
    Friend WithEvents ToolStripButton103 As ToolStripButton
    Friend WithEvents ToolStripSeparator45 As ToolStripSeparator
    Friend WithEvents ToolStripButton104 As ToolStripButton
    Friend WithEvents btnGrabarFuncionesFFVV As ToolStripButton
    Friend WithEvents DS_t_funcion_ADMIN As DS_t_funcion_ADMIN
    Friend WithEvents TFUNCIONBindingSource As BindingSource
    Friend WithEvents T_FUNCIONTableAdapter As DS_t_funcion_ADMINTableAdapters.T_FUNCIONTableAdapter
    Friend WithEvents colCOD_FUNCION As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFUNCION As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFUNC_ABREV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDESCRIPCION As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTABLAPAGOS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCOD_EMPRESA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnRefrescarInformacionDDD As Button
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
End Class
