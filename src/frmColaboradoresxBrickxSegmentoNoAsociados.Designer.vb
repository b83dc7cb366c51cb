<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmColaboradoresxBrickxSegmentoNoAsociados
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmColaboradoresxBrickxSegmentoNoAsociados))
        Me.colasociado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl_AsociacionesdeBricksxRep = New DevExpress.XtraGrid.GridControl()
        Me.SP_GetBricksAsociadosyNoAsociadosxColaboradorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_SP_GetBricksAsociadosyNoAsociadosxColaborador = New Pharma360.DS_SP_GetBricksAsociadosyNoAsociadosxColaborador()
        Me.GridViewAsociacionesdeBricksxRep = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colanio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_sup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_colab = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_brick = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_linea = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSegmento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltipovisita = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcolaborador = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsupervisor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprovincia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colciudad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colbrick = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckedComboBoxEdit_V_LINEA = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.Label_TituloGridenForm = New System.Windows.Forms.Label()
        Me.btnimpAsociacionesyNABricks = New DevExpress.XtraEditors.CheckButton()
        Me.btnRefrescar = New System.Windows.Forms.Button()
        Me.SP_GetBricksNoAsociadosxProvinciaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_SP_GetBricksNoAsociadosxProvincia = New Pharma360.DS_SP_GetBricksNoAsociadosxProvincia()
        Me.SP_GetBricksNoAsociadosxProvinciaTableAdapter = New Pharma360.DS_SP_GetBricksNoAsociadosxProvinciaTableAdapters.SP_GetBricksNoAsociadosxProvinciaTableAdapter()
        Me.SP_GetBricksAsociadosyNoAsociadosxColaboradorTableAdapter = New Pharma360.DS_SP_GetBricksAsociadosyNoAsociadosxColaboradorTableAdapters.SP_GetBricksAsociadosyNoAsociadosxColaboradorTableAdapter()
        Me.prn_ImpresionInformes = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink_AsociacionesdeBricksxRep = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.GridControl_AsociacionesdeBricksxRep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SP_GetBricksAsociadosyNoAsociadosxColaboradorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_SP_GetBricksAsociadosyNoAsociadosxColaborador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewAsociacionesdeBricksxRep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit_V_LINEA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SP_GetBricksNoAsociadosxProvinciaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_SP_GetBricksNoAsociadosxProvincia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.prn_ImpresionInformes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintableComponentLink_AsociacionesdeBricksxRep.ImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colasociado
        '
        Me.colasociado.Caption = "Asignado?"
        Me.colasociado.FieldName = "asociado"
        Me.colasociado.Name = "colasociado"
        Me.colasociado.OptionsColumn.ReadOnly = True
        Me.colasociado.Visible = True
        Me.colasociado.VisibleIndex = 5
        Me.colasociado.Width = 121
        '
        'GridControl_AsociacionesdeBricksxRep
        '
        Me.GridControl_AsociacionesdeBricksxRep.DataSource = Me.SP_GetBricksAsociadosyNoAsociadosxColaboradorBindingSource
        Me.GridControl_AsociacionesdeBricksxRep.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl_AsociacionesdeBricksxRep.Location = New System.Drawing.Point(0, 0)
        Me.GridControl_AsociacionesdeBricksxRep.MainView = Me.GridViewAsociacionesdeBricksxRep
        Me.GridControl_AsociacionesdeBricksxRep.Name = "GridControl_AsociacionesdeBricksxRep"
        Me.GridControl_AsociacionesdeBricksxRep.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckedComboBoxEdit_V_LINEA})
        Me.GridControl_AsociacionesdeBricksxRep.Size = New System.Drawing.Size(1278, 766)
        Me.GridControl_AsociacionesdeBricksxRep.TabIndex = 1
        Me.GridControl_AsociacionesdeBricksxRep.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewAsociacionesdeBricksxRep})
        '
        'SP_GetBricksAsociadosyNoAsociadosxColaboradorBindingSource
        '
        Me.SP_GetBricksAsociadosyNoAsociadosxColaboradorBindingSource.DataMember = "SP_GetBricksAsociadosyNoAsociadosxColaborador"
        Me.SP_GetBricksAsociadosyNoAsociadosxColaboradorBindingSource.DataSource = Me.DS_SP_GetBricksAsociadosyNoAsociadosxColaborador
        '
        'DS_SP_GetBricksAsociadosyNoAsociadosxColaborador
        '
        Me.DS_SP_GetBricksAsociadosyNoAsociadosxColaborador.DataSetName = "DS_SP_GetBricksAsociadosyNoAsociadosxColaborador"
        Me.DS_SP_GetBricksAsociadosyNoAsociadosxColaborador.EnforceConstraints = False
        Me.DS_SP_GetBricksAsociadosyNoAsociadosxColaborador.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridViewAsociacionesdeBricksxRep
        '
        Me.GridViewAsociacionesdeBricksxRep.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsociacionesdeBricksxRep.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewAsociacionesdeBricksxRep.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsociacionesdeBricksxRep.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridViewAsociacionesdeBricksxRep.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewAsociacionesdeBricksxRep.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridViewAsociacionesdeBricksxRep.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewAsociacionesdeBricksxRep.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridViewAsociacionesdeBricksxRep.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewAsociacionesdeBricksxRep.Appearance.Empty.Options.UseBackColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsociacionesdeBricksxRep.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridViewAsociacionesdeBricksxRep.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewAsociacionesdeBricksxRep.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewAsociacionesdeBricksxRep.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsociacionesdeBricksxRep.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridViewAsociacionesdeBricksxRep.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsociacionesdeBricksxRep.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewAsociacionesdeBricksxRep.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewAsociacionesdeBricksxRep.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GridViewAsociacionesdeBricksxRep.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsociacionesdeBricksxRep.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewAsociacionesdeBricksxRep.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewAsociacionesdeBricksxRep.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.GridViewAsociacionesdeBricksxRep.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewAsociacionesdeBricksxRep.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.GridViewAsociacionesdeBricksxRep.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewAsociacionesdeBricksxRep.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsociacionesdeBricksxRep.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsociacionesdeBricksxRep.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewAsociacionesdeBricksxRep.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsociacionesdeBricksxRep.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsociacionesdeBricksxRep.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewAsociacionesdeBricksxRep.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridViewAsociacionesdeBricksxRep.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridViewAsociacionesdeBricksxRep.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridViewAsociacionesdeBricksxRep.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.GridViewAsociacionesdeBricksxRep.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridViewAsociacionesdeBricksxRep.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewAsociacionesdeBricksxRep.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewAsociacionesdeBricksxRep.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.GroupPanel.Options.UseFont = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewAsociacionesdeBricksxRep.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridViewAsociacionesdeBricksxRep.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsociacionesdeBricksxRep.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsociacionesdeBricksxRep.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewAsociacionesdeBricksxRep.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewAsociacionesdeBricksxRep.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridViewAsociacionesdeBricksxRep.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsociacionesdeBricksxRep.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsociacionesdeBricksxRep.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridViewAsociacionesdeBricksxRep.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridViewAsociacionesdeBricksxRep.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewAsociacionesdeBricksxRep.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridViewAsociacionesdeBricksxRep.Appearance.OddRow.Options.UseBackColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.OddRow.Options.UseForeColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridViewAsociacionesdeBricksxRep.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridViewAsociacionesdeBricksxRep.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewAsociacionesdeBricksxRep.Appearance.Preview.Options.UseBackColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.Preview.Options.UseForeColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridViewAsociacionesdeBricksxRep.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridViewAsociacionesdeBricksxRep.Appearance.Row.Options.UseBackColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.Row.Options.UseForeColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridViewAsociacionesdeBricksxRep.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewAsociacionesdeBricksxRep.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.GridViewAsociacionesdeBricksxRep.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewAsociacionesdeBricksxRep.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewAsociacionesdeBricksxRep.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAsociacionesdeBricksxRep.Appearance.VertLine.Options.UseBackColor = True
        Me.GridViewAsociacionesdeBricksxRep.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colanio, Me.colmes, Me.colcod_sup, Me.colcod_colab, Me.colcod_brick, Me.colcod_linea, Me.colSegmento, Me.coltipovisita, Me.colcolaborador, Me.colsupervisor, Me.colprovincia, Me.colciudad, Me.colbrick, Me.colasociado})
        StyleFormatCondition1.Appearance.ForeColor = System.Drawing.Color.Red
        StyleFormatCondition1.Appearance.Options.UseForeColor = True
        StyleFormatCondition1.Column = Me.colasociado
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Expression
        StyleFormatCondition1.Expression = "[asociado] ==" + Global.Microsoft.VisualBasic.ChrW(39) + "no asociado" + Global.Microsoft.VisualBasic.ChrW(39)
        Me.GridViewAsociacionesdeBricksxRep.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1})
        Me.GridViewAsociacionesdeBricksxRep.GridControl = Me.GridControl_AsociacionesdeBricksxRep
        Me.GridViewAsociacionesdeBricksxRep.GroupCount = 4
        Me.GridViewAsociacionesdeBricksxRep.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "asociado", Me.colasociado, "")})
        Me.GridViewAsociacionesdeBricksxRep.Name = "GridViewAsociacionesdeBricksxRep"
        Me.GridViewAsociacionesdeBricksxRep.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewAsociacionesdeBricksxRep.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewAsociacionesdeBricksxRep.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.ShowAlways
        Me.GridViewAsociacionesdeBricksxRep.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colcolaborador, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colanio, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colmes, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colprovincia, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colbrick, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colciudad, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colanio
        '
        Me.colanio.Caption = "Año"
        Me.colanio.FieldName = "anio"
        Me.colanio.Name = "colanio"
        Me.colanio.OptionsColumn.ReadOnly = True
        '
        'colmes
        '
        Me.colmes.Caption = "Mes"
        Me.colmes.FieldName = "mes"
        Me.colmes.Name = "colmes"
        Me.colmes.OptionsColumn.ReadOnly = True
        '
        'colcod_sup
        '
        Me.colcod_sup.FieldName = "cod_sup"
        Me.colcod_sup.Name = "colcod_sup"
        Me.colcod_sup.OptionsColumn.ReadOnly = True
        Me.colcod_sup.Width = 77
        '
        'colcod_colab
        '
        Me.colcod_colab.FieldName = "cod_colab"
        Me.colcod_colab.Name = "colcod_colab"
        Me.colcod_colab.OptionsColumn.ReadOnly = True
        '
        'colcod_brick
        '
        Me.colcod_brick.Caption = "Código bloque territorial"
        Me.colcod_brick.FieldName = "cod_brick"
        Me.colcod_brick.Name = "colcod_brick"
        Me.colcod_brick.OptionsColumn.ReadOnly = True
        Me.colcod_brick.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colcod_brick.Visible = True
        Me.colcod_brick.VisibleIndex = 2
        Me.colcod_brick.Width = 155
        '
        'colcod_linea
        '
        Me.colcod_linea.Caption = "Cod Línea"
        Me.colcod_linea.FieldName = "cod_linea"
        Me.colcod_linea.Name = "colcod_linea"
        Me.colcod_linea.OptionsColumn.ReadOnly = True
        '
        'colSegmento
        '
        Me.colSegmento.Caption = "Segmento"
        Me.colSegmento.FieldName = "segmento"
        Me.colSegmento.Name = "colSegmento"
        Me.colSegmento.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colSegmento.Visible = True
        Me.colSegmento.VisibleIndex = 1
        Me.colSegmento.Width = 252
        '
        'coltipovisita
        '
        Me.coltipovisita.Caption = "Tipo Visita"
        Me.coltipovisita.FieldName = "tipovisita"
        Me.coltipovisita.Name = "coltipovisita"
        Me.coltipovisita.OptionsColumn.ReadOnly = True
        Me.coltipovisita.Visible = True
        Me.coltipovisita.VisibleIndex = 4
        Me.coltipovisita.Width = 105
        '
        'colcolaborador
        '
        Me.colcolaborador.Caption = "Colaborador"
        Me.colcolaborador.FieldName = "colaborador"
        Me.colcolaborador.Name = "colcolaborador"
        Me.colcolaborador.OptionsColumn.ReadOnly = True
        Me.colcolaborador.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colcolaborador.Width = 198
        '
        'colsupervisor
        '
        Me.colsupervisor.Caption = "Supervisor"
        Me.colsupervisor.FieldName = "supervisor"
        Me.colsupervisor.Name = "colsupervisor"
        Me.colsupervisor.OptionsColumn.ReadOnly = True
        Me.colsupervisor.Width = 196
        '
        'colprovincia
        '
        Me.colprovincia.Caption = "Provincia"
        Me.colprovincia.FieldName = "provincia"
        Me.colprovincia.Name = "colprovincia"
        Me.colprovincia.OptionsColumn.ReadOnly = True
        Me.colprovincia.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        '
        'colciudad
        '
        Me.colciudad.Caption = "Ciudad"
        Me.colciudad.FieldName = "ciudad"
        Me.colciudad.Name = "colciudad"
        Me.colciudad.OptionsColumn.ReadOnly = True
        Me.colciudad.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colciudad.Visible = True
        Me.colciudad.VisibleIndex = 0
        Me.colciudad.Width = 249
        '
        'colbrick
        '
        Me.colbrick.Caption = "Bloque territorial"
        Me.colbrick.FieldName = "brick"
        Me.colbrick.Name = "colbrick"
        Me.colbrick.OptionsColumn.ReadOnly = True
        Me.colbrick.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colbrick.Visible = True
        Me.colbrick.VisibleIndex = 3
        Me.colbrick.Width = 384
        '
        'RepositoryItemCheckedComboBoxEdit_V_LINEA
        '
        Me.RepositoryItemCheckedComboBoxEdit_V_LINEA.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit_V_LINEA.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit_V_LINEA.DisplayMember = "NOMBRE"
        Me.RepositoryItemCheckedComboBoxEdit_V_LINEA.Name = "RepositoryItemCheckedComboBoxEdit_V_LINEA"
        Me.RepositoryItemCheckedComboBoxEdit_V_LINEA.ValueMember = "COD_LINEA"
        '
        'Label_TituloGridenForm
        '
        Me.Label_TituloGridenForm.AutoSize = True
        Me.Label_TituloGridenForm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TituloGridenForm.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label_TituloGridenForm.Location = New System.Drawing.Point(527, 9)
        Me.Label_TituloGridenForm.Name = "Label_TituloGridenForm"
        Me.Label_TituloGridenForm.Size = New System.Drawing.Size(153, 15)
        Me.Label_TituloGridenForm.TabIndex = 59
        Me.Label_TituloGridenForm.Text = "<llenado desde script>"
        '
        'btnimpAsociacionesyNABricks
        '
        Me.btnimpAsociacionesyNABricks.ImageOptions.Image = My.Resources.printer_7272
        Me.btnimpAsociacionesyNABricks.Location = New System.Drawing.Point(1057, 12)
        Me.btnimpAsociacionesyNABricks.Name = "btnimpAsociacionesyNABricks"
        Me.btnimpAsociacionesyNABricks.Size = New System.Drawing.Size(85, 66)
        Me.btnimpAsociacionesyNABricks.TabIndex = 62
        '
        'btnRefrescar
        '
        Me.btnRefrescar.Image = My.Resources.refreshicon
        Me.btnRefrescar.Location = New System.Drawing.Point(857, 51)
        Me.btnRefrescar.Name = "btnRefrescar"
        Me.btnRefrescar.Size = New System.Drawing.Size(33, 29)
        Me.btnRefrescar.TabIndex = 61
        Me.btnRefrescar.UseVisualStyleBackColor = True
        '
        'SP_GetBricksNoAsociadosxProvinciaBindingSource
        '
        Me.SP_GetBricksNoAsociadosxProvinciaBindingSource.DataMember = "SP_GetBricksNoAsociadosxProvincia"
        Me.SP_GetBricksNoAsociadosxProvinciaBindingSource.DataSource = Me.DS_SP_GetBricksNoAsociadosxProvincia
        '
        'DS_SP_GetBricksNoAsociadosxProvincia
        '
        Me.DS_SP_GetBricksNoAsociadosxProvincia.DataSetName = "DS_SP_GetBricksNoAsociadosxProvincia"
        Me.DS_SP_GetBricksNoAsociadosxProvincia.EnforceConstraints = False
        Me.DS_SP_GetBricksNoAsociadosxProvincia.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SP_GetBricksNoAsociadosxProvinciaTableAdapter
        '
        Me.SP_GetBricksNoAsociadosxProvinciaTableAdapter.ClearBeforeFill = True
        '
        'SP_GetBricksAsociadosyNoAsociadosxColaboradorTableAdapter
        '
        Me.SP_GetBricksAsociadosyNoAsociadosxColaboradorTableAdapter.ClearBeforeFill = True
        '
        'prn_ImpresionInformes
        '
        Me.prn_ImpresionInformes.Links.AddRange(New Object() {Me.PrintableComponentLink_AsociacionesdeBricksxRep})
        '
        'PrintableComponentLink_AsociacionesdeBricksxRep
        '
        Me.PrintableComponentLink_AsociacionesdeBricksxRep.Component = Me.GridControl_AsociacionesdeBricksxRep
        Me.PrintableComponentLink_AsociacionesdeBricksxRep.ImageCollection.ImageStream = CType(resources.GetObject("PrintableComponentLink_AsociacionesdeBricksxRep.ImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.PrintableComponentLink_AsociacionesdeBricksxRep.ImageCollection.Images.SetKeyName(0, "P360Desktop_105x60_Reportes.png")
        Me.PrintableComponentLink_AsociacionesdeBricksxRep.PageHeaderFooter = New DevExpress.XtraPrinting.PageHeaderFooter(New DevExpress.XtraPrinting.PageHeaderArea(New String() {"", "", "[Image 0]"}, New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)), DevExpress.XtraPrinting.BrickAlignment.Near), New DevExpress.XtraPrinting.PageFooterArea(New String() {"", "", "Información confidencial amparada por el secreto profesional, mantener reserva."}, New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)), DevExpress.XtraPrinting.BrickAlignment.Near))
        Me.PrintableComponentLink_AsociacionesdeBricksxRep.PaperKind = DevExpress.Drawing.Printing.DXPaperKind.A4
        Me.PrintableComponentLink_AsociacionesdeBricksxRep.PrintingSystemBase = Me.prn_ImpresionInformes
        '
        'frmColaboradoresxBrickxSegmentoNoAsociados
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1278, 766)
        Me.Controls.Add(Me.btnimpAsociacionesyNABricks)
        Me.Controls.Add(Me.btnRefrescar)
        Me.Controls.Add(Me.Label_TituloGridenForm)
        Me.Controls.Add(Me.GridControl_AsociacionesdeBricksxRep)
        Me.MaximizeBox = False
        Me.Name = "frmColaboradoresxBrickxSegmentoNoAsociados"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bloques territoriales asignados y no asignados al Colaborador x Provincia"
        CType(Me.GridControl_AsociacionesdeBricksxRep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SP_GetBricksAsociadosyNoAsociadosxColaboradorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_SP_GetBricksAsociadosyNoAsociadosxColaborador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewAsociacionesdeBricksxRep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEdit_V_LINEA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SP_GetBricksNoAsociadosxProvinciaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_SP_GetBricksNoAsociadosxProvincia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.prn_ImpresionInformes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintableComponentLink_AsociacionesdeBricksxRep.ImageCollection, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GridControl_AsociacionesdeBricksxRep As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewAsociacionesdeBricksxRep As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colanio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_sup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_colab As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_brick As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_linea As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSegmento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltipovisita As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcolaborador As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsupervisor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprovincia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colciudad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colbrick As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colasociado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckedComboBoxEdit_V_LINEA As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents Label_TituloGridenForm As System.Windows.Forms.Label
    Friend WithEvents btnimpAsociacionesyNABricks As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btnRefrescar As Button
    Friend WithEvents SP_GetBricksAsociadosyNoAsociadosxColaboradorBindingSource As BindingSource
    Friend WithEvents DS_SP_GetBricksAsociadosyNoAsociadosxColaborador As DS_SP_GetBricksAsociadosyNoAsociadosxColaborador
    Friend WithEvents SP_GetBricksNoAsociadosxProvinciaBindingSource As BindingSource
    Friend WithEvents DS_SP_GetBricksNoAsociadosxProvincia As DS_SP_GetBricksNoAsociadosxProvincia
    Friend WithEvents SP_GetBricksNoAsociadosxProvinciaTableAdapter As DS_SP_GetBricksNoAsociadosxProvinciaTableAdapters.SP_GetBricksNoAsociadosxProvinciaTableAdapter
    Friend WithEvents SP_GetBricksAsociadosyNoAsociadosxColaboradorTableAdapter As DS_SP_GetBricksAsociadosyNoAsociadosxColaboradorTableAdapters.SP_GetBricksAsociadosyNoAsociadosxColaboradorTableAdapter
    Friend WithEvents prn_ImpresionInformes As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink_AsociacionesdeBricksxRep As DevExpress.XtraPrinting.PrintableComponentLink
End Class
