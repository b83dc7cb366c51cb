<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPacksyCombos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPacksyCombos))
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition2 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression1 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression2 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Me.GroupBoxConfiguracionCombos = New System.Windows.Forms.GroupBox()
        Me.btnRefreshLineas = New System.Windows.Forms.Button()
        Me.BindingNavigato_lineas = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton29 = New System.Windows.Forms.ToolStripButton()
        Me.TDETALLECOMBOSYPACKSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_T_DETALLE_COMBOSYPACKS = New Pharma360.DS_T_DETALLE_COMBOSYPACKS()
        Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton30 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton31 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton32 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox5 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton33 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton34 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton35 = New System.Windows.Forms.ToolStripButton()
        Me.bnGrabarCombosyPacks = New System.Windows.Forms.ToolStripButton()
        Me.T_POBLACIONXREPRESXVISITAGridControl = New DevExpress.XtraGrid.GridControl()
        Me.DataGridView_repsxpoblaciones_tabla = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colITEM_ID_COMBO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEdit_PACKSYCOMBOS = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.VITEMSBindingSourcePACKSYCOMBOS = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_V_ITEMS = New Pharma360.DS_V_ITEMS()
        Me.RepositoryItemSearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colITEM_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEdit_NOPACKSNICOMBOS = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.VITEMSBindingSourceNOPACKSNICOMBOS = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCANTIDAD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.colPESO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCalcEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.colPESOValidacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckedComboBoxEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemCheckedComboBoxEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemCheckedComboBoxEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridControlVisualizarCombosyPacks = New DevExpress.XtraGrid.GridControl()
        Me.VDETALLECOMBOSYPACKSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_V_DETALLE_COMBOSYPACKS = New Pharma360.DS_V_DETALLE_COMBOSYPACKS()
        Me.GridViewVisualizarCombosyPacks = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCOMBOPACK_ITEM_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCOMBOPACK_ITEM_COD_ALTERNO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCOMBOPACK_NOMBRE_ITEM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCOMBOPACK_PRODUCTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCOMBOPACK_LINEA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colITEMSCOMPONENTE_ITEM_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colITEMSCOMPONENTE_ITEM_COD_ALTERNO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colITEMSCOMPONENTE_NOMBRE_ITEM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colITEMSCOMPONENTE_PRODUCTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colITEMSCOMPONENTE_LINEA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colITEMSCOMPONENTE_TIPO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colITEMSCOMPONENTE_CANTIDAD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colITEMSCOMPONENTE_PESO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colITEMSCOMPONENTE_SubtotalPESO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.VITEMSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.V_ITEMSTableAdapter = New Pharma360.DS_V_ITEMSTableAdapters.V_ITEMSTableAdapter()
        Me.T_DETALLE_COMBOSYPACKSTableAdapter = New Pharma360.DS_T_DETALLE_COMBOSYPACKSTableAdapters.T_DETALLE_COMBOSYPACKSTableAdapter()
        Me.V_DETALLE_COMBOSYPACKSTableAdapter = New Pharma360.DS_V_DETALLE_COMBOSYPACKSTableAdapters.V_DETALLE_COMBOSYPACKSTableAdapter()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupBoxVisualizacionCombos = New System.Windows.Forms.GroupBox()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBoxConfiguracionCombos.SuspendLayout()
        CType(Me.BindingNavigato_lineas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigato_lineas.SuspendLayout()
        CType(Me.TDETALLECOMBOSYPACKSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_T_DETALLE_COMBOSYPACKS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_POBLACIONXREPRESXVISITAGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView_repsxpoblaciones_tabla, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit_PACKSYCOMBOS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VITEMSBindingSourcePACKSYCOMBOS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_ITEMS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit_NOPACKSNICOMBOS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VITEMSBindingSourceNOPACKSNICOMBOS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlVisualizarCombosyPacks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VDETALLECOMBOSYPACKSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_DETALLE_COMBOSYPACKS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewVisualizarCombosyPacks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VITEMSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxVisualizacionCombos.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel2.SuspendLayout()
        Me.SplitContainerControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxConfiguracionCombos
        '
        Me.GroupBoxConfiguracionCombos.Controls.Add(Me.btnRefreshLineas)
        Me.GroupBoxConfiguracionCombos.Controls.Add(Me.BindingNavigato_lineas)
        Me.GroupBoxConfiguracionCombos.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBoxConfiguracionCombos.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxConfiguracionCombos.Location = New System.Drawing.Point(0, 0)
        Me.GroupBoxConfiguracionCombos.Name = "GroupBoxConfiguracionCombos"
        Me.GroupBoxConfiguracionCombos.Size = New System.Drawing.Size(1292, 46)
        Me.GroupBoxConfiguracionCombos.TabIndex = 15
        Me.GroupBoxConfiguracionCombos.TabStop = False
        '
        'btnRefreshLineas
        '
        Me.btnRefreshLineas.Image = CType(resources.GetObject("btnRefreshLineas.Image"), System.Drawing.Image)
        Me.btnRefreshLineas.Location = New System.Drawing.Point(489, 9)
        Me.btnRefreshLineas.Name = "btnRefreshLineas"
        Me.btnRefreshLineas.Size = New System.Drawing.Size(37, 30)
        Me.btnRefreshLineas.TabIndex = 77
        Me.btnRefreshLineas.UseVisualStyleBackColor = True
        '
        'BindingNavigato_lineas
        '
        Me.BindingNavigato_lineas.AddNewItem = Me.ToolStripButton29
        Me.BindingNavigato_lineas.BindingSource = Me.TDETALLECOMBOSYPACKSBindingSource
        Me.BindingNavigato_lineas.CountItem = Me.ToolStripLabel5
        Me.BindingNavigato_lineas.DeleteItem = Me.ToolStripButton30
        Me.BindingNavigato_lineas.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigato_lineas.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BindingNavigato_lineas.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton31, Me.ToolStripButton32, Me.ToolStripSeparator13, Me.ToolStripTextBox5, Me.ToolStripLabel5, Me.ToolStripSeparator14, Me.ToolStripButton33, Me.ToolStripButton34, Me.ToolStripSeparator15, Me.ToolStripButton29, Me.ToolStripButton30, Me.ToolStripButton35, Me.bnGrabarCombosyPacks})
        Me.BindingNavigato_lineas.Location = New System.Drawing.Point(53, 15)
        Me.BindingNavigato_lineas.MoveFirstItem = Me.ToolStripButton31
        Me.BindingNavigato_lineas.MoveLastItem = Me.ToolStripButton34
        Me.BindingNavigato_lineas.MoveNextItem = Me.ToolStripButton33
        Me.BindingNavigato_lineas.MovePreviousItem = Me.ToolStripButton32
        Me.BindingNavigato_lineas.Name = "BindingNavigato_lineas"
        Me.BindingNavigato_lineas.PositionItem = Me.ToolStripTextBox5
        Me.BindingNavigato_lineas.Size = New System.Drawing.Size(310, 27)
        Me.BindingNavigato_lineas.TabIndex = 76
        Me.BindingNavigato_lineas.Text = "BindingNavigator1"
        '
        'ToolStripButton29
        '
        Me.ToolStripButton29.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton29.Image = CType(resources.GetObject("ToolStripButton29.Image"), System.Drawing.Image)
        Me.ToolStripButton29.Name = "ToolStripButton29"
        Me.ToolStripButton29.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton29.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton29.Text = "Add new"
        '
        'TDETALLECOMBOSYPACKSBindingSource
        '
        Me.TDETALLECOMBOSYPACKSBindingSource.DataMember = "T_DETALLE_COMBOSYPACKS"
        Me.TDETALLECOMBOSYPACKSBindingSource.DataSource = Me.DS_T_DETALLE_COMBOSYPACKS
        '
        'DS_T_DETALLE_COMBOSYPACKS
        '
        Me.DS_T_DETALLE_COMBOSYPACKS.DataSetName = "DS_T_DETALLE_COMBOSYPACKS"
        Me.DS_T_DETALLE_COMBOSYPACKS.EnforceConstraints = False
        Me.DS_T_DETALLE_COMBOSYPACKS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripLabel5
        '
        Me.ToolStripLabel5.Name = "ToolStripLabel5"
        Me.ToolStripLabel5.Size = New System.Drawing.Size(37, 24)
        Me.ToolStripLabel5.Text = "de {0}"
        Me.ToolStripLabel5.ToolTipText = "Total number of items"
        '
        'ToolStripButton30
        '
        Me.ToolStripButton30.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton30.Image = CType(resources.GetObject("ToolStripButton30.Image"), System.Drawing.Image)
        Me.ToolStripButton30.Name = "ToolStripButton30"
        Me.ToolStripButton30.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton30.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton30.Text = "Delete"
        '
        'ToolStripButton31
        '
        Me.ToolStripButton31.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton31.Image = CType(resources.GetObject("ToolStripButton31.Image"), System.Drawing.Image)
        Me.ToolStripButton31.Name = "ToolStripButton31"
        Me.ToolStripButton31.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton31.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton31.Text = "Move first"
        '
        'ToolStripButton32
        '
        Me.ToolStripButton32.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton32.Image = CType(resources.GetObject("ToolStripButton32.Image"), System.Drawing.Image)
        Me.ToolStripButton32.Name = "ToolStripButton32"
        Me.ToolStripButton32.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton32.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton32.Text = "Move previous"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripTextBox5
        '
        Me.ToolStripTextBox5.AccessibleName = "Position"
        Me.ToolStripTextBox5.AutoSize = False
        Me.ToolStripTextBox5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBox5.Name = "ToolStripTextBox5"
        Me.ToolStripTextBox5.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox5.Text = "0"
        Me.ToolStripTextBox5.ToolTipText = "Current position"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton33
        '
        Me.ToolStripButton33.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton33.Image = CType(resources.GetObject("ToolStripButton33.Image"), System.Drawing.Image)
        Me.ToolStripButton33.Name = "ToolStripButton33"
        Me.ToolStripButton33.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton33.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton33.Text = "Move next"
        '
        'ToolStripButton34
        '
        Me.ToolStripButton34.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton34.Image = CType(resources.GetObject("ToolStripButton34.Image"), System.Drawing.Image)
        Me.ToolStripButton34.Name = "ToolStripButton34"
        Me.ToolStripButton34.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton34.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton34.Text = "Move last"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton35
        '
        Me.ToolStripButton35.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton35.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton35.Name = "ToolStripButton35"
        Me.ToolStripButton35.Size = New System.Drawing.Size(23, 24)
        Me.ToolStripButton35.Text = "ToolStripButton1"
        '
        'bnGrabarCombosyPacks
        '
        Me.bnGrabarCombosyPacks.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnGrabarCombosyPacks.Image = My.Resources._4848_save
        Me.bnGrabarCombosyPacks.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnGrabarCombosyPacks.Name = "bnGrabarCombosyPacks"
        Me.bnGrabarCombosyPacks.Size = New System.Drawing.Size(24, 24)
        Me.bnGrabarCombosyPacks.Text = "Grabar Información"
        '
        'T_POBLACIONXREPRESXVISITAGridControl
        '
        Me.T_POBLACIONXREPRESXVISITAGridControl.DataSource = Me.TDETALLECOMBOSYPACKSBindingSource
        Me.T_POBLACIONXREPRESXVISITAGridControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_POBLACIONXREPRESXVISITAGridControl.Location = New System.Drawing.Point(3, 19)
        Me.T_POBLACIONXREPRESXVISITAGridControl.MainView = Me.DataGridView_repsxpoblaciones_tabla
        Me.T_POBLACIONXREPRESXVISITAGridControl.Name = "T_POBLACIONXREPRESXVISITAGridControl"
        Me.T_POBLACIONXREPRESXVISITAGridControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckedComboBoxEdit1, Me.RepositoryItemCheckedComboBoxEdit2, Me.RepositoryItemSpinEdit1, Me.RepositoryItemCheckedComboBoxEdit3, Me.RepositoryItemTextEdit1, Me.RepositoryItemCalcEdit1, Me.RepositoryItemSearchLookUpEdit_PACKSYCOMBOS, Me.RepositoryItemSearchLookUpEdit_NOPACKSNICOMBOS})
        Me.T_POBLACIONXREPRESXVISITAGridControl.Size = New System.Drawing.Size(1286, 205)
        Me.T_POBLACIONXREPRESXVISITAGridControl.TabIndex = 75
        Me.T_POBLACIONXREPRESXVISITAGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.DataGridView_repsxpoblaciones_tabla})
        '
        'DataGridView_repsxpoblaciones_tabla
        '
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.Empty.Options.UseBackColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.EvenRow.Options.UseBackColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.EvenRow.Options.UseForeColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.FilterPanel.Options.UseBackColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.FilterPanel.Options.UseForeColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.FixedLine.Options.UseBackColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.FocusedRow.Options.UseBackColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.FocusedRow.Options.UseForeColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.FooterPanel.Options.UseBackColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.FooterPanel.Options.UseForeColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.GroupButton.Options.UseBackColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.GroupButton.Options.UseBorderColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.GroupButton.Options.UseForeColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.GroupFooter.Options.UseBackColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.GroupFooter.Options.UseForeColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.GroupPanel.Options.UseBackColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.GroupPanel.Options.UseFont = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.GroupPanel.Options.UseForeColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.GroupRow.Options.UseBackColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.GroupRow.Options.UseForeColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.HeaderPanel.Options.UseFont = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.HorzLine.Options.UseBackColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.OddRow.Options.UseBackColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.OddRow.Options.UseForeColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.Preview.Options.UseBackColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.Preview.Options.UseForeColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.Row.Options.UseBackColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.Row.Options.UseForeColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.RowSeparator.Options.UseBackColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.SelectedRow.Options.UseBackColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.SelectedRow.Options.UseForeColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_repsxpoblaciones_tabla.Appearance.VertLine.Options.UseBackColor = True
        Me.DataGridView_repsxpoblaciones_tabla.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colITEM_ID_COMBO, Me.colITEM_ID, Me.colCANTIDAD, Me.colPESO, Me.colPESOValidacion})
        StyleFormatCondition1.Appearance.ForeColor = System.Drawing.Color.Red
        StyleFormatCondition1.Appearance.Options.UseForeColor = True
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Expression
        StyleFormatCondition1.Expression = "[PORCENTAJE_AJUSTADO]>1  Or [PORCENTAJE_AJUSTADO]<=0"
        StyleFormatCondition2.Appearance.BackColor = System.Drawing.Color.Aqua
        StyleFormatCondition2.Appearance.Options.UseBackColor = True
        StyleFormatCondition2.ApplyToRow = True
        StyleFormatCondition2.Condition = DevExpress.XtraGrid.FormatConditionEnum.Expression
        StyleFormatCondition2.Expression = "[PORCENTAJE_ORIGINAL] != [PORCENTAJE_AJUSTADO]"
        Me.DataGridView_repsxpoblaciones_tabla.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1, StyleFormatCondition2})
        Me.DataGridView_repsxpoblaciones_tabla.GridControl = Me.T_POBLACIONXREPRESXVISITAGridControl
        Me.DataGridView_repsxpoblaciones_tabla.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "ITEM_ID", Nothing, "Items en pack={0:n}")})
        Me.DataGridView_repsxpoblaciones_tabla.Name = "DataGridView_repsxpoblaciones_tabla"
        Me.DataGridView_repsxpoblaciones_tabla.OptionsView.EnableAppearanceEvenRow = True
        Me.DataGridView_repsxpoblaciones_tabla.OptionsView.EnableAppearanceOddRow = True
        '
        'colITEM_ID_COMBO
        '
        Me.colITEM_ID_COMBO.Caption = "Pack (Item de tipo ""Pack"")"
        Me.colITEM_ID_COMBO.ColumnEdit = Me.RepositoryItemSearchLookUpEdit_PACKSYCOMBOS
        Me.colITEM_ID_COMBO.FieldName = "ITEM_ID_COMBO"
        Me.colITEM_ID_COMBO.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colITEM_ID_COMBO.Name = "colITEM_ID_COMBO"
        Me.colITEM_ID_COMBO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colITEM_ID_COMBO.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colITEM_ID_COMBO.Visible = True
        Me.colITEM_ID_COMBO.VisibleIndex = 0
        Me.colITEM_ID_COMBO.Width = 378
        '
        'RepositoryItemSearchLookUpEdit_PACKSYCOMBOS
        '
        Me.RepositoryItemSearchLookUpEdit_PACKSYCOMBOS.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit_PACKSYCOMBOS.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit_PACKSYCOMBOS.DataSource = Me.VITEMSBindingSourcePACKSYCOMBOS
        Me.RepositoryItemSearchLookUpEdit_PACKSYCOMBOS.DisplayMember = "ITEM"
        Me.RepositoryItemSearchLookUpEdit_PACKSYCOMBOS.Name = "RepositoryItemSearchLookUpEdit_PACKSYCOMBOS"
        Me.RepositoryItemSearchLookUpEdit_PACKSYCOMBOS.PopupView = Me.RepositoryItemSearchLookUpEdit1View
        Me.RepositoryItemSearchLookUpEdit_PACKSYCOMBOS.ValueMember = "ITEM_ID"
        '
        'VITEMSBindingSourcePACKSYCOMBOS
        '
        Me.VITEMSBindingSourcePACKSYCOMBOS.DataMember = "V_ITEMS"
        Me.VITEMSBindingSourcePACKSYCOMBOS.DataSource = Me.DS_V_ITEMS
        '
        'DS_V_ITEMS
        '
        Me.DS_V_ITEMS.DataSetName = "DS_V_ITEMS"
        Me.DS_V_ITEMS.EnforceConstraints = False
        Me.DS_V_ITEMS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RepositoryItemSearchLookUpEdit1View
        '
        Me.RepositoryItemSearchLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn4})
        Me.RepositoryItemSearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemSearchLookUpEdit1View.Name = "RepositoryItemSearchLookUpEdit1View"
        Me.RepositoryItemSearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Item Id"
        Me.GridColumn3.FieldName = "ITEM_ID"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 0
        Me.GridColumn3.Width = 80
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Item (combo / pack)"
        Me.GridColumn4.FieldName = "ITEM"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 1
        Me.GridColumn4.Width = 302
        '
        'colITEM_ID
        '
        Me.colITEM_ID.Caption = "Item que forma parte del Pack"
        Me.colITEM_ID.ColumnEdit = Me.RepositoryItemSearchLookUpEdit_NOPACKSNICOMBOS
        Me.colITEM_ID.FieldName = "ITEM_ID"
        Me.colITEM_ID.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colITEM_ID.Name = "colITEM_ID"
        Me.colITEM_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colITEM_ID.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colITEM_ID.Visible = True
        Me.colITEM_ID.VisibleIndex = 1
        Me.colITEM_ID.Width = 412
        '
        'RepositoryItemSearchLookUpEdit_NOPACKSNICOMBOS
        '
        Me.RepositoryItemSearchLookUpEdit_NOPACKSNICOMBOS.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit_NOPACKSNICOMBOS.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit_NOPACKSNICOMBOS.DataSource = Me.VITEMSBindingSourceNOPACKSNICOMBOS
        Me.RepositoryItemSearchLookUpEdit_NOPACKSNICOMBOS.DisplayMember = "ITEM"
        Me.RepositoryItemSearchLookUpEdit_NOPACKSNICOMBOS.Name = "RepositoryItemSearchLookUpEdit_NOPACKSNICOMBOS"
        Me.RepositoryItemSearchLookUpEdit_NOPACKSNICOMBOS.PopupView = Me.GridView1
        Me.RepositoryItemSearchLookUpEdit_NOPACKSNICOMBOS.ValueMember = "ITEM_ID"
        '
        'VITEMSBindingSourceNOPACKSNICOMBOS
        '
        Me.VITEMSBindingSourceNOPACKSNICOMBOS.DataMember = "V_ITEMS"
        Me.VITEMSBindingSourceNOPACKSNICOMBOS.DataSource = Me.DS_V_ITEMS
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn5, Me.GridColumn6})
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Item id"
        Me.GridColumn5.FieldName = "ITEM_ID"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 0
        Me.GridColumn5.Width = 80
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Item"
        Me.GridColumn6.FieldName = "ITEM"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 1
        Me.GridColumn6.Width = 302
        '
        'colCANTIDAD
        '
        Me.colCANTIDAD.Caption = "Cantidad Items en el Pack"
        Me.colCANTIDAD.ColumnEdit = Me.RepositoryItemSpinEdit1
        Me.colCANTIDAD.FieldName = "CANTIDAD"
        Me.colCANTIDAD.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colCANTIDAD.Name = "colCANTIDAD"
        Me.colCANTIDAD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colCANTIDAD.Visible = True
        Me.colCANTIDAD.VisibleIndex = 2
        Me.colCANTIDAD.Width = 175
        '
        'RepositoryItemSpinEdit1
        '
        Me.RepositoryItemSpinEdit1.AutoHeight = False
        Me.RepositoryItemSpinEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit1.Name = "RepositoryItemSpinEdit1"
        '
        'colPESO
        '
        Me.colPESO.Caption = "Peso( % peso cada unidad )"
        Me.colPESO.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colPESO.DisplayFormat.FormatString = "p2"
        Me.colPESO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPESO.FieldName = "PESO"
        Me.colPESO.GroupFormat.FormatString = "p2"
        Me.colPESO.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPESO.Name = "colPESO"
        Me.colPESO.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowAlways
        Me.colPESO.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PESO", "SUMA={0:p2}")})
        Me.colPESO.Visible = True
        Me.colPESO.VisibleIndex = 3
        Me.colPESO.Width = 168
        '
        'RepositoryItemCalcEdit1
        '
        Me.RepositoryItemCalcEdit1.AutoHeight = False
        Me.RepositoryItemCalcEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit1.DisplayFormat.FormatString = "p2"
        Me.RepositoryItemCalcEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit1.EditFormat.FormatString = "p2"
        Me.RepositoryItemCalcEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit1.Mask.EditMask = "p2"
        Me.RepositoryItemCalcEdit1.Name = "RepositoryItemCalcEdit1"
        Me.RepositoryItemCalcEdit1.Precision = 15
        '
        'colPESOValidacion
        '
        Me.colPESOValidacion.Caption = "Validación peso"
        Me.colPESOValidacion.DisplayFormat.FormatString = "p2"
        Me.colPESOValidacion.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPESOValidacion.FieldName = "GridColumn3"
        Me.colPESOValidacion.GroupFormat.FormatString = "p2"
        Me.colPESOValidacion.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPESOValidacion.Name = "colPESOValidacion"
        Me.colPESOValidacion.OptionsColumn.AllowEdit = False
        Me.colPESOValidacion.ShowUnboundExpressionMenu = True
        Me.colPESOValidacion.UnboundExpression = "ToDecimal([CANTIDAD]) * ToDecimal([PESO])"
        Me.colPESOValidacion.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
        Me.colPESOValidacion.Visible = True
        Me.colPESOValidacion.VisibleIndex = 4
        Me.colPESOValidacion.Width = 127
        '
        'RepositoryItemCheckedComboBoxEdit1
        '
        Me.RepositoryItemCheckedComboBoxEdit1.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit1.DataSource = Me.VITEMSBindingSourcePACKSYCOMBOS
        Me.RepositoryItemCheckedComboBoxEdit1.DisplayMember = "ITEM"
        Me.RepositoryItemCheckedComboBoxEdit1.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxEdit1.Name = "RepositoryItemCheckedComboBoxEdit1"
        Me.RepositoryItemCheckedComboBoxEdit1.ValueMember = "ITEM_ID"
        '
        'RepositoryItemCheckedComboBoxEdit2
        '
        Me.RepositoryItemCheckedComboBoxEdit2.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit2.DataSource = Me.VITEMSBindingSourceNOPACKSNICOMBOS
        Me.RepositoryItemCheckedComboBoxEdit2.DisplayMember = "ITEM"
        Me.RepositoryItemCheckedComboBoxEdit2.IncrementalSearch = True
        Me.RepositoryItemCheckedComboBoxEdit2.Name = "RepositoryItemCheckedComboBoxEdit2"
        Me.RepositoryItemCheckedComboBoxEdit2.ValueMember = "ITEM_ID"
        '
        'RepositoryItemCheckedComboBoxEdit3
        '
        Me.RepositoryItemCheckedComboBoxEdit3.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit3.Name = "RepositoryItemCheckedComboBoxEdit3"
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.DisplayFormat.FormatString = "p4"
        Me.RepositoryItemTextEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEdit1.EditFormat.FormatString = "p4"
        Me.RepositoryItemTextEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'GridControlVisualizarCombosyPacks
        '
        Me.GridControlVisualizarCombosyPacks.DataSource = Me.VDETALLECOMBOSYPACKSBindingSource
        Me.GridControlVisualizarCombosyPacks.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlVisualizarCombosyPacks.Location = New System.Drawing.Point(3, 19)
        Me.GridControlVisualizarCombosyPacks.MainView = Me.GridViewVisualizarCombosyPacks
        Me.GridControlVisualizarCombosyPacks.Name = "GridControlVisualizarCombosyPacks"
        Me.GridControlVisualizarCombosyPacks.Size = New System.Drawing.Size(1286, 395)
        Me.GridControlVisualizarCombosyPacks.TabIndex = 78
        Me.GridControlVisualizarCombosyPacks.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewVisualizarCombosyPacks})
        '
        'VDETALLECOMBOSYPACKSBindingSource
        '
        Me.VDETALLECOMBOSYPACKSBindingSource.DataMember = "V_DETALLE_COMBOSYPACKS"
        Me.VDETALLECOMBOSYPACKSBindingSource.DataSource = Me.DS_V_DETALLE_COMBOSYPACKS
        '
        'DS_V_DETALLE_COMBOSYPACKS
        '
        Me.DS_V_DETALLE_COMBOSYPACKS.DataSetName = "DS_V_DETALLE_COMBOSYPACKS"
        Me.DS_V_DETALLE_COMBOSYPACKS.EnforceConstraints = False
        Me.DS_V_DETALLE_COMBOSYPACKS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridViewVisualizarCombosyPacks
        '
        Me.GridViewVisualizarCombosyPacks.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewVisualizarCombosyPacks.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewVisualizarCombosyPacks.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewVisualizarCombosyPacks.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridViewVisualizarCombosyPacks.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewVisualizarCombosyPacks.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridViewVisualizarCombosyPacks.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewVisualizarCombosyPacks.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridViewVisualizarCombosyPacks.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewVisualizarCombosyPacks.Appearance.Empty.Options.UseBackColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewVisualizarCombosyPacks.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridViewVisualizarCombosyPacks.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewVisualizarCombosyPacks.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewVisualizarCombosyPacks.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewVisualizarCombosyPacks.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridViewVisualizarCombosyPacks.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewVisualizarCombosyPacks.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewVisualizarCombosyPacks.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewVisualizarCombosyPacks.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GridViewVisualizarCombosyPacks.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewVisualizarCombosyPacks.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewVisualizarCombosyPacks.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewVisualizarCombosyPacks.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.GridViewVisualizarCombosyPacks.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewVisualizarCombosyPacks.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.GridViewVisualizarCombosyPacks.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewVisualizarCombosyPacks.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewVisualizarCombosyPacks.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewVisualizarCombosyPacks.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewVisualizarCombosyPacks.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewVisualizarCombosyPacks.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewVisualizarCombosyPacks.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewVisualizarCombosyPacks.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridViewVisualizarCombosyPacks.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridViewVisualizarCombosyPacks.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridViewVisualizarCombosyPacks.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.GridViewVisualizarCombosyPacks.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridViewVisualizarCombosyPacks.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewVisualizarCombosyPacks.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewVisualizarCombosyPacks.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.GroupPanel.Options.UseFont = True
        Me.GridViewVisualizarCombosyPacks.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewVisualizarCombosyPacks.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridViewVisualizarCombosyPacks.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewVisualizarCombosyPacks.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewVisualizarCombosyPacks.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewVisualizarCombosyPacks.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewVisualizarCombosyPacks.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridViewVisualizarCombosyPacks.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridViewVisualizarCombosyPacks.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewVisualizarCombosyPacks.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewVisualizarCombosyPacks.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridViewVisualizarCombosyPacks.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridViewVisualizarCombosyPacks.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewVisualizarCombosyPacks.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridViewVisualizarCombosyPacks.Appearance.OddRow.Options.UseBackColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.OddRow.Options.UseForeColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridViewVisualizarCombosyPacks.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridViewVisualizarCombosyPacks.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewVisualizarCombosyPacks.Appearance.Preview.Options.UseBackColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.Preview.Options.UseForeColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridViewVisualizarCombosyPacks.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridViewVisualizarCombosyPacks.Appearance.Row.Options.UseBackColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.Row.Options.UseForeColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridViewVisualizarCombosyPacks.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewVisualizarCombosyPacks.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.GridViewVisualizarCombosyPacks.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewVisualizarCombosyPacks.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewVisualizarCombosyPacks.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewVisualizarCombosyPacks.Appearance.VertLine.Options.UseBackColor = True
        Me.GridViewVisualizarCombosyPacks.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCOMBOPACK_ITEM_ID, Me.colCOMBOPACK_ITEM_COD_ALTERNO, Me.colCOMBOPACK_NOMBRE_ITEM, Me.colCOMBOPACK_PRODUCTO, Me.colCOMBOPACK_LINEA, Me.colITEMSCOMPONENTE_ITEM_ID, Me.colITEMSCOMPONENTE_ITEM_COD_ALTERNO, Me.colITEMSCOMPONENTE_NOMBRE_ITEM, Me.colITEMSCOMPONENTE_PRODUCTO, Me.colITEMSCOMPONENTE_LINEA, Me.colITEMSCOMPONENTE_TIPO, Me.colITEMSCOMPONENTE_CANTIDAD, Me.colITEMSCOMPONENTE_PESO, Me.colITEMSCOMPONENTE_SubtotalPESO})
        Me.GridViewVisualizarCombosyPacks.CustomizationFormBounds = New System.Drawing.Rectangle(999, 591, 319, 172)
        '
        'GridFormatRule1
        '
        GridFormatRule1.Name = "Format0"
        '
        'FormatConditionRuleExpression1
        '
        FormatConditionRuleExpression1.Appearance.ForeColor = System.Drawing.Color.Red
        FormatConditionRuleExpression1.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression1.Expression = "[PORCENTAJE_AJUSTADO]>1  Or [PORCENTAJE_AJUSTADO]<=0"
        GridFormatRule1.Rule = FormatConditionRuleExpression1
        '
        'GridFormatRule2
        '
        GridFormatRule2.ApplyToRow = True
        GridFormatRule2.Name = "Format1"
        '
        'FormatConditionRuleExpression2
        '
        FormatConditionRuleExpression2.Appearance.BackColor = System.Drawing.Color.Aqua
        FormatConditionRuleExpression2.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression2.Expression = "[PORCENTAJE_ORIGINAL] != [PORCENTAJE_AJUSTADO]"
        GridFormatRule2.Rule = FormatConditionRuleExpression2
        Me.GridViewVisualizarCombosyPacks.FormatRules.Add(GridFormatRule1)
        Me.GridViewVisualizarCombosyPacks.FormatRules.Add(GridFormatRule2)
        Me.GridViewVisualizarCombosyPacks.GridControl = Me.GridControlVisualizarCombosyPacks
        Me.GridViewVisualizarCombosyPacks.GroupCount = 1
        Me.GridViewVisualizarCombosyPacks.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CANTIDAD", Me.colITEMSCOMPONENTE_CANTIDAD, "Cant. SKUs={0:n0}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SUTOTAL_PESO", Me.colITEMSCOMPONENTE_SubtotalPESO, "Peso={0:p2}")})
        Me.GridViewVisualizarCombosyPacks.Name = "GridViewVisualizarCombosyPacks"
        Me.GridViewVisualizarCombosyPacks.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewVisualizarCombosyPacks.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewVisualizarCombosyPacks.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCOMBOPACK_NOMBRE_ITEM, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colITEMSCOMPONENTE_NOMBRE_ITEM, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colCOMBOPACK_ITEM_ID
        '
        Me.colCOMBOPACK_ITEM_ID.Caption = "Código Item (combo)"
        Me.colCOMBOPACK_ITEM_ID.FieldName = "COMBOPACK_ITEM_ID"
        Me.colCOMBOPACK_ITEM_ID.Name = "colCOMBOPACK_ITEM_ID"
        Me.colCOMBOPACK_ITEM_ID.Width = 119
        '
        'colCOMBOPACK_ITEM_COD_ALTERNO
        '
        Me.colCOMBOPACK_ITEM_COD_ALTERNO.Caption = "Código Item alterno (combo)"
        Me.colCOMBOPACK_ITEM_COD_ALTERNO.FieldName = "COMBOPACK_ITEM_COD_ALTERNO"
        Me.colCOMBOPACK_ITEM_COD_ALTERNO.Name = "colCOMBOPACK_ITEM_COD_ALTERNO"
        Me.colCOMBOPACK_ITEM_COD_ALTERNO.Width = 209
        '
        'colCOMBOPACK_NOMBRE_ITEM
        '
        Me.colCOMBOPACK_NOMBRE_ITEM.Caption = "Pack"
        Me.colCOMBOPACK_NOMBRE_ITEM.FieldName = "COMBOPACK_NOMBRE_ITEM"
        Me.colCOMBOPACK_NOMBRE_ITEM.Name = "colCOMBOPACK_NOMBRE_ITEM"
        Me.colCOMBOPACK_NOMBRE_ITEM.Visible = True
        Me.colCOMBOPACK_NOMBRE_ITEM.VisibleIndex = 2
        '
        'colCOMBOPACK_PRODUCTO
        '
        Me.colCOMBOPACK_PRODUCTO.Caption = "Producto (combo)"
        Me.colCOMBOPACK_PRODUCTO.FieldName = "COMBOPACK_PRODUCTO"
        Me.colCOMBOPACK_PRODUCTO.Name = "colCOMBOPACK_PRODUCTO"
        Me.colCOMBOPACK_PRODUCTO.Width = 231
        '
        'colCOMBOPACK_LINEA
        '
        Me.colCOMBOPACK_LINEA.Caption = "Línea Item (combo)"
        Me.colCOMBOPACK_LINEA.FieldName = "COMBOPACK_LINEA"
        Me.colCOMBOPACK_LINEA.Name = "colCOMBOPACK_LINEA"
        Me.colCOMBOPACK_LINEA.Width = 182
        '
        'colITEMSCOMPONENTE_ITEM_ID
        '
        Me.colITEMSCOMPONENTE_ITEM_ID.Caption = "Código Item (componente del combo)"
        Me.colITEMSCOMPONENTE_ITEM_ID.FieldName = "ITEMSCOMPONENTE_ITEM_ID"
        Me.colITEMSCOMPONENTE_ITEM_ID.Name = "colITEMSCOMPONENTE_ITEM_ID"
        Me.colITEMSCOMPONENTE_ITEM_ID.Width = 215
        '
        'colITEMSCOMPONENTE_ITEM_COD_ALTERNO
        '
        Me.colITEMSCOMPONENTE_ITEM_COD_ALTERNO.Caption = "Item cod alterno (componente del combo)"
        Me.colITEMSCOMPONENTE_ITEM_COD_ALTERNO.FieldName = "ITEMSCOMPONENTE_ITEM_COD_ALTERNO"
        Me.colITEMSCOMPONENTE_ITEM_COD_ALTERNO.Name = "colITEMSCOMPONENTE_ITEM_COD_ALTERNO"
        Me.colITEMSCOMPONENTE_ITEM_COD_ALTERNO.Width = 215
        '
        'colITEMSCOMPONENTE_NOMBRE_ITEM
        '
        Me.colITEMSCOMPONENTE_NOMBRE_ITEM.Caption = "Item que forma parte del Pack"
        Me.colITEMSCOMPONENTE_NOMBRE_ITEM.FieldName = "ITEMSCOMPONENTE_NOMBRE_ITEM"
        Me.colITEMSCOMPONENTE_NOMBRE_ITEM.Name = "colITEMSCOMPONENTE_NOMBRE_ITEM"
        Me.colITEMSCOMPONENTE_NOMBRE_ITEM.OptionsColumn.AllowEdit = False
        Me.colITEMSCOMPONENTE_NOMBRE_ITEM.Visible = True
        Me.colITEMSCOMPONENTE_NOMBRE_ITEM.VisibleIndex = 0
        Me.colITEMSCOMPONENTE_NOMBRE_ITEM.Width = 375
        '
        'colITEMSCOMPONENTE_PRODUCTO
        '
        Me.colITEMSCOMPONENTE_PRODUCTO.Caption = "Marca/Producto (Item del Pack)"
        Me.colITEMSCOMPONENTE_PRODUCTO.FieldName = "ITEMSCOMPONENTE_PRODUCTO"
        Me.colITEMSCOMPONENTE_PRODUCTO.Name = "colITEMSCOMPONENTE_PRODUCTO"
        Me.colITEMSCOMPONENTE_PRODUCTO.OptionsColumn.AllowEdit = False
        Me.colITEMSCOMPONENTE_PRODUCTO.Visible = True
        Me.colITEMSCOMPONENTE_PRODUCTO.VisibleIndex = 1
        Me.colITEMSCOMPONENTE_PRODUCTO.Width = 225
        '
        'colITEMSCOMPONENTE_LINEA
        '
        Me.colITEMSCOMPONENTE_LINEA.Caption = "Línea (Item del Pack)"
        Me.colITEMSCOMPONENTE_LINEA.FieldName = "ITEMSCOMPONENTE_LINEA"
        Me.colITEMSCOMPONENTE_LINEA.Name = "colITEMSCOMPONENTE_LINEA"
        Me.colITEMSCOMPONENTE_LINEA.OptionsColumn.AllowEdit = False
        Me.colITEMSCOMPONENTE_LINEA.Visible = True
        Me.colITEMSCOMPONENTE_LINEA.VisibleIndex = 2
        Me.colITEMSCOMPONENTE_LINEA.Width = 201
        '
        'colITEMSCOMPONENTE_TIPO
        '
        Me.colITEMSCOMPONENTE_TIPO.Caption = "Tipo (Combo o Pack)"
        Me.colITEMSCOMPONENTE_TIPO.FieldName = "COMBOPACK_DES_COD"
        Me.colITEMSCOMPONENTE_TIPO.Name = "colITEMSCOMPONENTE_TIPO"
        '
        'colITEMSCOMPONENTE_CANTIDAD
        '
        Me.colITEMSCOMPONENTE_CANTIDAD.Caption = "Cantidad Items en el Pack"
        Me.colITEMSCOMPONENTE_CANTIDAD.FieldName = "CANTIDAD"
        Me.colITEMSCOMPONENTE_CANTIDAD.Name = "colITEMSCOMPONENTE_CANTIDAD"
        Me.colITEMSCOMPONENTE_CANTIDAD.OptionsColumn.AllowEdit = False
        Me.colITEMSCOMPONENTE_CANTIDAD.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CANTIDAD", "SUM={0:0.##}")})
        Me.colITEMSCOMPONENTE_CANTIDAD.Visible = True
        Me.colITEMSCOMPONENTE_CANTIDAD.VisibleIndex = 3
        Me.colITEMSCOMPONENTE_CANTIDAD.Width = 177
        '
        'colITEMSCOMPONENTE_PESO
        '
        Me.colITEMSCOMPONENTE_PESO.Caption = "Peso( % peso cada unidad )"
        Me.colITEMSCOMPONENTE_PESO.DisplayFormat.FormatString = "p8"
        Me.colITEMSCOMPONENTE_PESO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colITEMSCOMPONENTE_PESO.FieldName = "PESO"
        Me.colITEMSCOMPONENTE_PESO.GroupFormat.FormatString = "p8"
        Me.colITEMSCOMPONENTE_PESO.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colITEMSCOMPONENTE_PESO.Name = "colITEMSCOMPONENTE_PESO"
        Me.colITEMSCOMPONENTE_PESO.OptionsColumn.AllowEdit = False
        Me.colITEMSCOMPONENTE_PESO.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PESO", "SUM={0:0.##}")})
        Me.colITEMSCOMPONENTE_PESO.Visible = True
        Me.colITEMSCOMPONENTE_PESO.VisibleIndex = 4
        Me.colITEMSCOMPONENTE_PESO.Width = 179
        '
        'colITEMSCOMPONENTE_SubtotalPESO
        '
        Me.colITEMSCOMPONENTE_SubtotalPESO.Caption = "Validación peso"
        Me.colITEMSCOMPONENTE_SubtotalPESO.DisplayFormat.FormatString = "p2"
        Me.colITEMSCOMPONENTE_SubtotalPESO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colITEMSCOMPONENTE_SubtotalPESO.FieldName = "SUTOTAL_PESO"
        Me.colITEMSCOMPONENTE_SubtotalPESO.GroupFormat.FormatString = "p2"
        Me.colITEMSCOMPONENTE_SubtotalPESO.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colITEMSCOMPONENTE_SubtotalPESO.Name = "colITEMSCOMPONENTE_SubtotalPESO"
        Me.colITEMSCOMPONENTE_SubtotalPESO.OptionsColumn.AllowEdit = False
        Me.colITEMSCOMPONENTE_SubtotalPESO.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SUTOTAL_PESO", "SUM={0:0.##}")})
        Me.colITEMSCOMPONENTE_SubtotalPESO.Visible = True
        Me.colITEMSCOMPONENTE_SubtotalPESO.VisibleIndex = 5
        Me.colITEMSCOMPONENTE_SubtotalPESO.Width = 109
        '
        'VITEMSBindingSource
        '
        Me.VITEMSBindingSource.DataMember = "V_ITEMS"
        Me.VITEMSBindingSource.DataSource = Me.DS_V_ITEMS
        '
        'V_ITEMSTableAdapter
        '
        Me.V_ITEMSTableAdapter.ClearBeforeFill = True
        '
        'T_DETALLE_COMBOSYPACKSTableAdapter
        '
        Me.T_DETALLE_COMBOSYPACKSTableAdapter.ClearBeforeFill = True
        '
        'V_DETALLE_COMBOSYPACKSTableAdapter
        '
        Me.V_DETALLE_COMBOSYPACKSTableAdapter.ClearBeforeFill = True
        '
        'GridColumn1
        '
        Me.GridColumn1.FieldName = "ITEMSCOMPONENTE_PRODUCTO"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 2
        Me.GridColumn1.Width = 214
        '
        'GridColumn2
        '
        Me.GridColumn2.FieldName = "ITEMSCOMPONENTE_PRODUCTO"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 2
        Me.GridColumn2.Width = 214
        '
        'GroupBoxVisualizacionCombos
        '
        Me.GroupBoxVisualizacionCombos.Controls.Add(Me.GridControlVisualizarCombosyPacks)
        Me.GroupBoxVisualizacionCombos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBoxVisualizacionCombos.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.GroupBoxVisualizacionCombos.Location = New System.Drawing.Point(0, 0)
        Me.GroupBoxVisualizacionCombos.Name = "GroupBoxVisualizacionCombos"
        Me.GroupBoxVisualizacionCombos.Size = New System.Drawing.Size(1292, 417)
        Me.GroupBoxVisualizacionCombos.TabIndex = 17
        Me.GroupBoxVisualizacionCombos.TabStop = False
        Me.GroupBoxVisualizacionCombos.Text = "Visualización de la configuración de Packs y sus componentes."
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GroupBox1)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GroupBoxConfiguracionCombos)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GroupBoxVisualizacionCombos)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1292, 696)
        Me.SplitContainerControl1.SplitterPosition = 273
        Me.SplitContainerControl1.TabIndex = 76
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.T_POBLACIONXREPRESXVISITAGridControl)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(0, 46)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1292, 227)
        Me.GroupBox1.TabIndex = 76
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Administración de la configuración de Packs y sus componentes."
        '
        'frmPacksyCombos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1292, 696)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.MaximizeBox = False
        Me.Name = "frmPacksyCombos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configuración y descomposición de Packs y sus componentes"
        Me.GroupBoxConfiguracionCombos.ResumeLayout(False)
        Me.GroupBoxConfiguracionCombos.PerformLayout()
        CType(Me.BindingNavigato_lineas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigato_lineas.ResumeLayout(False)
        Me.BindingNavigato_lineas.PerformLayout()
        CType(Me.TDETALLECOMBOSYPACKSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_T_DETALLE_COMBOSYPACKS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_POBLACIONXREPRESXVISITAGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView_repsxpoblaciones_tabla, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit_PACKSYCOMBOS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VITEMSBindingSourcePACKSYCOMBOS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_V_ITEMS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit_NOPACKSNICOMBOS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VITEMSBindingSourceNOPACKSNICOMBOS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlVisualizarCombosyPacks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VDETALLECOMBOSYPACKSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_V_DETALLE_COMBOSYPACKS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewVisualizarCombosyPacks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VITEMSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxVisualizacionCombos.ResumeLayout(False)
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBoxConfiguracionCombos As System.Windows.Forms.GroupBox
    Friend WithEvents T_POBLACIONXREPRESXVISITAGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents DataGridView_repsxpoblaciones_tabla As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BindingNavigato_lineas As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripButton29 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel5 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton30 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton31 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton32 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox5 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton33 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton34 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton35 As System.Windows.Forms.ToolStripButton
    Friend WithEvents bnGrabarCombosyPacks As System.Windows.Forms.ToolStripButton
    Friend WithEvents colITEM_ID_COMBO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckedComboBoxEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents colITEM_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCANTIDAD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DS_V_ITEMS As Pharma360.DS_V_ITEMS
    Friend WithEvents V_ITEMSTableAdapter As Pharma360.DS_V_ITEMSTableAdapters.V_ITEMSTableAdapter
    Friend WithEvents VITEMSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VITEMSBindingSourcePACKSYCOMBOS As System.Windows.Forms.BindingSource
    Friend WithEvents VITEMSBindingSourceNOPACKSNICOMBOS As System.Windows.Forms.BindingSource
    Friend WithEvents RepositoryItemCheckedComboBoxEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents DS_T_DETALLE_COMBOSYPACKS As Pharma360.DS_T_DETALLE_COMBOSYPACKS
    Friend WithEvents TDETALLECOMBOSYPACKSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_DETALLE_COMBOSYPACKSTableAdapter As Pharma360.DS_T_DETALLE_COMBOSYPACKSTableAdapters.T_DETALLE_COMBOSYPACKSTableAdapter
    Friend WithEvents GridControlVisualizarCombosyPacks As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewVisualizarCombosyPacks As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DS_V_DETALLE_COMBOSYPACKS As Pharma360.DS_V_DETALLE_COMBOSYPACKS
    Friend WithEvents VDETALLECOMBOSYPACKSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_DETALLE_COMBOSYPACKSTableAdapter As Pharma360.DS_V_DETALLE_COMBOSYPACKSTableAdapters.V_DETALLE_COMBOSYPACKSTableAdapter
    Friend WithEvents colCOMBOPACK_ITEM_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCOMBOPACK_ITEM_COD_ALTERNO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCOMBOPACK_NOMBRE_ITEM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCOMBOPACK_PRODUCTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCOMBOPACK_LINEA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colITEMSCOMPONENTE_ITEM_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colITEMSCOMPONENTE_ITEM_COD_ALTERNO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colITEMSCOMPONENTE_NOMBRE_ITEM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colITEMSCOMPONENTE_PRODUCTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colITEMSCOMPONENTE_LINEA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupBoxVisualizacionCombos As System.Windows.Forms.GroupBox
    Friend WithEvents colITEMSCOMPONENTE_CANTIDAD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colITEMSCOMPONENTE_TIPO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnRefreshLineas As System.Windows.Forms.Button
    Friend WithEvents colPESO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents colPESOValidacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCalcEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents colITEMSCOMPONENTE_PESO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colITEMSCOMPONENTE_SubtotalPESO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RepositoryItemSearchLookUpEdit_PACKSYCOMBOS As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemSearchLookUpEdit_NOPACKSNICOMBOS As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
End Class
