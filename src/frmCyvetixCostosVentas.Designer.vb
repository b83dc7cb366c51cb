<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCyvetixCostosVentas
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
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCyvetixCostosVentas))
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem7 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipTitleItem8 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition2 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Me.SplitContainerControlPoblacionesxCyveTixCosto = New DevExpress.XtraEditors.SplitContainerControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnSincronizarCostosyNur = New DevExpress.XtraEditors.CheckButton()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.grpVersionvigenteSegmentosCompetitivos = New System.Windows.Forms.GroupBox()
        Me.lblAnioMesVigente = New System.Windows.Forms.Label()
        Me.lblAnioMesSeleccionados = New System.Windows.Forms.Label()
        Me.cmbVersionNurPlanyCostosVenta = New System.Windows.Forms.ComboBox()
        Me.btnImprimeInformacionCostosyNur = New DevExpress.XtraEditors.CheckButton()
        Me.ButtonRefresh_CyveTixCostosVenta = New System.Windows.Forms.Button()
        Me.BindingNavigato_CyveTixCostoVentas = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton29 = New System.Windows.Forms.ToolStripButton()
        Me.TNURYCOSTOVENTASBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_CyvetixCostodeVentas = New Pharma360.DS_CyvetixCostodeVentas()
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
        Me.bnGrabarInformacionNURCostoVentas = New System.Windows.Forms.ToolStripButton()
        Me.CheckButtonUpdateCostoVentasFromNurSellIN = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButtonUpdateNurSellOUTandStockFromNurSellIN = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButtonUpdateNurPresupuestoFromNurSellIN = New DevExpress.XtraEditors.CheckButton()
        Me.T_POBLACIONXREPRESXVISITAGridControl = New DevExpress.XtraGrid.GridControl()
        Me.DataGridView_CyveTixCostoVentas_tabla = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colANIO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBoxAnioNURCostoVentas = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colITEM_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEditItems = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.VITEMSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSVITEMSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_V_ITEMS = New Pharma360.DS_V_ITEMS()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colITEM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNUR_PRESUPUESTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCalcEditValoresCyveTixPresupuesto = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.colNUR_VENTA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNUR_ROTACION = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCOSTO_UNITARIO_VENTA_METODO2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colusuario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEdit_Supervisores = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.RepositoryItemSearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colNOMBRE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFUNCION = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEditPoblacion = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPOBLACION = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DefaultToolTipController1 = New DevExpress.Utils.DefaultToolTipController(Me.components)
        Me.T_NUR_Y_COSTO_VENTASTableAdapter = New Pharma360.DS_CyvetixCostodeVentasTableAdapters.T_NUR_Y_COSTO_VENTASTableAdapter()
        Me.V_ITEMSTableAdapter = New Pharma360.DS_V_ITEMSTableAdapters.V_ITEMSTableAdapter()
        Me.prn_ImpresionInformes = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLinkT_POBLACIONXREPRESXVISITAGridControl = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.SplitContainerControlPoblacionesxCyveTixCosto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlPoblacionesxCyveTixCosto.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlPoblacionesxCyveTixCosto.Panel1.SuspendLayout()
        CType(Me.SplitContainerControlPoblacionesxCyveTixCosto.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlPoblacionesxCyveTixCosto.Panel2.SuspendLayout()
        Me.SplitContainerControlPoblacionesxCyveTixCosto.SuspendLayout()
        Me.grpVersionvigenteSegmentosCompetitivos.SuspendLayout()
        CType(Me.BindingNavigato_CyveTixCostoVentas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigato_CyveTixCostoVentas.SuspendLayout()
        CType(Me.TNURYCOSTOVENTASBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_CyvetixCostodeVentas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_POBLACIONXREPRESXVISITAGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView_CyveTixCostoVentas_tabla, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBoxAnioNURCostoVentas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VITEMSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSVITEMSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_ITEMS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEditValoresCyveTixPresupuesto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit_Supervisores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditPoblacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.prn_ImpresionInformes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainerControlPoblacionesxCyveTixCosto
        '
        Me.SplitContainerControlPoblacionesxCyveTixCosto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlPoblacionesxCyveTixCosto.Horizontal = False
        Me.SplitContainerControlPoblacionesxCyveTixCosto.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControlPoblacionesxCyveTixCosto.Margin = New System.Windows.Forms.Padding(2)
        Me.SplitContainerControlPoblacionesxCyveTixCosto.Name = "SplitContainerControlPoblacionesxCyveTixCosto"
        '
        'SplitContainerControlPoblacionesxCyveTixCosto.Panel1
        '
        Me.SplitContainerControlPoblacionesxCyveTixCosto.Panel1.Controls.Add(Me.LabelControl3)
        Me.SplitContainerControlPoblacionesxCyveTixCosto.Panel1.Controls.Add(Me.LabelControl2)
        Me.SplitContainerControlPoblacionesxCyveTixCosto.Panel1.Controls.Add(Me.LabelControl1)
        Me.SplitContainerControlPoblacionesxCyveTixCosto.Panel1.Controls.Add(Me.btnSincronizarCostosyNur)
        Me.SplitContainerControlPoblacionesxCyveTixCosto.Panel1.Controls.Add(Me.grpVersionvigenteSegmentosCompetitivos)
        Me.SplitContainerControlPoblacionesxCyveTixCosto.Panel1.Controls.Add(Me.btnImprimeInformacionCostosyNur)
        Me.SplitContainerControlPoblacionesxCyveTixCosto.Panel1.Controls.Add(Me.ButtonRefresh_CyveTixCostosVenta)
        Me.SplitContainerControlPoblacionesxCyveTixCosto.Panel1.Controls.Add(Me.BindingNavigato_CyveTixCostoVentas)
        Me.SplitContainerControlPoblacionesxCyveTixCosto.Panel1.Text = "Panel1"
        '
        'SplitContainerControlPoblacionesxCyveTixCosto.Panel2
        '
        Me.SplitContainerControlPoblacionesxCyveTixCosto.Panel2.Controls.Add(Me.CheckButtonUpdateCostoVentasFromNurSellIN)
        Me.SplitContainerControlPoblacionesxCyveTixCosto.Panel2.Controls.Add(Me.CheckButtonUpdateNurSellOUTandStockFromNurSellIN)
        Me.SplitContainerControlPoblacionesxCyveTixCosto.Panel2.Controls.Add(Me.CheckButtonUpdateNurPresupuestoFromNurSellIN)
        Me.SplitContainerControlPoblacionesxCyveTixCosto.Panel2.Controls.Add(Me.T_POBLACIONXREPRESXVISITAGridControl)
        Me.SplitContainerControlPoblacionesxCyveTixCosto.Panel2.Text = "Panel2"
        Me.SplitContainerControlPoblacionesxCyveTixCosto.Size = New System.Drawing.Size(1101, 766)
        Me.SplitContainerControlPoblacionesxCyveTixCosto.SplitterPosition = 122
        Me.SplitContainerControlPoblacionesxCyveTixCosto.TabIndex = 0
        Me.SplitContainerControlPoblacionesxCyveTixCosto.ToolTipController = Me.DefaultToolTipController1.DefaultController
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Segoe UI Symbol", 9.0!)
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LabelControl3.Appearance.Options.UseBackColor = True
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl3.LineLocation = DevExpress.XtraEditors.LineLocation.Center
        Me.LabelControl3.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.LabelControl3.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.LabelControl3.LineVisible = True
        Me.LabelControl3.Location = New System.Drawing.Point(906, 102)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(77, 15)
        Me.LabelControl3.TabIndex = 104
        Me.LabelControl3.Text = "NUR Sell IN($) "
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Segoe UI Symbol", 9.0!)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LabelControl2.Appearance.Options.UseBackColor = True
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl2.LineLocation = DevExpress.XtraEditors.LineLocation.Center
        Me.LabelControl2.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.LabelControl2.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.LabelControl2.LineVisible = True
        Me.LabelControl2.Location = New System.Drawing.Point(751, 102)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(77, 15)
        Me.LabelControl2.TabIndex = 103
        Me.LabelControl2.Text = "NUR Sell IN($) "
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI Symbol", 9.0!)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LabelControl1.Appearance.Options.UseBackColor = True
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.LineLocation = DevExpress.XtraEditors.LineLocation.Center
        Me.LabelControl1.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.LabelControl1.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.LabelControl1.LineVisible = True
        Me.LabelControl1.Location = New System.Drawing.Point(606, 102)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(77, 15)
        Me.LabelControl1.TabIndex = 102
        Me.LabelControl1.Text = "NUR Sell IN($) "
        '
        'btnSincronizarCostosyNur
        '
        Me.btnSincronizarCostosyNur.AllowDrop = True
        Me.btnSincronizarCostosyNur.Appearance.Options.UseTextOptions = True
        Me.btnSincronizarCostosyNur.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnSincronizarCostosyNur.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.btnSincronizarCostosyNur.AppearanceDisabled.Options.UseTextOptions = True
        Me.btnSincronizarCostosyNur.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnSincronizarCostosyNur.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.btnSincronizarCostosyNur.AppearanceHovered.Options.UseTextOptions = True
        Me.btnSincronizarCostosyNur.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnSincronizarCostosyNur.AppearanceHovered.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.btnSincronizarCostosyNur.AppearancePressed.Options.UseTextOptions = True
        Me.btnSincronizarCostosyNur.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnSincronizarCostosyNur.AppearancePressed.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.btnSincronizarCostosyNur.ImageOptions.Image = My.Resources.Synchronize_icon_48
        Me.btnSincronizarCostosyNur.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnSincronizarCostosyNur.Location = New System.Drawing.Point(870, 9)
        Me.btnSincronizarCostosyNur.Name = "btnSincronizarCostosyNur"
        Me.btnSincronizarCostosyNur.Size = New System.Drawing.Size(81, 73)
        ToolTipTitleItem1.ImageOptions.Image = My.Resources.Synchronize_icon_48
        ToolTipTitleItem1.Text = "Sincronizar Ítems SKUS"
        ToolTipItem1.ImageOptions.Image = My.Resources.pill_icon1
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Sincronizar los Ítems (SKUS) de la compañía para determinar los costos de venta " &
    "y su NUR. Esta acción sincronizará los Ítems que aún no han sido considerados o" &
    " configurados para un año determinado."
        ToolTipTitleItem2.LeftIndent = 6
        ToolTipTitleItem2.Text = vbNewLine & "Una vez sincronizados los Ítems, podrás establecer los Costos y el NUR para el" &
    " periodo seleccionado!"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        SuperToolTip1.Items.Add(ToolTipTitleItem2)
        Me.btnSincronizarCostosyNur.SuperTip = SuperToolTip1
        Me.btnSincronizarCostosyNur.TabIndex = 101
        Me.btnSincronizarCostosyNur.ToolTipController = Me.ToolTipController1
        '
        'ToolTipController1
        '
        Me.ToolTipController1.KeepWhileHovered = True
        '
        'grpVersionvigenteSegmentosCompetitivos
        '
        Me.DefaultToolTipController1.SetAllowHtmlText(Me.grpVersionvigenteSegmentosCompetitivos, DevExpress.Utils.DefaultBoolean.[Default])
        Me.grpVersionvigenteSegmentosCompetitivos.Controls.Add(Me.lblAnioMesVigente)
        Me.grpVersionvigenteSegmentosCompetitivos.Controls.Add(Me.lblAnioMesSeleccionados)
        Me.grpVersionvigenteSegmentosCompetitivos.Controls.Add(Me.cmbVersionNurPlanyCostosVenta)
        Me.grpVersionvigenteSegmentosCompetitivos.Location = New System.Drawing.Point(3, 9)
        Me.grpVersionvigenteSegmentosCompetitivos.Name = "grpVersionvigenteSegmentosCompetitivos"
        Me.grpVersionvigenteSegmentosCompetitivos.Size = New System.Drawing.Size(672, 73)
        Me.grpVersionvigenteSegmentosCompetitivos.TabIndex = 100
        Me.grpVersionvigenteSegmentosCompetitivos.TabStop = False
        Me.grpVersionvigenteSegmentosCompetitivos.Text = "Establecer periodo para determinación del NUR y Costos Venta"
        '
        'lblAnioMesVigente
        '
        Me.DefaultToolTipController1.SetAllowHtmlText(Me.lblAnioMesVigente, DevExpress.Utils.DefaultBoolean.[Default])
        Me.lblAnioMesVigente.AutoSize = True
        Me.lblAnioMesVigente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnioMesVigente.ForeColor = System.Drawing.Color.Navy
        Me.lblAnioMesVigente.Location = New System.Drawing.Point(194, 36)
        Me.lblAnioMesVigente.Name = "lblAnioMesVigente"
        Me.lblAnioMesVigente.Size = New System.Drawing.Size(19, 13)
        Me.lblAnioMesVigente.TabIndex = 78
        Me.lblAnioMesVigente.Text = "<>"
        '
        'lblAnioMesSeleccionados
        '
        Me.DefaultToolTipController1.SetAllowHtmlText(Me.lblAnioMesSeleccionados, DevExpress.Utils.DefaultBoolean.[Default])
        Me.lblAnioMesSeleccionados.AutoSize = True
        Me.lblAnioMesSeleccionados.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnioMesSeleccionados.ForeColor = System.Drawing.Color.Black
        Me.lblAnioMesSeleccionados.Location = New System.Drawing.Point(6, 74)
        Me.lblAnioMesSeleccionados.Name = "lblAnioMesSeleccionados"
        Me.lblAnioMesSeleccionados.Size = New System.Drawing.Size(19, 13)
        Me.lblAnioMesSeleccionados.TabIndex = 77
        Me.lblAnioMesSeleccionados.Text = "<>"
        '
        'cmbVersionNurPlanyCostosVenta
        '
        Me.DefaultToolTipController1.SetAllowHtmlText(Me.cmbVersionNurPlanyCostosVenta, DevExpress.Utils.DefaultBoolean.[Default])
        Me.cmbVersionNurPlanyCostosVenta.FormattingEnabled = True
        Me.cmbVersionNurPlanyCostosVenta.Items.AddRange(New Object() {"2020", "2021", "2022", "2023", "2024", "2025", "2026", "2027", "2028", "2029", "2030", ""})
        Me.cmbVersionNurPlanyCostosVenta.Location = New System.Drawing.Point(9, 28)
        Me.cmbVersionNurPlanyCostosVenta.Name = "cmbVersionNurPlanyCostosVenta"
        Me.cmbVersionNurPlanyCostosVenta.Size = New System.Drawing.Size(169, 21)
        Me.cmbVersionNurPlanyCostosVenta.TabIndex = 6
        '
        'btnImprimeInformacionCostosyNur
        '
        Me.btnImprimeInformacionCostosyNur.AllowDrop = True
        Me.btnImprimeInformacionCostosyNur.Appearance.Options.UseTextOptions = True
        Me.btnImprimeInformacionCostosyNur.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnImprimeInformacionCostosyNur.ImageOptions.Image = CType(resources.GetObject("btnImprimeInformacionCostosyNur.ImageOptions.Image"), System.Drawing.Image)
        Me.btnImprimeInformacionCostosyNur.Location = New System.Drawing.Point(971, 9)
        Me.btnImprimeInformacionCostosyNur.Name = "btnImprimeInformacionCostosyNur"
        Me.btnImprimeInformacionCostosyNur.Size = New System.Drawing.Size(82, 73)
        Me.btnImprimeInformacionCostosyNur.TabIndex = 98
        '
        'ButtonRefresh_CyveTixCostosVenta
        '
        Me.DefaultToolTipController1.SetAllowHtmlText(Me.ButtonRefresh_CyveTixCostosVenta, DevExpress.Utils.DefaultBoolean.[Default])
        Me.ButtonRefresh_CyveTixCostosVenta.Image = CType(resources.GetObject("ButtonRefresh_CyveTixCostosVenta.Image"), System.Drawing.Image)
        Me.ButtonRefresh_CyveTixCostosVenta.Location = New System.Drawing.Point(341, 85)
        Me.ButtonRefresh_CyveTixCostosVenta.Name = "ButtonRefresh_CyveTixCostosVenta"
        Me.ButtonRefresh_CyveTixCostosVenta.Size = New System.Drawing.Size(34, 32)
        Me.ButtonRefresh_CyveTixCostosVenta.TabIndex = 77
        Me.ButtonRefresh_CyveTixCostosVenta.UseVisualStyleBackColor = True
        '
        'BindingNavigato_CyveTixCostoVentas
        '
        Me.BindingNavigato_CyveTixCostoVentas.AddNewItem = Me.ToolStripButton29
        Me.DefaultToolTipController1.SetAllowHtmlText(Me.BindingNavigato_CyveTixCostoVentas, DevExpress.Utils.DefaultBoolean.[Default])
        Me.BindingNavigato_CyveTixCostoVentas.BindingSource = Me.TNURYCOSTOVENTASBindingSource
        Me.BindingNavigato_CyveTixCostoVentas.CountItem = Me.ToolStripLabel5
        Me.BindingNavigato_CyveTixCostoVentas.DeleteItem = Me.ToolStripButton30
        Me.BindingNavigato_CyveTixCostoVentas.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigato_CyveTixCostoVentas.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BindingNavigato_CyveTixCostoVentas.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton31, Me.ToolStripButton32, Me.ToolStripSeparator13, Me.ToolStripTextBox5, Me.ToolStripLabel5, Me.ToolStripSeparator14, Me.ToolStripButton33, Me.ToolStripButton34, Me.ToolStripSeparator15, Me.ToolStripButton29, Me.ToolStripButton30, Me.ToolStripButton35, Me.bnGrabarInformacionNURCostoVentas})
        Me.BindingNavigato_CyveTixCostoVentas.Location = New System.Drawing.Point(3, 88)
        Me.BindingNavigato_CyveTixCostoVentas.MoveFirstItem = Me.ToolStripButton31
        Me.BindingNavigato_CyveTixCostoVentas.MoveLastItem = Me.ToolStripButton34
        Me.BindingNavigato_CyveTixCostoVentas.MoveNextItem = Me.ToolStripButton33
        Me.BindingNavigato_CyveTixCostoVentas.MovePreviousItem = Me.ToolStripButton32
        Me.BindingNavigato_CyveTixCostoVentas.Name = "BindingNavigato_CyveTixCostoVentas"
        Me.BindingNavigato_CyveTixCostoVentas.PositionItem = Me.ToolStripTextBox5
        Me.BindingNavigato_CyveTixCostoVentas.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.BindingNavigato_CyveTixCostoVentas.Size = New System.Drawing.Size(308, 27)
        Me.BindingNavigato_CyveTixCostoVentas.TabIndex = 76
        Me.BindingNavigato_CyveTixCostoVentas.Text = "BindingNavigator1"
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
        'TNURYCOSTOVENTASBindingSource
        '
        Me.TNURYCOSTOVENTASBindingSource.DataMember = "T_NUR_Y_COSTO_VENTAS"
        Me.TNURYCOSTOVENTASBindingSource.DataSource = Me.DS_CyvetixCostodeVentas
        '
        'DS_CyvetixCostodeVentas
        '
        Me.DS_CyvetixCostodeVentas.DataSetName = "DS_CyvetixCostodeVentas"
        Me.DS_CyvetixCostodeVentas.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.ToolStripTextBox5.Size = New System.Drawing.Size(48, 23)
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
        'bnGrabarInformacionNURCostoVentas
        '
        Me.bnGrabarInformacionNURCostoVentas.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnGrabarInformacionNURCostoVentas.Image = My.Resources._4848_save
        Me.bnGrabarInformacionNURCostoVentas.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnGrabarInformacionNURCostoVentas.Name = "bnGrabarInformacionNURCostoVentas"
        Me.bnGrabarInformacionNURCostoVentas.Size = New System.Drawing.Size(24, 24)
        Me.bnGrabarInformacionNURCostoVentas.Text = "Grabar Información"
        '
        'CheckButtonUpdateCostoVentasFromNurSellIN
        '
        Me.CheckButtonUpdateCostoVentasFromNurSellIN.AllowDrop = True
        Me.CheckButtonUpdateCostoVentasFromNurSellIN.Appearance.Options.UseTextOptions = True
        Me.CheckButtonUpdateCostoVentasFromNurSellIN.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CheckButtonUpdateCostoVentasFromNurSellIN.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.CheckButtonUpdateCostoVentasFromNurSellIN.AppearanceDisabled.Options.UseTextOptions = True
        Me.CheckButtonUpdateCostoVentasFromNurSellIN.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CheckButtonUpdateCostoVentasFromNurSellIN.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.CheckButtonUpdateCostoVentasFromNurSellIN.AppearanceHovered.Options.UseTextOptions = True
        Me.CheckButtonUpdateCostoVentasFromNurSellIN.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CheckButtonUpdateCostoVentasFromNurSellIN.AppearanceHovered.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.CheckButtonUpdateCostoVentasFromNurSellIN.AppearancePressed.Options.UseTextOptions = True
        Me.CheckButtonUpdateCostoVentasFromNurSellIN.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CheckButtonUpdateCostoVentasFromNurSellIN.AppearancePressed.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.CheckButtonUpdateCostoVentasFromNurSellIN.ImageOptions.Image = CType(resources.GetObject("CheckButtonUpdateCostoVentasFromNurSellIN.ImageOptions.Image"), System.Drawing.Image)
        Me.CheckButtonUpdateCostoVentasFromNurSellIN.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.CheckButtonUpdateCostoVentasFromNurSellIN.Location = New System.Drawing.Point(629, 0)
        Me.CheckButtonUpdateCostoVentasFromNurSellIN.Name = "CheckButtonUpdateCostoVentasFromNurSellIN"
        Me.CheckButtonUpdateCostoVentasFromNurSellIN.Size = New System.Drawing.Size(18, 36)
        ToolTipTitleItem3.ImageOptions.Image = CType(resources.GetObject("resource.Image"), System.Drawing.Image)
        ToolTipTitleItem3.Text = "Actualizar 'NUR Costo de ventas ($)'."
        ToolTipItem2.ImageOptions.Image = CType(resources.GetObject("resource.Image1"), System.Drawing.Image)
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = resources.GetString("ToolTipItem2.Text")
        ToolTipTitleItem4.LeftIndent = 6
        ToolTipTitleItem4.Text = vbNewLine & "¡Una vez ejecutado el proceso, podrás revisar los Costos y el NUR de cada Ítem " &
    "para el periodo seleccionado!"
        SuperToolTip2.Items.Add(ToolTipTitleItem3)
        SuperToolTip2.Items.Add(ToolTipItem2)
        SuperToolTip2.Items.Add(ToolTipTitleItem4)
        Me.CheckButtonUpdateCostoVentasFromNurSellIN.SuperTip = SuperToolTip2
        Me.CheckButtonUpdateCostoVentasFromNurSellIN.TabIndex = 104
        Me.CheckButtonUpdateCostoVentasFromNurSellIN.ToolTipController = Me.ToolTipController1
        '
        'CheckButtonUpdateNurSellOUTandStockFromNurSellIN
        '
        Me.CheckButtonUpdateNurSellOUTandStockFromNurSellIN.AllowDrop = True
        Me.CheckButtonUpdateNurSellOUTandStockFromNurSellIN.Appearance.Options.UseTextOptions = True
        Me.CheckButtonUpdateNurSellOUTandStockFromNurSellIN.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CheckButtonUpdateNurSellOUTandStockFromNurSellIN.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.CheckButtonUpdateNurSellOUTandStockFromNurSellIN.AppearanceDisabled.Options.UseTextOptions = True
        Me.CheckButtonUpdateNurSellOUTandStockFromNurSellIN.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CheckButtonUpdateNurSellOUTandStockFromNurSellIN.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.CheckButtonUpdateNurSellOUTandStockFromNurSellIN.AppearanceHovered.Options.UseTextOptions = True
        Me.CheckButtonUpdateNurSellOUTandStockFromNurSellIN.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CheckButtonUpdateNurSellOUTandStockFromNurSellIN.AppearanceHovered.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.CheckButtonUpdateNurSellOUTandStockFromNurSellIN.AppearancePressed.Options.UseTextOptions = True
        Me.CheckButtonUpdateNurSellOUTandStockFromNurSellIN.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CheckButtonUpdateNurSellOUTandStockFromNurSellIN.AppearancePressed.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.CheckButtonUpdateNurSellOUTandStockFromNurSellIN.ImageOptions.Image = CType(resources.GetObject("CheckButtonUpdateNurSellOUTandStockFromNurSellIN.ImageOptions.Image"), System.Drawing.Image)
        Me.CheckButtonUpdateNurSellOUTandStockFromNurSellIN.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.CheckButtonUpdateNurSellOUTandStockFromNurSellIN.Location = New System.Drawing.Point(933, 0)
        Me.CheckButtonUpdateNurSellOUTandStockFromNurSellIN.Name = "CheckButtonUpdateNurSellOUTandStockFromNurSellIN"
        Me.CheckButtonUpdateNurSellOUTandStockFromNurSellIN.Size = New System.Drawing.Size(18, 36)
        ToolTipTitleItem5.ImageOptions.Image = CType(resources.GetObject("resource.Image2"), System.Drawing.Image)
        ToolTipTitleItem5.Text = "Actualizar 'NUR Sell OUT & Stock ($)'."
        ToolTipItem3.ImageOptions.Image = CType(resources.GetObject("resource.Image3"), System.Drawing.Image)
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = resources.GetString("ToolTipItem3.Text")
        ToolTipTitleItem6.LeftIndent = 6
        ToolTipTitleItem6.Text = vbNewLine & "¡Una vez ejecutado el proceso, podrás revisar los Costos y el NUR de cada Ítem " &
    "para el periodo seleccionado!"
        SuperToolTip3.Items.Add(ToolTipTitleItem5)
        SuperToolTip3.Items.Add(ToolTipItem3)
        SuperToolTip3.Items.Add(ToolTipTitleItem6)
        Me.CheckButtonUpdateNurSellOUTandStockFromNurSellIN.SuperTip = SuperToolTip3
        Me.CheckButtonUpdateNurSellOUTandStockFromNurSellIN.TabIndex = 104
        Me.CheckButtonUpdateNurSellOUTandStockFromNurSellIN.ToolTipController = Me.ToolTipController1
        '
        'CheckButtonUpdateNurPresupuestoFromNurSellIN
        '
        Me.CheckButtonUpdateNurPresupuestoFromNurSellIN.AllowDrop = True
        Me.CheckButtonUpdateNurPresupuestoFromNurSellIN.Appearance.Options.UseTextOptions = True
        Me.CheckButtonUpdateNurPresupuestoFromNurSellIN.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CheckButtonUpdateNurPresupuestoFromNurSellIN.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.CheckButtonUpdateNurPresupuestoFromNurSellIN.AppearanceDisabled.Options.UseTextOptions = True
        Me.CheckButtonUpdateNurPresupuestoFromNurSellIN.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CheckButtonUpdateNurPresupuestoFromNurSellIN.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.CheckButtonUpdateNurPresupuestoFromNurSellIN.AppearanceHovered.Options.UseTextOptions = True
        Me.CheckButtonUpdateNurPresupuestoFromNurSellIN.AppearanceHovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CheckButtonUpdateNurPresupuestoFromNurSellIN.AppearanceHovered.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.CheckButtonUpdateNurPresupuestoFromNurSellIN.AppearancePressed.Options.UseTextOptions = True
        Me.CheckButtonUpdateNurPresupuestoFromNurSellIN.AppearancePressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CheckButtonUpdateNurPresupuestoFromNurSellIN.AppearancePressed.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.CheckButtonUpdateNurPresupuestoFromNurSellIN.ImageOptions.Image = CType(resources.GetObject("CheckButtonUpdateNurPresupuestoFromNurSellIN.ImageOptions.Image"), System.Drawing.Image)
        Me.CheckButtonUpdateNurPresupuestoFromNurSellIN.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.CheckButtonUpdateNurPresupuestoFromNurSellIN.Location = New System.Drawing.Point(775, 0)
        Me.CheckButtonUpdateNurPresupuestoFromNurSellIN.Name = "CheckButtonUpdateNurPresupuestoFromNurSellIN"
        Me.CheckButtonUpdateNurPresupuestoFromNurSellIN.Size = New System.Drawing.Size(18, 36)
        ToolTipTitleItem7.ImageOptions.Image = CType(resources.GetObject("resource.Image4"), System.Drawing.Image)
        ToolTipTitleItem7.Text = "Actualizar 'NUR Presupuesto ($)'."
        ToolTipItem4.ImageOptions.Image = CType(resources.GetObject("resource.Image5"), System.Drawing.Image)
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = resources.GetString("ToolTipItem4.Text")
        ToolTipTitleItem8.LeftIndent = 6
        ToolTipTitleItem8.Text = vbNewLine & "¡Una vez ejecutado el proceso, podrás revisar los Costos y el NUR de cada Ítem " &
    "para el periodo seleccionado!"
        SuperToolTip4.Items.Add(ToolTipTitleItem7)
        SuperToolTip4.Items.Add(ToolTipItem4)
        SuperToolTip4.Items.Add(ToolTipTitleItem8)
        Me.CheckButtonUpdateNurPresupuestoFromNurSellIN.SuperTip = SuperToolTip4
        Me.CheckButtonUpdateNurPresupuestoFromNurSellIN.TabIndex = 103
        Me.CheckButtonUpdateNurPresupuestoFromNurSellIN.ToolTipController = Me.ToolTipController1
        '
        'T_POBLACIONXREPRESXVISITAGridControl
        '
        Me.T_POBLACIONXREPRESXVISITAGridControl.DataSource = Me.TNURYCOSTOVENTASBindingSource
        Me.T_POBLACIONXREPRESXVISITAGridControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_POBLACIONXREPRESXVISITAGridControl.Location = New System.Drawing.Point(0, 0)
        Me.T_POBLACIONXREPRESXVISITAGridControl.MainView = Me.DataGridView_CyveTixCostoVentas_tabla
        Me.T_POBLACIONXREPRESXVISITAGridControl.Name = "T_POBLACIONXREPRESXVISITAGridControl"
        Me.T_POBLACIONXREPRESXVISITAGridControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemSearchLookUpEdit_Supervisores, Me.RepositoryItemSearchLookUpEditPoblacion, Me.RepositoryItemSearchLookUpEditItems, Me.RepositoryItemCalcEditValoresCyveTixPresupuesto, Me.RepositoryItemComboBoxAnioNURCostoVentas})
        Me.T_POBLACIONXREPRESXVISITAGridControl.Size = New System.Drawing.Size(1101, 638)
        Me.T_POBLACIONXREPRESXVISITAGridControl.TabIndex = 75
        Me.T_POBLACIONXREPRESXVISITAGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.DataGridView_CyveTixCostoVentas_tabla})
        '
        'DataGridView_CyveTixCostoVentas_tabla
        '
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.Empty.Options.UseBackColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.EvenRow.Options.UseBackColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.EvenRow.Options.UseForeColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.FilterPanel.Options.UseBackColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.FilterPanel.Options.UseForeColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.FixedLine.Options.UseBackColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.FocusedRow.Options.UseBackColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.FocusedRow.Options.UseForeColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.FooterPanel.Options.UseBackColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.FooterPanel.Options.UseForeColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.GroupButton.Options.UseBackColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.GroupButton.Options.UseBorderColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.GroupButton.Options.UseForeColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.GroupFooter.Options.UseBackColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.GroupFooter.Options.UseForeColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.GroupPanel.Options.UseBackColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.GroupPanel.Options.UseFont = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.GroupPanel.Options.UseForeColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.GroupRow.Options.UseBackColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.GroupRow.Options.UseForeColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.HeaderPanel.Options.UseFont = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.HorzLine.Options.UseBackColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.OddRow.Options.UseBackColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.OddRow.Options.UseForeColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.Preview.Options.UseBackColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.Preview.Options.UseForeColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.Row.Options.UseBackColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.Row.Options.UseForeColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.RowSeparator.Options.UseBackColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.SelectedRow.Options.UseBackColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.SelectedRow.Options.UseForeColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_CyveTixCostoVentas_tabla.Appearance.VertLine.Options.UseBackColor = True
        Me.DataGridView_CyveTixCostoVentas_tabla.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.DataGridView_CyveTixCostoVentas_tabla.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colANIO, Me.colITEM_ID, Me.colNUR_PRESUPUESTO, Me.colNUR_VENTA, Me.colNUR_ROTACION, Me.colCOSTO_UNITARIO_VENTA_METODO2, Me.colusuario})
        Me.DataGridView_CyveTixCostoVentas_tabla.DetailHeight = 355
        StyleFormatCondition1.Appearance.ForeColor = System.Drawing.Color.Red
        StyleFormatCondition1.Appearance.Options.UseForeColor = True
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Expression
        StyleFormatCondition1.Expression = "[PORCENTAJE_AJUSTADO]>1  Or [PORCENTAJE_AJUSTADO]<=0"
        StyleFormatCondition2.Appearance.BackColor = System.Drawing.Color.Aqua
        StyleFormatCondition2.Appearance.Options.UseBackColor = True
        StyleFormatCondition2.ApplyToRow = True
        StyleFormatCondition2.Condition = DevExpress.XtraGrid.FormatConditionEnum.Expression
        StyleFormatCondition2.Expression = "[PORCENTAJE_ORIGINAL] != [PORCENTAJE_AJUSTADO]"
        Me.DataGridView_CyveTixCostoVentas_tabla.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1, StyleFormatCondition2})
        Me.DataGridView_CyveTixCostoVentas_tabla.GridControl = Me.T_POBLACIONXREPRESXVISITAGridControl
        Me.DataGridView_CyveTixCostoVentas_tabla.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "COSTO_UNITARIO_VENTA_METODO2", Me.colCOSTO_UNITARIO_VENTA_METODO2, "Suma={0:C2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "NUR_PRESUPUESTO", Me.colNUR_PRESUPUESTO, "Suma={0:C2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "NUR_ROTACION", Me.colNUR_ROTACION, "Suma={0:C2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "NUR_VENTA", Me.colNUR_VENTA, "Suma={0:C2}")})
        Me.DataGridView_CyveTixCostoVentas_tabla.Name = "DataGridView_CyveTixCostoVentas_tabla"
        Me.DataGridView_CyveTixCostoVentas_tabla.NewItemRowText = "prueba nuevo texto"
        Me.DataGridView_CyveTixCostoVentas_tabla.OptionsEditForm.EditFormColumnCount = 2
        Me.DataGridView_CyveTixCostoVentas_tabla.OptionsView.EnableAppearanceEvenRow = True
        Me.DataGridView_CyveTixCostoVentas_tabla.OptionsView.EnableAppearanceOddRow = True
        '
        'colANIO
        '
        Me.colANIO.Caption = "Año"
        Me.colANIO.ColumnEdit = Me.RepositoryItemComboBoxAnioNURCostoVentas
        Me.colANIO.FieldName = "ANIO"
        Me.colANIO.MinWidth = 19
        Me.colANIO.Name = "colANIO"
        Me.colANIO.Visible = True
        Me.colANIO.VisibleIndex = 0
        Me.colANIO.Width = 68
        '
        'RepositoryItemComboBoxAnioNURCostoVentas
        '
        Me.RepositoryItemComboBoxAnioNURCostoVentas.AutoHeight = False
        Me.RepositoryItemComboBoxAnioNURCostoVentas.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBoxAnioNURCostoVentas.CaseSensitiveSearch = True
        Me.RepositoryItemComboBoxAnioNURCostoVentas.Items.AddRange(New Object() {"2019", "2020", "2021", "2022", "2023", "2024", "2025", "2026", "2027", "2028", "2029", "2030"})
        Me.RepositoryItemComboBoxAnioNURCostoVentas.Name = "RepositoryItemComboBoxAnioNURCostoVentas"
        Me.RepositoryItemComboBoxAnioNURCostoVentas.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.Office2003
        Me.RepositoryItemComboBoxAnioNURCostoVentas.Sorted = True
        Me.RepositoryItemComboBoxAnioNURCostoVentas.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'colITEM_ID
        '
        Me.colITEM_ID.Caption = "Ítem"
        Me.colITEM_ID.ColumnEdit = Me.RepositoryItemSearchLookUpEditItems
        Me.colITEM_ID.FieldName = "ITEM_ID"
        Me.colITEM_ID.MinWidth = 19
        Me.colITEM_ID.Name = "colITEM_ID"
        Me.colITEM_ID.Visible = True
        Me.colITEM_ID.VisibleIndex = 1
        Me.colITEM_ID.Width = 344
        '
        'RepositoryItemSearchLookUpEditItems
        '
        Me.RepositoryItemSearchLookUpEditItems.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditItems.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditItems.DataSource = Me.VITEMSBindingSource
        Me.RepositoryItemSearchLookUpEditItems.DisplayMember = "ITEM"
        Me.RepositoryItemSearchLookUpEditItems.Name = "RepositoryItemSearchLookUpEditItems"
        Me.RepositoryItemSearchLookUpEditItems.PopupView = Me.GridView2
        Me.RepositoryItemSearchLookUpEditItems.ValueMember = "ITEM_ID"
        '
        'VITEMSBindingSource
        '
        Me.VITEMSBindingSource.DataMember = "V_ITEMS"
        Me.VITEMSBindingSource.DataSource = Me.DSVITEMSBindingSource
        '
        'DSVITEMSBindingSource
        '
        Me.DSVITEMSBindingSource.DataSource = Me.DS_V_ITEMS
        Me.DSVITEMSBindingSource.Position = 0
        '
        'DS_V_ITEMS
        '
        Me.DS_V_ITEMS.DataSetName = "DS_V_ITEMS"
        Me.DS_V_ITEMS.EnforceConstraints = False
        Me.DS_V_ITEMS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colITEM})
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.Default
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'colITEM
        '
        Me.colITEM.Caption = "Ítem"
        Me.colITEM.FieldName = "ITEM"
        Me.colITEM.Name = "colITEM"
        Me.colITEM.Visible = True
        Me.colITEM.VisibleIndex = 0
        '
        'colNUR_PRESUPUESTO
        '
        Me.colNUR_PRESUPUESTO.AppearanceCell.Options.UseTextOptions = True
        Me.colNUR_PRESUPUESTO.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colNUR_PRESUPUESTO.Caption = "NUR Presupuesto ($)"
        Me.colNUR_PRESUPUESTO.ColumnEdit = Me.RepositoryItemCalcEditValoresCyveTixPresupuesto
        Me.colNUR_PRESUPUESTO.DisplayFormat.FormatString = "c4"
        Me.colNUR_PRESUPUESTO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNUR_PRESUPUESTO.FieldName = "NUR_PRESUPUESTO"
        Me.colNUR_PRESUPUESTO.GroupFormat.FormatString = "c4"
        Me.colNUR_PRESUPUESTO.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNUR_PRESUPUESTO.MinWidth = 19
        Me.colNUR_PRESUPUESTO.Name = "colNUR_PRESUPUESTO"
        Me.colNUR_PRESUPUESTO.ToolTip = "Valor con el que se valorizarán las unidades del PRESUPUESTO para cada Ítem (cua" &
    "ndo los Ítems de éste, no se carguen ya valorizados)."
        Me.colNUR_PRESUPUESTO.Visible = True
        Me.colNUR_PRESUPUESTO.VisibleIndex = 4
        Me.colNUR_PRESUPUESTO.Width = 145
        '
        'RepositoryItemCalcEditValoresCyveTixPresupuesto
        '
        Me.RepositoryItemCalcEditValoresCyveTixPresupuesto.AutoHeight = False
        Me.RepositoryItemCalcEditValoresCyveTixPresupuesto.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEditValoresCyveTixPresupuesto.EditFormat.FormatString = "c4"
        Me.RepositoryItemCalcEditValoresCyveTixPresupuesto.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEditValoresCyveTixPresupuesto.Name = "RepositoryItemCalcEditValoresCyveTixPresupuesto"
        '
        'colNUR_VENTA
        '
        Me.colNUR_VENTA.AppearanceCell.Options.UseTextOptions = True
        Me.colNUR_VENTA.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colNUR_VENTA.Caption = "NUR Sell IN ($)"
        Me.colNUR_VENTA.ColumnEdit = Me.RepositoryItemCalcEditValoresCyveTixPresupuesto
        Me.colNUR_VENTA.DisplayFormat.FormatString = "c4"
        Me.colNUR_VENTA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNUR_VENTA.FieldName = "NUR_VENTA"
        Me.colNUR_VENTA.GroupFormat.FormatString = "c4"
        Me.colNUR_VENTA.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNUR_VENTA.MinWidth = 19
        Me.colNUR_VENTA.Name = "colNUR_VENTA"
        Me.colNUR_VENTA.ToolTip = "Valor promedio de ventas para cada Ítem, calculado desde el histórico de SELL IN " &
    "(Ventas), para cada año."
        Me.colNUR_VENTA.Visible = True
        Me.colNUR_VENTA.VisibleIndex = 2
        Me.colNUR_VENTA.Width = 145
        '
        'colNUR_ROTACION
        '
        Me.colNUR_ROTACION.AppearanceCell.Options.UseTextOptions = True
        Me.colNUR_ROTACION.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colNUR_ROTACION.Caption = "NUR Sell OUT & Stock ($)"
        Me.colNUR_ROTACION.ColumnEdit = Me.RepositoryItemCalcEditValoresCyveTixPresupuesto
        Me.colNUR_ROTACION.DisplayFormat.FormatString = "c4"
        Me.colNUR_ROTACION.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNUR_ROTACION.FieldName = "NUR_ROTACION"
        Me.colNUR_ROTACION.GroupFormat.FormatString = "c4"
        Me.colNUR_ROTACION.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNUR_ROTACION.MinWidth = 19
        Me.colNUR_ROTACION.Name = "colNUR_ROTACION"
        Me.colNUR_ROTACION.ToolTip = resources.GetString("colNUR_ROTACION.ToolTip")
        Me.colNUR_ROTACION.Visible = True
        Me.colNUR_ROTACION.VisibleIndex = 5
        Me.colNUR_ROTACION.Width = 170
        '
        'colCOSTO_UNITARIO_VENTA_METODO2
        '
        Me.colCOSTO_UNITARIO_VENTA_METODO2.AppearanceCell.Options.UseTextOptions = True
        Me.colCOSTO_UNITARIO_VENTA_METODO2.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colCOSTO_UNITARIO_VENTA_METODO2.Caption = "Costo de ventas ($)"
        Me.colCOSTO_UNITARIO_VENTA_METODO2.ColumnEdit = Me.RepositoryItemCalcEditValoresCyveTixPresupuesto
        Me.colCOSTO_UNITARIO_VENTA_METODO2.DisplayFormat.FormatString = "c4"
        Me.colCOSTO_UNITARIO_VENTA_METODO2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCOSTO_UNITARIO_VENTA_METODO2.FieldName = "COSTO_UNITARIO_VENTA_METODO2"
        Me.colCOSTO_UNITARIO_VENTA_METODO2.GroupFormat.FormatString = "c4"
        Me.colCOSTO_UNITARIO_VENTA_METODO2.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCOSTO_UNITARIO_VENTA_METODO2.MinWidth = 19
        Me.colCOSTO_UNITARIO_VENTA_METODO2.Name = "colCOSTO_UNITARIO_VENTA_METODO2"
        Me.colCOSTO_UNITARIO_VENTA_METODO2.ToolTip = resources.GetString("colCOSTO_UNITARIO_VENTA_METODO2.ToolTip")
        Me.colCOSTO_UNITARIO_VENTA_METODO2.Visible = True
        Me.colCOSTO_UNITARIO_VENTA_METODO2.VisibleIndex = 3
        Me.colCOSTO_UNITARIO_VENTA_METODO2.Width = 145
        '
        'colusuario
        '
        Me.colusuario.Caption = "Usuario"
        Me.colusuario.FieldName = "usuario"
        Me.colusuario.MinWidth = 19
        Me.colusuario.Name = "colusuario"
        Me.colusuario.OptionsColumn.AllowEdit = False
        Me.colusuario.OptionsColumn.AllowFocus = False
        Me.colusuario.Visible = True
        Me.colusuario.VisibleIndex = 6
        Me.colusuario.Width = 64
        '
        'RepositoryItemSearchLookUpEdit_Supervisores
        '
        Me.RepositoryItemSearchLookUpEdit_Supervisores.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit_Supervisores.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit_Supervisores.DisplayMember = "NOMBRE"
        Me.RepositoryItemSearchLookUpEdit_Supervisores.Name = "RepositoryItemSearchLookUpEdit_Supervisores"
        Me.RepositoryItemSearchLookUpEdit_Supervisores.PopupView = Me.RepositoryItemSearchLookUpEdit1View
        Me.RepositoryItemSearchLookUpEdit_Supervisores.ValueMember = "CODIGO"
        '
        'RepositoryItemSearchLookUpEdit1View
        '
        Me.RepositoryItemSearchLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNOMBRE, Me.colFUNCION})
        Me.RepositoryItemSearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.Default
        Me.RepositoryItemSearchLookUpEdit1View.Name = "RepositoryItemSearchLookUpEdit1View"
        Me.RepositoryItemSearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'colNOMBRE
        '
        Me.colNOMBRE.FieldName = "NOMBRE"
        Me.colNOMBRE.Name = "colNOMBRE"
        Me.colNOMBRE.Visible = True
        Me.colNOMBRE.VisibleIndex = 0
        '
        'colFUNCION
        '
        Me.colFUNCION.FieldName = "FUNCION"
        Me.colFUNCION.Name = "colFUNCION"
        Me.colFUNCION.Visible = True
        Me.colFUNCION.VisibleIndex = 1
        '
        'RepositoryItemSearchLookUpEditPoblacion
        '
        Me.RepositoryItemSearchLookUpEditPoblacion.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditPoblacion.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditPoblacion.DisplayMember = "POBLACION"
        Me.RepositoryItemSearchLookUpEditPoblacion.Name = "RepositoryItemSearchLookUpEditPoblacion"
        Me.RepositoryItemSearchLookUpEditPoblacion.PopupView = Me.GridView1
        Me.RepositoryItemSearchLookUpEditPoblacion.ValueMember = "POBL_COD"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPOBLACION})
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.Default
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colPOBLACION
        '
        Me.colPOBLACION.Caption = "Zona de visita"
        Me.colPOBLACION.FieldName = "POBLACION"
        Me.colPOBLACION.Name = "colPOBLACION"
        Me.colPOBLACION.Visible = True
        Me.colPOBLACION.VisibleIndex = 0
        '
        'T_NUR_Y_COSTO_VENTASTableAdapter
        '
        Me.T_NUR_Y_COSTO_VENTASTableAdapter.ClearBeforeFill = True
        '
        'V_ITEMSTableAdapter
        '
        Me.V_ITEMSTableAdapter.ClearBeforeFill = True
        '
        'prn_ImpresionInformes
        '
        Me.prn_ImpresionInformes.Links.AddRange(New Object() {Me.PrintableComponentLinkT_POBLACIONXREPRESXVISITAGridControl})
        '
        'PrintableComponentLinkT_POBLACIONXREPRESXVISITAGridControl
        '
        Me.PrintableComponentLinkT_POBLACIONXREPRESXVISITAGridControl.Component = Me.T_POBLACIONXREPRESXVISITAGridControl
        Me.PrintableComponentLinkT_POBLACIONXREPRESXVISITAGridControl.PrintingSystemBase = Me.prn_ImpresionInformes
        '
        'frmCyvetixCostosVentas
        '
        Me.DefaultToolTipController1.SetAllowHtmlText(Me, DevExpress.Utils.DefaultBoolean.[Default])
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1101, 766)
        Me.Controls.Add(Me.SplitContainerControlPoblacionesxCyveTixCosto)
        Me.IconOptions.Icon = CType(resources.GetObject("frmCyvetixCostosVentas.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.Name = "frmCyvetixCostosVentas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Determinación de Net Unit Return (NUR). Para Costo unitario de Ventas, NUR Sell" &
    " IN y [NUR Sell OUT & Stock ($)]"
        CType(Me.SplitContainerControlPoblacionesxCyveTixCosto.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPoblacionesxCyveTixCosto.Panel1.ResumeLayout(False)
        Me.SplitContainerControlPoblacionesxCyveTixCosto.Panel1.PerformLayout()
        CType(Me.SplitContainerControlPoblacionesxCyveTixCosto.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPoblacionesxCyveTixCosto.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControlPoblacionesxCyveTixCosto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPoblacionesxCyveTixCosto.ResumeLayout(False)
        Me.grpVersionvigenteSegmentosCompetitivos.ResumeLayout(False)
        Me.grpVersionvigenteSegmentosCompetitivos.PerformLayout()
        CType(Me.BindingNavigato_CyveTixCostoVentas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigato_CyveTixCostoVentas.ResumeLayout(False)
        Me.BindingNavigato_CyveTixCostoVentas.PerformLayout()
        CType(Me.TNURYCOSTOVENTASBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_CyvetixCostodeVentas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_POBLACIONXREPRESXVISITAGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView_CyveTixCostoVentas_tabla, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBoxAnioNURCostoVentas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VITEMSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSVITEMSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_V_ITEMS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEditValoresCyveTixPresupuesto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit_Supervisores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditPoblacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.prn_ImpresionInformes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SplitContainerControlPoblacionesxCyveTixCosto As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents T_POBLACIONXREPRESXVISITAGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents DataGridView_CyveTixCostoVentas_tabla As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemSearchLookUpEdit_Supervisores As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colNOMBRE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFUNCION As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSearchLookUpEditPoblacion As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPOBLACION As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BindingNavigato_CyveTixCostoVentas As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents bnGrabarInformacionNURCostoVentas As System.Windows.Forms.ToolStripButton
    Friend WithEvents DS_CyvetixCostodeVentas As Pharma360.DS_CyvetixCostodeVentas
    Friend WithEvents TNURYCOSTOVENTASBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_NUR_Y_COSTO_VENTASTableAdapter As Pharma360.DS_CyvetixCostodeVentasTableAdapters.T_NUR_Y_COSTO_VENTASTableAdapter
    Friend WithEvents colANIO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colITEM_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSearchLookUpEditItems As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents DSVITEMSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DS_V_ITEMS As Pharma360.DS_V_ITEMS
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colNUR_PRESUPUESTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNUR_VENTA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNUR_ROTACION As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCOSTO_UNITARIO_VENTA_METODO2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colusuario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents VITEMSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_ITEMSTableAdapter As Pharma360.DS_V_ITEMSTableAdapters.V_ITEMSTableAdapter
    Friend WithEvents RepositoryItemCalcEditValoresCyveTixPresupuesto As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents colITEM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ButtonRefresh_CyveTixCostosVenta As System.Windows.Forms.Button
    Friend WithEvents RepositoryItemComboBoxAnioNURCostoVentas As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents btnImprimeInformacionCostosyNur As DevExpress.XtraEditors.CheckButton
    Friend WithEvents prn_ImpresionInformes As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLinkT_POBLACIONXREPRESXVISITAGridControl As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents grpVersionvigenteSegmentosCompetitivos As System.Windows.Forms.GroupBox
    Friend WithEvents lblAnioMesSeleccionados As System.Windows.Forms.Label
    Friend WithEvents cmbVersionNurPlanyCostosVenta As System.Windows.Forms.ComboBox
    Friend WithEvents lblAnioMesVigente As System.Windows.Forms.Label
    Friend WithEvents btnSincronizarCostosyNur As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents DefaultToolTipController1 As DevExpress.Utils.DefaultToolTipController
    Friend WithEvents CheckButtonUpdateCostoVentasFromNurSellIN As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckButtonUpdateNurSellOUTandStockFromNurSellIN As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckButtonUpdateNurPresupuestoFromNurSellIN As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
End Class
