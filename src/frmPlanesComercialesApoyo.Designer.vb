<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPlanesComercialesApoyo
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
        Dim StyleFormatCondition2 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPlanesComercialesApoyo))
        Dim XyDiagram1 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim ConstantLine1 As DevExpress.XtraCharts.ConstantLine = New DevExpress.XtraCharts.ConstantLine()
        Dim ConstantLine2 As DevExpress.XtraCharts.ConstantLine = New DevExpress.XtraCharts.ConstantLine()
        Dim RectangleGradientFillOptions1 As DevExpress.XtraCharts.RectangleGradientFillOptions = New DevExpress.XtraCharts.RectangleGradientFillOptions()
        Dim FullStackedBarSeriesLabel1 As DevExpress.XtraCharts.FullStackedBarSeriesLabel = New DevExpress.XtraCharts.FullStackedBarSeriesLabel()
        Dim SeriesDataSourceColorizer1 As DevExpress.XtraCharts.SeriesDataSourceColorizer = New DevExpress.XtraCharts.SeriesDataSourceColorizer()
        Dim FullStackedBarSeriesView1 As DevExpress.XtraCharts.FullStackedBarSeriesView = New DevExpress.XtraCharts.FullStackedBarSeriesView()
        Dim RectangleGradientFillOptions2 As DevExpress.XtraCharts.RectangleGradientFillOptions = New DevExpress.XtraCharts.RectangleGradientFillOptions()
        Dim ChartTitle1 As DevExpress.XtraCharts.ChartTitle = New DevExpress.XtraCharts.ChartTitle()
        Me.GridControlPlanesComercialesApoyo = New DevExpress.XtraGrid.GridControl()
        Me.TCONFIGURACIONSEGMENTOSAPOYOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_T_CONFIGURACION_SEGMENTOS_APOYO = New Pharma360.DS_T_CONFIGURACION_SEGMENTOS_APOYO()
        Me.DataGridView_planescomerciales_tabla = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCOD_SEG_QUEAPOYA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEditSegmentosQueApoyan = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.VSEGMENTOSXLINEAQueApoyanBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_V_SEGMENTOSXLINEA = New Pharma360.DS_V_SEGMENTOSXLINEA()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDES_COMPLETA_SEGMENTOQueApoya = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCOD_SEG_APOYADO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEditSegmentosApoyados = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.VSEGMENTOSXLINEAApoyadosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RepositoryItemSearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDES_COMPLETA_SEGMENTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPESO_APOYO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colUSUARIO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox14 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemPopupContainerEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit()
        Me.RepositoryItemCheckedComboBoxEdit11 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemCheckedComboBoxEdit10 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemPopupContainerEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit()
        Me.RepositoryItemCheckedComboBoxEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemCheckedComboBoxEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemGridLookUpEdit_linea = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
        Me.RepositoryItemGridLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RepositoryItemGridLookUpEdit_segmentoCompetitivo = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
        Me.RepositoryItemGridLookUpEdit2View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemGridLookUpEditColaborador = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RepositoryItemGridLookUpEdit_Poblacion = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemCheckedComboBoxEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemCheckedComboBoxEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemGridLookUpEdit_PlanComercial_segmentoCompetitivo = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RepositoryItemComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemCheckedComboBoxEditSegmentoCompetitivo = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.V_SEGMENTOSXLINEATableAdapter = New Pharma360.DS_V_SEGMENTOSXLINEATableAdapters.V_SEGMENTOSXLINEATableAdapter()
        Me.BindingPesosPorcentuales = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.btnGrabaPlanescomercialesapoyo = New System.Windows.Forms.ToolStripButton()
        Me.btnRefreshPlanesComerciales = New System.Windows.Forms.Button()
        Me.ChartControl_VentasvsProductoxValores = New DevExpress.XtraCharts.ChartControl()
        Me.VAPPPESOSCONFIGURACIONSEGMENTOSAPOYOBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO = New Pharma360.DS_V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO()
        Me.T_CONFIGURACION_SEGMENTOS_APOYOTableAdapter = New Pharma360.DS_T_CONFIGURACION_SEGMENTOS_APOYOTableAdapters.T_CONFIGURACION_SEGMENTOS_APOYOTableAdapter()
        Me.VAPPPESOSCONFIGURACIONSEGMENTOSAPOYOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYOTableAdapter = New Pharma360.DS_V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYOTableAdapters.V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYOTableAdapter()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GridControlPlanesComercialesApoyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCONFIGURACIONSEGMENTOSAPOYOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_T_CONFIGURACION_SEGMENTOS_APOYO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView_planescomerciales_tabla, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditSegmentosQueApoyan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VSEGMENTOSXLINEAQueApoyanBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_SEGMENTOSXLINEA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditSegmentosApoyados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VSEGMENTOSXLINEAApoyadosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPopupContainerEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPopupContainerEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit_linea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit_segmentoCompetitivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit2View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEditColaborador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit_Poblacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit_PlanComercial_segmentoCompetitivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEditSegmentoCompetitivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingPesosPorcentuales, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingPesosPorcentuales.SuspendLayout()
        CType(Me.ChartControl_VentasvsProductoxValores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(FullStackedBarSeriesLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(FullStackedBarSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VAPPPESOSCONFIGURACIONSEGMENTOSAPOYOBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VAPPPESOSCONFIGURACIONSEGMENTOSAPOYOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridControlPlanesComercialesApoyo
        '
        Me.GridControlPlanesComercialesApoyo.DataSource = Me.TCONFIGURACIONSEGMENTOSAPOYOBindingSource
        Me.GridControlPlanesComercialesApoyo.Location = New System.Drawing.Point(0, 29)
        Me.GridControlPlanesComercialesApoyo.MainView = Me.DataGridView_planescomerciales_tabla
        Me.GridControlPlanesComercialesApoyo.Name = "GridControlPlanesComercialesApoyo"
        Me.GridControlPlanesComercialesApoyo.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox14, Me.RepositoryItemPopupContainerEdit5, Me.RepositoryItemCheckedComboBoxEdit11, Me.RepositoryItemCheckedComboBoxEdit10, Me.RepositoryItemPopupContainerEdit1, Me.RepositoryItemCheckedComboBoxEdit1, Me.RepositoryItemCheckedComboBoxEdit2, Me.RepositoryItemGridLookUpEdit_linea, Me.RepositoryItemGridLookUpEdit_segmentoCompetitivo, Me.RepositoryItemComboBox1, Me.RepositoryItemGridLookUpEditColaborador, Me.RepositoryItemGridLookUpEdit_Poblacion, Me.RepositoryItemTextEdit1, Me.RepositoryItemTextEdit2, Me.RepositoryItemCheckedComboBoxEdit3, Me.RepositoryItemCheckedComboBoxEdit4, Me.RepositoryItemGridLookUpEdit_PlanComercial_segmentoCompetitivo, Me.RepositoryItemComboBox2, Me.RepositoryItemCheckedComboBoxEditSegmentoCompetitivo, Me.RepositoryItemTextEdit3, Me.RepositoryItemSearchLookUpEditSegmentosApoyados, Me.RepositoryItemSearchLookUpEditSegmentosQueApoyan})
        Me.GridControlPlanesComercialesApoyo.Size = New System.Drawing.Size(872, 205)
        Me.GridControlPlanesComercialesApoyo.TabIndex = 73
        Me.GridControlPlanesComercialesApoyo.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.DataGridView_planescomerciales_tabla})
        '
        'TCONFIGURACIONSEGMENTOSAPOYOBindingSource
        '
        Me.TCONFIGURACIONSEGMENTOSAPOYOBindingSource.DataMember = "T_CONFIGURACION_SEGMENTOS_APOYO"
        Me.TCONFIGURACIONSEGMENTOSAPOYOBindingSource.DataSource = Me.DS_T_CONFIGURACION_SEGMENTOS_APOYO
        '
        'DS_T_CONFIGURACION_SEGMENTOS_APOYO
        '
        Me.DS_T_CONFIGURACION_SEGMENTOS_APOYO.DataSetName = "DS_T_CONFIGURACION_SEGMENTOS_APOYO"
        Me.DS_T_CONFIGURACION_SEGMENTOS_APOYO.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridView_planescomerciales_tabla
        '
        Me.DataGridView_planescomerciales_tabla.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.DataGridView_planescomerciales_tabla.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.DataGridView_planescomerciales_tabla.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.Empty.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.DataGridView_planescomerciales_tabla.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.DataGridView_planescomerciales_tabla.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.DataGridView_planescomerciales_tabla.Appearance.EvenRow.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.EvenRow.Options.UseForeColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.DataGridView_planescomerciales_tabla.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.DataGridView_planescomerciales_tabla.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.DataGridView_planescomerciales_tabla.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.DataGridView_planescomerciales_tabla.Appearance.FilterPanel.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.FilterPanel.Options.UseForeColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.FixedLine.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.DataGridView_planescomerciales_tabla.Appearance.FocusedRow.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.FocusedRow.Options.UseForeColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.DataGridView_planescomerciales_tabla.Appearance.FooterPanel.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.FooterPanel.Options.UseForeColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupButton.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupButton.Options.UseBorderColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupButton.Options.UseForeColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupFooter.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupFooter.Options.UseForeColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupPanel.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupPanel.Options.UseFont = True
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupPanel.Options.UseForeColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupRow.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.GroupRow.Options.UseForeColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.DataGridView_planescomerciales_tabla.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.DataGridView_planescomerciales_tabla.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.HeaderPanel.Options.UseFont = True
        Me.DataGridView_planescomerciales_tabla.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.DataGridView_planescomerciales_tabla.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.HorzLine.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.DataGridView_planescomerciales_tabla.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.DataGridView_planescomerciales_tabla.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.DataGridView_planescomerciales_tabla.Appearance.OddRow.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.OddRow.Options.UseForeColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.DataGridView_planescomerciales_tabla.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.Preview.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.Preview.Options.UseForeColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.DataGridView_planescomerciales_tabla.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.DataGridView_planescomerciales_tabla.Appearance.Row.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.Row.Options.UseForeColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.DataGridView_planescomerciales_tabla.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.RowSeparator.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.DataGridView_planescomerciales_tabla.Appearance.SelectedRow.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.SelectedRow.Options.UseForeColor = True
        Me.DataGridView_planescomerciales_tabla.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridView_planescomerciales_tabla.Appearance.VertLine.Options.UseBackColor = True
        Me.DataGridView_planescomerciales_tabla.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCOD_SEG_QUEAPOYA, Me.colCOD_SEG_APOYADO, Me.colPESO_APOYO, Me.colUSUARIO})
        StyleFormatCondition1.Appearance.ForeColor = System.Drawing.Color.Red
        StyleFormatCondition1.Appearance.Options.UseForeColor = True
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Expression
        StyleFormatCondition1.Expression = "[PORCENTAJE_AJUSTADO]>1  Or [PORCENTAJE_AJUSTADO]<=0"
        StyleFormatCondition2.Appearance.BackColor = System.Drawing.Color.Aqua
        StyleFormatCondition2.Appearance.Options.UseBackColor = True
        StyleFormatCondition2.ApplyToRow = True
        StyleFormatCondition2.Condition = DevExpress.XtraGrid.FormatConditionEnum.Expression
        StyleFormatCondition2.Expression = "[PORCENTAJE_ORIGINAL] != [PORCENTAJE_AJUSTADO]"
        Me.DataGridView_planescomerciales_tabla.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1, StyleFormatCondition2})
        Me.DataGridView_planescomerciales_tabla.GridControl = Me.GridControlPlanesComercialesApoyo
        Me.DataGridView_planescomerciales_tabla.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PORCENTAJE_ORIGINAL", Nothing, "Suma={0:p}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Average, "PORCENTAJE_ORIGINAL", Nothing, "Promedio={0:p}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PORCENTAJE_AJUSTADO", Nothing, "Suma={0:p}")})
        Me.DataGridView_planescomerciales_tabla.Name = "DataGridView_planescomerciales_tabla"
        Me.DataGridView_planescomerciales_tabla.OptionsView.EnableAppearanceEvenRow = True
        Me.DataGridView_planescomerciales_tabla.OptionsView.EnableAppearanceOddRow = True
        Me.DataGridView_planescomerciales_tabla.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCOD_SEG_QUEAPOYA, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCOD_SEG_APOYADO, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colCOD_SEG_QUEAPOYA
        '
        Me.colCOD_SEG_QUEAPOYA.Caption = "Segmento competitivo que apoya"
        Me.colCOD_SEG_QUEAPOYA.ColumnEdit = Me.RepositoryItemSearchLookUpEditSegmentosQueApoyan
        Me.colCOD_SEG_QUEAPOYA.FieldName = "COD_SEG_QUEAPOYA"
        Me.colCOD_SEG_QUEAPOYA.Name = "colCOD_SEG_QUEAPOYA"
        Me.colCOD_SEG_QUEAPOYA.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Me.colCOD_SEG_QUEAPOYA.Visible = True
        Me.colCOD_SEG_QUEAPOYA.VisibleIndex = 1
        Me.colCOD_SEG_QUEAPOYA.Width = 283
        '
        'RepositoryItemSearchLookUpEditSegmentosQueApoyan
        '
        Me.RepositoryItemSearchLookUpEditSegmentosQueApoyan.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditSegmentosQueApoyan.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditSegmentosQueApoyan.DataSource = Me.VSEGMENTOSXLINEAQueApoyanBindingSource
        Me.RepositoryItemSearchLookUpEditSegmentosQueApoyan.DisplayMember = "DES_COMPLETA_SEGMENTO"
        Me.RepositoryItemSearchLookUpEditSegmentosQueApoyan.Name = "RepositoryItemSearchLookUpEditSegmentosQueApoyan"
        Me.RepositoryItemSearchLookUpEditSegmentosQueApoyan.PopupView = Me.GridView4
        Me.RepositoryItemSearchLookUpEditSegmentosQueApoyan.ValueMember = "COD_SEG"
        '
        'VSEGMENTOSXLINEAQueApoyanBindingSource
        '
        Me.VSEGMENTOSXLINEAQueApoyanBindingSource.DataMember = "V_SEGMENTOSXLINEA"
        Me.VSEGMENTOSXLINEAQueApoyanBindingSource.DataSource = Me.DS_V_SEGMENTOSXLINEA
        Me.VSEGMENTOSXLINEAQueApoyanBindingSource.Filter = "APOYO = 1"
        '
        'DS_V_SEGMENTOSXLINEA
        '
        Me.DS_V_SEGMENTOSXLINEA.DataSetName = "DS_V_SEGMENTOSXLINEA"
        Me.DS_V_SEGMENTOSXLINEA.EnforceConstraints = False
        Me.DS_V_SEGMENTOSXLINEA.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView4
        '
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDES_COMPLETA_SEGMENTOQueApoya})
        Me.GridView4.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView4.OptionsView.ShowGroupPanel = False
        '
        'colDES_COMPLETA_SEGMENTOQueApoya
        '
        Me.colDES_COMPLETA_SEGMENTOQueApoya.Caption = "Segmento competitivo que apoya"
        Me.colDES_COMPLETA_SEGMENTOQueApoya.FieldName = "DES_COMPLETA_SEGMENTO"
        Me.colDES_COMPLETA_SEGMENTOQueApoya.Name = "colDES_COMPLETA_SEGMENTOQueApoya"
        Me.colDES_COMPLETA_SEGMENTOQueApoya.Visible = True
        Me.colDES_COMPLETA_SEGMENTOQueApoya.VisibleIndex = 0
        '
        'colCOD_SEG_APOYADO
        '
        Me.colCOD_SEG_APOYADO.Caption = "Segmento competitivo apoyado"
        Me.colCOD_SEG_APOYADO.ColumnEdit = Me.RepositoryItemSearchLookUpEditSegmentosApoyados
        Me.colCOD_SEG_APOYADO.FieldName = "COD_SEG_APOYADO"
        Me.colCOD_SEG_APOYADO.Name = "colCOD_SEG_APOYADO"
        Me.colCOD_SEG_APOYADO.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Me.colCOD_SEG_APOYADO.Visible = True
        Me.colCOD_SEG_APOYADO.VisibleIndex = 0
        Me.colCOD_SEG_APOYADO.Width = 291
        '
        'RepositoryItemSearchLookUpEditSegmentosApoyados
        '
        Me.RepositoryItemSearchLookUpEditSegmentosApoyados.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditSegmentosApoyados.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditSegmentosApoyados.DataSource = Me.VSEGMENTOSXLINEAApoyadosBindingSource
        Me.RepositoryItemSearchLookUpEditSegmentosApoyados.DisplayMember = "DES_COMPLETA_SEGMENTO"
        Me.RepositoryItemSearchLookUpEditSegmentosApoyados.Name = "RepositoryItemSearchLookUpEditSegmentosApoyados"
        Me.RepositoryItemSearchLookUpEditSegmentosApoyados.PopupView = Me.RepositoryItemSearchLookUpEdit1View
        Me.RepositoryItemSearchLookUpEditSegmentosApoyados.ValueMember = "COD_SEG"
        '
        'VSEGMENTOSXLINEAApoyadosBindingSource
        '
        Me.VSEGMENTOSXLINEAApoyadosBindingSource.DataMember = "V_SEGMENTOSXLINEA"
        Me.VSEGMENTOSXLINEAApoyadosBindingSource.DataSource = Me.DS_V_SEGMENTOSXLINEA
        Me.VSEGMENTOSXLINEAApoyadosBindingSource.Filter = "APOYO = 0"
        '
        'RepositoryItemSearchLookUpEdit1View
        '
        Me.RepositoryItemSearchLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDES_COMPLETA_SEGMENTO})
        Me.RepositoryItemSearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemSearchLookUpEdit1View.Name = "RepositoryItemSearchLookUpEdit1View"
        Me.RepositoryItemSearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'colDES_COMPLETA_SEGMENTO
        '
        Me.colDES_COMPLETA_SEGMENTO.Caption = "Segmento competitivo apoyado"
        Me.colDES_COMPLETA_SEGMENTO.FieldName = "DES_COMPLETA_SEGMENTO"
        Me.colDES_COMPLETA_SEGMENTO.Name = "colDES_COMPLETA_SEGMENTO"
        Me.colDES_COMPLETA_SEGMENTO.Visible = True
        Me.colDES_COMPLETA_SEGMENTO.VisibleIndex = 0
        '
        'colPESO_APOYO
        '
        Me.colPESO_APOYO.Caption = "Peso del segmento de apoyo(%)"
        Me.colPESO_APOYO.ColumnEdit = Me.RepositoryItemTextEdit3
        Me.colPESO_APOYO.DisplayFormat.FormatString = "p2"
        Me.colPESO_APOYO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colPESO_APOYO.FieldName = "PESO_APOYO"
        Me.colPESO_APOYO.Name = "colPESO_APOYO"
        Me.colPESO_APOYO.Visible = True
        Me.colPESO_APOYO.VisibleIndex = 2
        Me.colPESO_APOYO.Width = 195
        '
        'RepositoryItemTextEdit3
        '
        Me.RepositoryItemTextEdit3.AutoHeight = False
        Me.RepositoryItemTextEdit3.DisplayFormat.FormatString = "p2"
        Me.RepositoryItemTextEdit3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.RepositoryItemTextEdit3.EditFormat.FormatString = "p2"
        Me.RepositoryItemTextEdit3.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEdit3.Mask.EditMask = "p2"
        Me.RepositoryItemTextEdit3.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit3.Name = "RepositoryItemTextEdit3"
        '
        'colUSUARIO
        '
        Me.colUSUARIO.Caption = "Usuario"
        Me.colUSUARIO.FieldName = "USUARIO"
        Me.colUSUARIO.Name = "colUSUARIO"
        Me.colUSUARIO.OptionsColumn.AllowEdit = False
        Me.colUSUARIO.Visible = True
        Me.colUSUARIO.VisibleIndex = 3
        Me.colUSUARIO.Width = 84
        '
        'RepositoryItemComboBox14
        '
        Me.RepositoryItemComboBox14.AutoHeight = False
        Me.RepositoryItemComboBox14.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox14.Name = "RepositoryItemComboBox14"
        '
        'RepositoryItemPopupContainerEdit5
        '
        Me.RepositoryItemPopupContainerEdit5.AutoHeight = False
        Me.RepositoryItemPopupContainerEdit5.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemPopupContainerEdit5.Name = "RepositoryItemPopupContainerEdit5"
        '
        'RepositoryItemCheckedComboBoxEdit11
        '
        Me.RepositoryItemCheckedComboBoxEdit11.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit11.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit11.DisplayMember = "ITEM"
        Me.RepositoryItemCheckedComboBoxEdit11.Name = "RepositoryItemCheckedComboBoxEdit11"
        Me.RepositoryItemCheckedComboBoxEdit11.ValueMember = "ITEM_COD"
        '
        'RepositoryItemCheckedComboBoxEdit10
        '
        Me.RepositoryItemCheckedComboBoxEdit10.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit10.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit10.DisplayMember = "fantasiacomercial"
        Me.RepositoryItemCheckedComboBoxEdit10.Name = "RepositoryItemCheckedComboBoxEdit10"
        Me.RepositoryItemCheckedComboBoxEdit10.ValueMember = "distribuidor"
        '
        'RepositoryItemPopupContainerEdit1
        '
        Me.RepositoryItemPopupContainerEdit1.AutoHeight = False
        Me.RepositoryItemPopupContainerEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemPopupContainerEdit1.Name = "RepositoryItemPopupContainerEdit1"
        '
        'RepositoryItemCheckedComboBoxEdit1
        '
        Me.RepositoryItemCheckedComboBoxEdit1.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit1.DisplayMember = "empleado"
        Me.RepositoryItemCheckedComboBoxEdit1.Items.AddRange(New DevExpress.XtraEditors.Controls.CheckedListBoxItem() {New DevExpress.XtraEditors.Controls.CheckedListBoxItem(Nothing)})
        Me.RepositoryItemCheckedComboBoxEdit1.Name = "RepositoryItemCheckedComboBoxEdit1"
        Me.RepositoryItemCheckedComboBoxEdit1.ValueMember = "codigo"
        '
        'RepositoryItemCheckedComboBoxEdit2
        '
        Me.RepositoryItemCheckedComboBoxEdit2.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit2.DisplayMember = "DES_COMPLETA_SEGMENTO"
        Me.RepositoryItemCheckedComboBoxEdit2.Name = "RepositoryItemCheckedComboBoxEdit2"
        Me.RepositoryItemCheckedComboBoxEdit2.ValueMember = "COD_SEG"
        '
        'RepositoryItemGridLookUpEdit_linea
        '
        Me.RepositoryItemGridLookUpEdit_linea.AutoHeight = False
        Me.RepositoryItemGridLookUpEdit_linea.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemGridLookUpEdit_linea.DisplayMember = "NOMBRE"
        Me.RepositoryItemGridLookUpEdit_linea.Name = "RepositoryItemGridLookUpEdit_linea"
        Me.RepositoryItemGridLookUpEdit_linea.PopupFilterMode = DevExpress.XtraEditors.PopupFilterMode.Contains
        Me.RepositoryItemGridLookUpEdit_linea.PopupView = Me.RepositoryItemGridLookUpEdit1View
        Me.RepositoryItemGridLookUpEdit_linea.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemGridLookUpEdit_linea.ValidateOnEnterKey = True
        Me.RepositoryItemGridLookUpEdit_linea.ValueMember = "COD_LINEA"
        '
        'RepositoryItemGridLookUpEdit1View
        '
        Me.RepositoryItemGridLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemGridLookUpEdit1View.Name = "RepositoryItemGridLookUpEdit1View"
        Me.RepositoryItemGridLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemGridLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'RepositoryItemGridLookUpEdit_segmentoCompetitivo
        '
        Me.RepositoryItemGridLookUpEdit_segmentoCompetitivo.AutoHeight = False
        Me.RepositoryItemGridLookUpEdit_segmentoCompetitivo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemGridLookUpEdit_segmentoCompetitivo.DisplayMember = "DES_COMPLETA_PRODUCTO"
        Me.RepositoryItemGridLookUpEdit_segmentoCompetitivo.Name = "RepositoryItemGridLookUpEdit_segmentoCompetitivo"
        Me.RepositoryItemGridLookUpEdit_segmentoCompetitivo.PopupFilterMode = DevExpress.XtraEditors.PopupFilterMode.Contains
        Me.RepositoryItemGridLookUpEdit_segmentoCompetitivo.PopupView = Me.RepositoryItemGridLookUpEdit2View
        Me.RepositoryItemGridLookUpEdit_segmentoCompetitivo.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemGridLookUpEdit_segmentoCompetitivo.ValidateOnEnterKey = True
        Me.RepositoryItemGridLookUpEdit_segmentoCompetitivo.ValueMember = "COD_SEG"
        '
        'RepositoryItemGridLookUpEdit2View
        '
        Me.RepositoryItemGridLookUpEdit2View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemGridLookUpEdit2View.Name = "RepositoryItemGridLookUpEdit2View"
        Me.RepositoryItemGridLookUpEdit2View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemGridLookUpEdit2View.OptionsView.ShowGroupPanel = False
        '
        'RepositoryItemComboBox1
        '
        Me.RepositoryItemComboBox1.AutoHeight = False
        Me.RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        '
        'RepositoryItemGridLookUpEditColaborador
        '
        Me.RepositoryItemGridLookUpEditColaborador.AutoHeight = False
        Me.RepositoryItemGridLookUpEditColaborador.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemGridLookUpEditColaborador.DisplayMember = "NOMBRE"
        Me.RepositoryItemGridLookUpEditColaborador.Name = "RepositoryItemGridLookUpEditColaborador"
        Me.RepositoryItemGridLookUpEditColaborador.PopupFilterMode = DevExpress.XtraEditors.PopupFilterMode.Contains
        Me.RepositoryItemGridLookUpEditColaborador.PopupView = Me.GridView1
        Me.RepositoryItemGridLookUpEditColaborador.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemGridLookUpEditColaborador.ValidateOnEnterKey = True
        Me.RepositoryItemGridLookUpEditColaborador.ValueMember = "CODIGO"
        '
        'GridView1
        '
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'RepositoryItemGridLookUpEdit_Poblacion
        '
        Me.RepositoryItemGridLookUpEdit_Poblacion.AutoHeight = False
        Me.RepositoryItemGridLookUpEdit_Poblacion.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemGridLookUpEdit_Poblacion.DisplayMember = "POBLACION"
        Me.RepositoryItemGridLookUpEdit_Poblacion.Name = "RepositoryItemGridLookUpEdit_Poblacion"
        Me.RepositoryItemGridLookUpEdit_Poblacion.PopupFilterMode = DevExpress.XtraEditors.PopupFilterMode.Contains
        Me.RepositoryItemGridLookUpEdit_Poblacion.PopupView = Me.GridView2
        Me.RepositoryItemGridLookUpEdit_Poblacion.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.RepositoryItemGridLookUpEdit_Poblacion.ValidateOnEnterKey = True
        Me.RepositoryItemGridLookUpEdit_Poblacion.ValueMember = "POBL_COD"
        '
        'GridView2
        '
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.DisplayFormat.FormatString = "p"
        Me.RepositoryItemTextEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.RepositoryItemTextEdit1.EditFormat.FormatString = "p"
        Me.RepositoryItemTextEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.DisplayFormat.FormatString = "p"
        Me.RepositoryItemTextEdit2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.RepositoryItemTextEdit2.EditFormat.FormatString = "p"
        Me.RepositoryItemTextEdit2.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'RepositoryItemCheckedComboBoxEdit3
        '
        Me.RepositoryItemCheckedComboBoxEdit3.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit3.Name = "RepositoryItemCheckedComboBoxEdit3"
        '
        'RepositoryItemCheckedComboBoxEdit4
        '
        Me.RepositoryItemCheckedComboBoxEdit4.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit4.Name = "RepositoryItemCheckedComboBoxEdit4"
        '
        'RepositoryItemGridLookUpEdit_PlanComercial_segmentoCompetitivo
        '
        Me.RepositoryItemGridLookUpEdit_PlanComercial_segmentoCompetitivo.AutoHeight = False
        Me.RepositoryItemGridLookUpEdit_PlanComercial_segmentoCompetitivo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemGridLookUpEdit_PlanComercial_segmentoCompetitivo.DataSource = Me.VSEGMENTOSXLINEAApoyadosBindingSource
        Me.RepositoryItemGridLookUpEdit_PlanComercial_segmentoCompetitivo.DisplayMember = "DES_COMPLETA_PRODUCTO"
        Me.RepositoryItemGridLookUpEdit_PlanComercial_segmentoCompetitivo.Name = "RepositoryItemGridLookUpEdit_PlanComercial_segmentoCompetitivo"
        Me.RepositoryItemGridLookUpEdit_PlanComercial_segmentoCompetitivo.PopupView = Me.GridView3
        Me.RepositoryItemGridLookUpEdit_PlanComercial_segmentoCompetitivo.ValueMember = "COD_SEG"
        '
        'GridView3
        '
        Me.GridView3.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView3.OptionsView.ShowGroupPanel = False
        '
        'RepositoryItemComboBox2
        '
        Me.RepositoryItemComboBox2.AutoHeight = False
        Me.RepositoryItemComboBox2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox2.Name = "RepositoryItemComboBox2"
        '
        'RepositoryItemCheckedComboBoxEditSegmentoCompetitivo
        '
        Me.RepositoryItemCheckedComboBoxEditSegmentoCompetitivo.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEditSegmentoCompetitivo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEditSegmentoCompetitivo.DataSource = Me.VSEGMENTOSXLINEAApoyadosBindingSource
        Me.RepositoryItemCheckedComboBoxEditSegmentoCompetitivo.DisplayMember = "DES_COMPLETA_SEGMENTO"
        Me.RepositoryItemCheckedComboBoxEditSegmentoCompetitivo.Name = "RepositoryItemCheckedComboBoxEditSegmentoCompetitivo"
        Me.RepositoryItemCheckedComboBoxEditSegmentoCompetitivo.ValueMember = "COD_SEG"
        '
        'V_SEGMENTOSXLINEATableAdapter
        '
        Me.V_SEGMENTOSXLINEATableAdapter.ClearBeforeFill = True
        '
        'BindingPesosPorcentuales
        '
        Me.BindingPesosPorcentuales.AddNewItem = Me.ToolStripButton1
        Me.BindingPesosPorcentuales.BindingSource = Me.TCONFIGURACIONSEGMENTOSAPOYOBindingSource
        Me.BindingPesosPorcentuales.CountItem = Me.ToolStripLabel1
        Me.BindingPesosPorcentuales.DeleteItem = Me.ToolStripButton2
        Me.BindingPesosPorcentuales.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingPesosPorcentuales.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BindingPesosPorcentuales.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripSeparator1, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator2, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripSeparator3, Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton7, Me.btnGrabaPlanescomercialesapoyo})
        Me.BindingPesosPorcentuales.Location = New System.Drawing.Point(-2, 1)
        Me.BindingPesosPorcentuales.MoveFirstItem = Me.ToolStripButton3
        Me.BindingPesosPorcentuales.MoveLastItem = Me.ToolStripButton6
        Me.BindingPesosPorcentuales.MoveNextItem = Me.ToolStripButton5
        Me.BindingPesosPorcentuales.MovePreviousItem = Me.ToolStripButton4
        Me.BindingPesosPorcentuales.Name = "BindingPesosPorcentuales"
        Me.BindingPesosPorcentuales.PositionItem = Me.ToolStripTextBox1
        Me.BindingPesosPorcentuales.Size = New System.Drawing.Size(310, 27)
        Me.BindingPesosPorcentuales.TabIndex = 76
        Me.BindingPesosPorcentuales.Text = "BindingNavigator1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton1.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton1.Text = "Add new"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(37, 24)
        Me.ToolStripLabel1.Text = "de {0}"
        Me.ToolStripLabel1.ToolTipText = "Total number of items"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton2.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton2.Text = "Delete"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton3.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton3.Text = "Move first"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton4.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton4.Text = "Move previous"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "Position"
        Me.ToolStripTextBox1.AutoSize = False
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.ToolTipText = "Current position"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton5.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton5.Text = "Move next"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton6.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton6.Text = "Move last"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(23, 24)
        Me.ToolStripButton7.Text = "ToolStripButton1"
        '
        'btnGrabaPlanescomercialesapoyo
        '
        Me.btnGrabaPlanescomercialesapoyo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGrabaPlanescomercialesapoyo.Image = CType(resources.GetObject("btnGrabaPlanescomercialesapoyo.Image"), System.Drawing.Image)
        Me.btnGrabaPlanescomercialesapoyo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGrabaPlanescomercialesapoyo.Name = "btnGrabaPlanescomercialesapoyo"
        Me.btnGrabaPlanescomercialesapoyo.Size = New System.Drawing.Size(24, 24)
        Me.btnGrabaPlanescomercialesapoyo.Text = "Grabar Información"
        '
        'btnRefreshPlanesComerciales
        '
        Me.btnRefreshPlanesComerciales.Image = CType(resources.GetObject("btnRefreshPlanesComerciales.Image"), System.Drawing.Image)
        Me.btnRefreshPlanesComerciales.Location = New System.Drawing.Point(313, -2)
        Me.btnRefreshPlanesComerciales.Name = "btnRefreshPlanesComerciales"
        Me.btnRefreshPlanesComerciales.Size = New System.Drawing.Size(37, 30)
        Me.btnRefreshPlanesComerciales.TabIndex = 77
        Me.btnRefreshPlanesComerciales.UseVisualStyleBackColor = True
        '
        'ChartControl_VentasvsProductoxValores
        '
        Me.ChartControl_VentasvsProductoxValores.AppearanceNameSerializable = "Chameleon"
        Me.ChartControl_VentasvsProductoxValores.BackColor = System.Drawing.Color.Beige
        Me.ChartControl_VentasvsProductoxValores.DataSource = Me.VAPPPESOSCONFIGURACIONSEGMENTOSAPOYOBindingSource1
        '
        'XyDiagram1
        '
        XyDiagram1.AxisX.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        XyDiagram1.AxisX.GridLines.Visible = True
        XyDiagram1.AxisX.Label.EnableAntialiasing = DevExpress.Utils.DefaultBoolean.[True]
        XyDiagram1.AxisX.Label.Font = New System.Drawing.Font("Tahoma", 7.0!)
        XyDiagram1.AxisX.Label.Staggered = True
        XyDiagram1.AxisX.Reverse = True
        XyDiagram1.AxisX.Tickmarks.CrossAxis = True
        XyDiagram1.AxisX.Tickmarks.Length = 9
        XyDiagram1.AxisX.Title.Font = New System.Drawing.Font("Tahoma", 8.0!)
        XyDiagram1.AxisX.Title.Text = "Segmentos apoyados"
        XyDiagram1.AxisX.Title.Visibility = DevExpress.Utils.DefaultBoolean.[True]
        XyDiagram1.AxisX.Visibility = DevExpress.Utils.DefaultBoolean.[True]
        XyDiagram1.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram1.AxisY.Color = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        ConstantLine1.AxisValueSerializable = "0.75"
        ConstantLine1.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        ConstantLine1.LineStyle.DashStyle = DevExpress.XtraCharts.DashStyle.DashDotDot
        ConstantLine1.LineStyle.Thickness = 4
        ConstantLine1.Name = "Umbral 75%"
        ConstantLine1.Title.Alignment = DevExpress.XtraCharts.ConstantLineTitleAlignment.Far
        ConstantLine1.Title.EnableAntialiasing = DevExpress.Utils.DefaultBoolean.[True]
        ConstantLine2.AxisValueSerializable = "1"
        ConstantLine2.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ConstantLine2.LineStyle.DashStyle = DevExpress.XtraCharts.DashStyle.Solid
        ConstantLine2.LineStyle.Thickness = 2
        ConstantLine2.Name = "Máximo valor"
        ConstantLine2.Title.EnableAntialiasing = DevExpress.Utils.DefaultBoolean.[True]
        XyDiagram1.AxisY.ConstantLines.AddRange(New DevExpress.XtraCharts.ConstantLine() {ConstantLine1, ConstantLine2})
        XyDiagram1.AxisY.Interlaced = True
        XyDiagram1.AxisY.Label.Font = New System.Drawing.Font("Tahoma", 7.0!)
        XyDiagram1.AxisY.Label.TextPattern = "{V:P0}"
        XyDiagram1.AxisY.VisibleInPanesSerializable = "-1"
        XyDiagram1.AxisY.VisualRange.Auto = False
        XyDiagram1.AxisY.VisualRange.MaxValueSerializable = "1"
        XyDiagram1.AxisY.VisualRange.MinValueSerializable = "0"
        XyDiagram1.DefaultPane.EnableAxisXScrolling = DevExpress.Utils.DefaultBoolean.[True]
        XyDiagram1.DefaultPane.EnableAxisXZooming = DevExpress.Utils.DefaultBoolean.[True]
        XyDiagram1.DefaultPane.ScrollBarOptions.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        XyDiagram1.DefaultPane.ScrollBarOptions.BarColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        XyDiagram1.DefaultPane.ScrollBarOptions.BarThickness = 5
        XyDiagram1.DefaultPane.ScrollBarOptions.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        XyDiagram1.DefaultPane.StackedBarTotalLabel.TextColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(125, Byte), Integer))
        XyDiagram1.EnableAxisXScrolling = True
        XyDiagram1.EnableAxisXZooming = True
        XyDiagram1.LabelsResolveOverlappingMinIndent = 1
        Me.ChartControl_VentasvsProductoxValores.Diagram = XyDiagram1
        Me.ChartControl_VentasvsProductoxValores.EmptyChartText.Text = "No hay Datos"
        Me.ChartControl_VentasvsProductoxValores.FillStyle.FillMode = DevExpress.XtraCharts.FillMode.Gradient
        RectangleGradientFillOptions1.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        RectangleGradientFillOptions1.GradientMode = DevExpress.XtraCharts.RectangleGradientMode.BottomToTop
        Me.ChartControl_VentasvsProductoxValores.FillStyle.Options = RectangleGradientFillOptions1
        Me.ChartControl_VentasvsProductoxValores.Legend.AlignmentHorizontal = DevExpress.XtraCharts.LegendAlignmentHorizontal.Left
        Me.ChartControl_VentasvsProductoxValores.Legend.EquallySpacedItems = False
        Me.ChartControl_VentasvsProductoxValores.Legend.Name = "Default Legend"
        Me.ChartControl_VentasvsProductoxValores.Legend.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        Me.ChartControl_VentasvsProductoxValores.Location = New System.Drawing.Point(0, 240)
        Me.ChartControl_VentasvsProductoxValores.Name = "ChartControl_VentasvsProductoxValores"
        Me.ChartControl_VentasvsProductoxValores.PaletteBaseColorNumber = 1
        Me.ChartControl_VentasvsProductoxValores.PaletteName = "Metro"
        Me.ChartControl_VentasvsProductoxValores.SeriesDataMember = "DESC_SEG_QUEAPOYA"
        Me.ChartControl_VentasvsProductoxValores.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.ChartControl_VentasvsProductoxValores.SeriesSorting = DevExpress.XtraCharts.SortingMode.Ascending
        Me.ChartControl_VentasvsProductoxValores.SeriesTemplate.ArgumentDataMember = "DESC_SEG_APOYADO"
        Me.ChartControl_VentasvsProductoxValores.SeriesTemplate.ColorDataMember = "COD_SEG_QUEAPOYA"
        Me.ChartControl_VentasvsProductoxValores.SeriesTemplate.DataSorted = True
        Me.ChartControl_VentasvsProductoxValores.SeriesTemplate.DateTimeSummaryOptions.SummaryFunction = "SUM([PESO_LINEA_APOYO])"
        FullStackedBarSeriesLabel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        FullStackedBarSeriesLabel1.Border.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        FullStackedBarSeriesLabel1.EnableAntialiasing = DevExpress.Utils.DefaultBoolean.[True]
        FullStackedBarSeriesLabel1.FillStyle.FillMode = DevExpress.XtraCharts.FillMode.Empty
        FullStackedBarSeriesLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FullStackedBarSeriesLabel1.LineVisibility = DevExpress.Utils.DefaultBoolean.[False]
        FullStackedBarSeriesLabel1.ResolveOverlappingMode = DevExpress.XtraCharts.ResolveOverlappingMode.HideOverlapped
        FullStackedBarSeriesLabel1.Shadow.Color = System.Drawing.Color.Transparent
        FullStackedBarSeriesLabel1.TextColor = System.Drawing.Color.Black
        FullStackedBarSeriesLabel1.TextPattern = "{S} apoya con {VP:P0} a {A}."
        Me.ChartControl_VentasvsProductoxValores.SeriesTemplate.Label = FullStackedBarSeriesLabel1
        Me.ChartControl_VentasvsProductoxValores.SeriesTemplate.LabelsVisibility = DevExpress.Utils.DefaultBoolean.[True]
        Me.ChartControl_VentasvsProductoxValores.SeriesTemplate.LegendName = "Default Legend"
        Me.ChartControl_VentasvsProductoxValores.SeriesTemplate.NumericSummaryOptions.SummaryFunction = "SUM([PESO_LINEA_APOYO])"
        Me.ChartControl_VentasvsProductoxValores.SeriesTemplate.QualitativeSummaryOptions.SummaryFunction = "SUM([PESO_LINEA_APOYO])"
        Me.ChartControl_VentasvsProductoxValores.SeriesTemplate.SeriesColorizer = SeriesDataSourceColorizer1
        Me.ChartControl_VentasvsProductoxValores.SeriesTemplate.SeriesDataMember = "DESC_SEG_QUEAPOYA"
        Me.ChartControl_VentasvsProductoxValores.SeriesTemplate.SeriesPointsSorting = DevExpress.XtraCharts.SortingMode.Ascending
        Me.ChartControl_VentasvsProductoxValores.SeriesTemplate.SeriesPointsSortingKey = DevExpress.XtraCharts.SeriesPointKey.Value_1
        Me.ChartControl_VentasvsProductoxValores.SeriesTemplate.ToolTipEnabled = DevExpress.Utils.DefaultBoolean.[True]
        Me.ChartControl_VentasvsProductoxValores.SeriesTemplate.ToolTipPointPattern = "{S} con {VP:P0}"
        Me.ChartControl_VentasvsProductoxValores.SeriesTemplate.ToolTipSeriesPattern = "{S} con {VP:P0}"
        FullStackedBarSeriesView1.BarWidth = 0.8R
        FullStackedBarSeriesView1.Border.Color = System.Drawing.Color.Black
        FullStackedBarSeriesView1.Color = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(189, Byte), Integer))
        FullStackedBarSeriesView1.ColorEach = True
        FullStackedBarSeriesView1.FillStyle.FillMode = DevExpress.XtraCharts.FillMode.Gradient
        RectangleGradientFillOptions2.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        RectangleGradientFillOptions2.GradientMode = DevExpress.XtraCharts.RectangleGradientMode.BottomToTop
        FullStackedBarSeriesView1.FillStyle.Options = RectangleGradientFillOptions2
        FullStackedBarSeriesView1.Shadow.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        FullStackedBarSeriesView1.Shadow.Size = 1
        FullStackedBarSeriesView1.Shadow.Visible = True
        FullStackedBarSeriesView1.Transparency = CType(4, Byte)
        Me.ChartControl_VentasvsProductoxValores.SeriesTemplate.View = FullStackedBarSeriesView1
        Me.ChartControl_VentasvsProductoxValores.Size = New System.Drawing.Size(1278, 523)
        Me.ChartControl_VentasvsProductoxValores.TabIndex = 88
        ChartTitle1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        ChartTitle1.Indent = 0
        ChartTitle1.Text = "Aporte de pesos Segmentos de Apoyo"
        ChartTitle1.TextColor = System.Drawing.Color.Green
        ChartTitle1.Visibility = DevExpress.Utils.DefaultBoolean.[True]
        Me.ChartControl_VentasvsProductoxValores.Titles.AddRange(New DevExpress.XtraCharts.ChartTitle() {ChartTitle1})
        '
        'VAPPPESOSCONFIGURACIONSEGMENTOSAPOYOBindingSource1
        '
        Me.VAPPPESOSCONFIGURACIONSEGMENTOSAPOYOBindingSource1.DataMember = "V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO"
        Me.VAPPPESOSCONFIGURACIONSEGMENTOSAPOYOBindingSource1.DataSource = Me.DS_V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO
        '
        'DS_V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO
        '
        Me.DS_V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO.DataSetName = "DS_V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO"
        Me.DS_V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO.EnforceConstraints = False
        Me.DS_V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'T_CONFIGURACION_SEGMENTOS_APOYOTableAdapter
        '
        Me.T_CONFIGURACION_SEGMENTOS_APOYOTableAdapter.ClearBeforeFill = True
        '
        'VAPPPESOSCONFIGURACIONSEGMENTOSAPOYOBindingSource
        '
        Me.VAPPPESOSCONFIGURACIONSEGMENTOSAPOYOBindingSource.DataMember = "V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO"
        '
        'V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYOTableAdapter
        '
        Me.V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYOTableAdapter.ClearBeforeFill = True
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.GhostWhite
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl1.Appearance.Options.UseBackColor = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(878, 38)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(394, 182)
        Me.LabelControl1.TabIndex = 89
        Me.LabelControl1.Text = resources.GetString("LabelControl1.Text")
        '
        'frmPlanesComercialesApoyo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1284, 762)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.ChartControl_VentasvsProductoxValores)
        Me.Controls.Add(Me.btnRefreshPlanesComerciales)
        Me.Controls.Add(Me.BindingPesosPorcentuales)
        Me.Controls.Add(Me.GridControlPlanesComercialesApoyo)
        Me.MaximizeBox = False
        Me.Name = "frmPlanesComercialesApoyo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Definición de planes comerciales de apoyo"
        CType(Me.GridControlPlanesComercialesApoyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCONFIGURACIONSEGMENTOSAPOYOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_T_CONFIGURACION_SEGMENTOS_APOYO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView_planescomerciales_tabla, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditSegmentosQueApoyan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VSEGMENTOSXLINEAQueApoyanBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_V_SEGMENTOSXLINEA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditSegmentosApoyados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VSEGMENTOSXLINEAApoyadosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPopupContainerEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPopupContainerEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEdit_linea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEdit_segmentoCompetitivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEdit2View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEditColaborador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEdit_Poblacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEdit_PlanComercial_segmentoCompetitivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEditSegmentoCompetitivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingPesosPorcentuales, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingPesosPorcentuales.ResumeLayout(False)
        Me.BindingPesosPorcentuales.PerformLayout()
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(FullStackedBarSeriesLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(FullStackedBarSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl_VentasvsProductoxValores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VAPPPESOSCONFIGURACIONSEGMENTOSAPOYOBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VAPPPESOSCONFIGURACIONSEGMENTOSAPOYOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GridControlPlanesComercialesApoyo As DevExpress.XtraGrid.GridControl
    Friend WithEvents DataGridView_planescomerciales_tabla As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemGridLookUpEdit_linea As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Friend WithEvents RepositoryItemGridLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemGridLookUpEdit_segmentoCompetitivo As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Friend WithEvents RepositoryItemGridLookUpEdit2View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemGridLookUpEditColaborador As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemGridLookUpEdit_Poblacion As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemComboBox14 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemPopupContainerEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit11 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit10 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemPopupContainerEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents TCONFIGURACIONSEGMENTOSAPOYOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colCOD_SEG_QUEAPOYA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckedComboBoxEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents colCOD_SEG_APOYADO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUSUARIO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemGridLookUpEdit_PlanComercial_segmentoCompetitivo As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemCheckedComboBoxEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents DS_V_SEGMENTOSXLINEA As Pharma360.DS_V_SEGMENTOSXLINEA
    Friend WithEvents VSEGMENTOSXLINEAApoyadosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_SEGMENTOSXLINEATableAdapter As Pharma360.DS_V_SEGMENTOSXLINEATableAdapters.V_SEGMENTOSXLINEATableAdapter
    Friend WithEvents BindingPesosPorcentuales As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnGrabaPlanescomercialesapoyo As System.Windows.Forms.ToolStripButton
    Friend WithEvents RepositoryItemCheckedComboBoxEditSegmentoCompetitivo As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemComboBox2 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents btnRefreshPlanesComerciales As System.Windows.Forms.Button
    Friend WithEvents ChartControl_VentasvsProductoxValores As DevExpress.XtraCharts.ChartControl
    Friend WithEvents VAPPPESOSCONFIGURACIONSEGMENTOSAPOYOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colPESO_APOYO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents T_CONFIGURACION_SEGMENTOS_APOYOTableAdapter As Pharma360.DS_T_CONFIGURACION_SEGMENTOS_APOYOTableAdapters.T_CONFIGURACION_SEGMENTOS_APOYOTableAdapter
    Friend WithEvents DS_T_CONFIGURACION_SEGMENTOS_APOYO As Pharma360.DS_T_CONFIGURACION_SEGMENTOS_APOYO
    Friend WithEvents DS_V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO As Pharma360.DS_V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO
    Friend WithEvents VAPPPESOSCONFIGURACIONSEGMENTOSAPOYOBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYOTableAdapter As Pharma360.DS_V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYOTableAdapters.V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYOTableAdapter
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents VSEGMENTOSXLINEAQueApoyanBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RepositoryItemSearchLookUpEditSegmentosQueApoyan As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colDES_COMPLETA_SEGMENTOQueApoya As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSearchLookUpEditSegmentosApoyados As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colDES_COMPLETA_SEGMENTO As DevExpress.XtraGrid.Columns.GridColumn
End Class
