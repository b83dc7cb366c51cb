<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmColaboradoresxPoblacionNoAsociados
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmColaboradoresxPoblacionNoAsociados))
        Me.colasociado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridControl_PoblacionesNoasociadas = New DevExpress.XtraGrid.GridControl()
        Me.SP_GetPoblacionesNoAsociadasxProvinciaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RepsxPoblacionNoAsocDataSet = New Pharma360.RepsxPoblacionNoAsocDataSet()
        Me.GridViewPoblacionesNoasociadas = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colanio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_colab = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpobl_cod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltipovisita = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcolaborador = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprovincia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpoblacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colciudad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SP_GetPoblacionesNoAsociadasxProvinciaTableAdapter = New Pharma360.RepsxPoblacionNoAsocDataSetTableAdapters.SP_GetPoblacionesNoAsociadasxProvinciaTableAdapter()
        Me.P_cod_ColaboradorToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.btnRefrescar = New System.Windows.Forms.Button()
        Me.btnimpPoblacionesNoasociadas = New DevExpress.XtraEditors.CheckButton()
        Me.Label_TituloGridenForm = New System.Windows.Forms.Label()
        Me.prn_ImpresionInformes = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink_GridControl_PoblacionesNoasociadas = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.GridControl_PoblacionesNoasociadas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SP_GetPoblacionesNoAsociadasxProvinciaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepsxPoblacionNoAsocDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewPoblacionesNoasociadas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.prn_ImpresionInformes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintableComponentLink_GridControl_PoblacionesNoasociadas.ImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel2.SuspendLayout()
        Me.SplitContainerControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'colasociado
        '
        Me.colasociado.Caption = "Asociado?"
        Me.colasociado.FieldName = "asociado"
        Me.colasociado.Name = "colasociado"
        Me.colasociado.OptionsColumn.ReadOnly = True
        Me.colasociado.Visible = True
        Me.colasociado.VisibleIndex = 3
        Me.colasociado.Width = 114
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
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.Label_TituloGridenForm)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.btnimpPoblacionesNoasociadas)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.btnRefrescar)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GridControl_PoblacionesNoasociadas)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(986, 766)
        Me.SplitContainerControl1.SplitterPosition = 59
        Me.SplitContainerControl1.TabIndex = 61
        '
        'GridControl_PoblacionesNoasociadas
        '
        Me.GridControl_PoblacionesNoasociadas.DataSource = Me.SP_GetPoblacionesNoAsociadasxProvinciaBindingSource
        Me.GridControl_PoblacionesNoasociadas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl_PoblacionesNoasociadas.Location = New System.Drawing.Point(0, 0)
        Me.GridControl_PoblacionesNoasociadas.MainView = Me.GridViewPoblacionesNoasociadas
        Me.GridControl_PoblacionesNoasociadas.Name = "GridControl_PoblacionesNoasociadas"
        Me.GridControl_PoblacionesNoasociadas.Size = New System.Drawing.Size(986, 701)
        Me.GridControl_PoblacionesNoasociadas.TabIndex = 0
        Me.GridControl_PoblacionesNoasociadas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewPoblacionesNoasociadas})
        '
        'SP_GetPoblacionesNoAsociadasxProvinciaBindingSource
        '
        Me.SP_GetPoblacionesNoAsociadasxProvinciaBindingSource.DataMember = "SP_GetPoblacionesNoAsociadasxProvincia"
        Me.SP_GetPoblacionesNoAsociadasxProvinciaBindingSource.DataSource = Me.RepsxPoblacionNoAsocDataSet
        '
        'RepsxPoblacionNoAsocDataSet
        '
        Me.RepsxPoblacionNoAsocDataSet.DataSetName = "RepsxPoblacionNoAsocDataSet"
        Me.RepsxPoblacionNoAsocDataSet.EnforceConstraints = False
        Me.RepsxPoblacionNoAsocDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridViewPoblacionesNoasociadas
        '
        Me.GridViewPoblacionesNoasociadas.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPoblacionesNoasociadas.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewPoblacionesNoasociadas.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPoblacionesNoasociadas.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridViewPoblacionesNoasociadas.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewPoblacionesNoasociadas.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridViewPoblacionesNoasociadas.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewPoblacionesNoasociadas.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridViewPoblacionesNoasociadas.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewPoblacionesNoasociadas.Appearance.Empty.Options.UseBackColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPoblacionesNoasociadas.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridViewPoblacionesNoasociadas.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewPoblacionesNoasociadas.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewPoblacionesNoasociadas.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPoblacionesNoasociadas.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridViewPoblacionesNoasociadas.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPoblacionesNoasociadas.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewPoblacionesNoasociadas.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewPoblacionesNoasociadas.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GridViewPoblacionesNoasociadas.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPoblacionesNoasociadas.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewPoblacionesNoasociadas.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewPoblacionesNoasociadas.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.GridViewPoblacionesNoasociadas.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewPoblacionesNoasociadas.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.GridViewPoblacionesNoasociadas.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewPoblacionesNoasociadas.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPoblacionesNoasociadas.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPoblacionesNoasociadas.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewPoblacionesNoasociadas.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPoblacionesNoasociadas.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPoblacionesNoasociadas.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewPoblacionesNoasociadas.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridViewPoblacionesNoasociadas.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridViewPoblacionesNoasociadas.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridViewPoblacionesNoasociadas.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.GridViewPoblacionesNoasociadas.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridViewPoblacionesNoasociadas.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewPoblacionesNoasociadas.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewPoblacionesNoasociadas.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.GroupPanel.Options.UseFont = True
        Me.GridViewPoblacionesNoasociadas.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewPoblacionesNoasociadas.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridViewPoblacionesNoasociadas.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPoblacionesNoasociadas.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPoblacionesNoasociadas.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewPoblacionesNoasociadas.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewPoblacionesNoasociadas.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridViewPoblacionesNoasociadas.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridViewPoblacionesNoasociadas.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPoblacionesNoasociadas.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPoblacionesNoasociadas.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridViewPoblacionesNoasociadas.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridViewPoblacionesNoasociadas.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewPoblacionesNoasociadas.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridViewPoblacionesNoasociadas.Appearance.OddRow.Options.UseBackColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.OddRow.Options.UseForeColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridViewPoblacionesNoasociadas.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridViewPoblacionesNoasociadas.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewPoblacionesNoasociadas.Appearance.Preview.Options.UseBackColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.Preview.Options.UseForeColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridViewPoblacionesNoasociadas.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridViewPoblacionesNoasociadas.Appearance.Row.Options.UseBackColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.Row.Options.UseForeColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridViewPoblacionesNoasociadas.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewPoblacionesNoasociadas.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.GridViewPoblacionesNoasociadas.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewPoblacionesNoasociadas.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewPoblacionesNoasociadas.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPoblacionesNoasociadas.Appearance.VertLine.Options.UseBackColor = True
        Me.GridViewPoblacionesNoasociadas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colanio, Me.colmes, Me.colcod_colab, Me.colpobl_cod, Me.coltipovisita, Me.colcolaborador, Me.colprovincia, Me.colpoblacion, Me.colasociado, Me.colciudad})
        StyleFormatCondition1.Appearance.ForeColor = System.Drawing.Color.Red
        StyleFormatCondition1.Appearance.Options.UseForeColor = True
        StyleFormatCondition1.Column = Me.colasociado
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Expression
        StyleFormatCondition1.Expression = "[asociado] == 'no asociado'"
        Me.GridViewPoblacionesNoasociadas.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1})
        Me.GridViewPoblacionesNoasociadas.GridControl = Me.GridControl_PoblacionesNoasociadas
        Me.GridViewPoblacionesNoasociadas.GroupCount = 4
        Me.GridViewPoblacionesNoasociadas.Name = "GridViewPoblacionesNoasociadas"
        Me.GridViewPoblacionesNoasociadas.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridViewPoblacionesNoasociadas.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewPoblacionesNoasociadas.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewPoblacionesNoasociadas.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colcolaborador, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colanio, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colmes, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colprovincia, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colpoblacion, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colciudad, DevExpress.Data.ColumnSortOrder.Ascending)})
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
        'colcod_colab
        '
        Me.colcod_colab.FieldName = "cod_colab"
        Me.colcod_colab.Name = "colcod_colab"
        Me.colcod_colab.OptionsColumn.ReadOnly = True
        Me.colcod_colab.Width = 96
        '
        'colpobl_cod
        '
        Me.colpobl_cod.FieldName = "pobl_cod"
        Me.colpobl_cod.Name = "colpobl_cod"
        Me.colpobl_cod.OptionsColumn.ReadOnly = True
        Me.colpobl_cod.Width = 96
        '
        'coltipovisita
        '
        Me.coltipovisita.Caption = "Tipo Visita"
        Me.coltipovisita.FieldName = "tipovisita"
        Me.coltipovisita.Name = "coltipovisita"
        Me.coltipovisita.OptionsColumn.ReadOnly = True
        Me.coltipovisita.Visible = True
        Me.coltipovisita.VisibleIndex = 2
        Me.coltipovisita.Width = 169
        '
        'colcolaborador
        '
        Me.colcolaborador.Caption = "Colaborador"
        Me.colcolaborador.FieldName = "colaborador"
        Me.colcolaborador.Name = "colcolaborador"
        Me.colcolaborador.OptionsColumn.ReadOnly = True
        Me.colcolaborador.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        '
        'colprovincia
        '
        Me.colprovincia.Caption = "Provincia"
        Me.colprovincia.FieldName = "provincia"
        Me.colprovincia.Name = "colprovincia"
        Me.colprovincia.OptionsColumn.ReadOnly = True
        Me.colprovincia.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        '
        'colpoblacion
        '
        Me.colpoblacion.Caption = "Población"
        Me.colpoblacion.FieldName = "poblacion"
        Me.colpoblacion.Name = "colpoblacion"
        Me.colpoblacion.OptionsColumn.ReadOnly = True
        Me.colpoblacion.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colpoblacion.Visible = True
        Me.colpoblacion.VisibleIndex = 0
        Me.colpoblacion.Width = 372
        '
        'colciudad
        '
        Me.colciudad.Caption = "Ciudad"
        Me.colciudad.FieldName = "ciudad"
        Me.colciudad.Name = "colciudad"
        Me.colciudad.OptionsColumn.ReadOnly = True
        Me.colciudad.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colciudad.Visible = True
        Me.colciudad.VisibleIndex = 1
        Me.colciudad.Width = 214
        '
        'SP_GetPoblacionesNoAsociadasxProvinciaTableAdapter
        '
        Me.SP_GetPoblacionesNoAsociadasxProvinciaTableAdapter.ClearBeforeFill = True
        '
        'P_cod_ColaboradorToolStripTextBox
        '
        Me.P_cod_ColaboradorToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.P_cod_ColaboradorToolStripTextBox.Name = "P_cod_ColaboradorToolStripTextBox"
        Me.P_cod_ColaboradorToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'btnRefrescar
        '
        Me.btnRefrescar.Image = My.Resources.Resources.refreshicon
        Me.btnRefrescar.Location = New System.Drawing.Point(698, 30)
        Me.btnRefrescar.Name = "btnRefrescar"
        Me.btnRefrescar.Size = New System.Drawing.Size(33, 29)
        Me.btnRefrescar.TabIndex = 45
        Me.btnRefrescar.UseVisualStyleBackColor = True
        '
        'btnimpPoblacionesNoasociadas
        '
        Me.btnimpPoblacionesNoasociadas.ImageOptions.Image = My.Resources.Resources.printer_7272
        Me.btnimpPoblacionesNoasociadas.Location = New System.Drawing.Point(881, 3)
        Me.btnimpPoblacionesNoasociadas.Name = "btnimpPoblacionesNoasociadas"
        Me.btnimpPoblacionesNoasociadas.Size = New System.Drawing.Size(82, 56)
        Me.btnimpPoblacionesNoasociadas.TabIndex = 59
        '
        'Label_TituloGridenForm
        '
        Me.Label_TituloGridenForm.AutoSize = True
        Me.Label_TituloGridenForm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TituloGridenForm.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label_TituloGridenForm.Location = New System.Drawing.Point(3, 6)
        Me.Label_TituloGridenForm.Name = "Label_TituloGridenForm"
        Me.Label_TituloGridenForm.Size = New System.Drawing.Size(153, 15)
        Me.Label_TituloGridenForm.TabIndex = 60
        Me.Label_TituloGridenForm.Text = "<llenado desde script>"
        '
        'prn_ImpresionInformes
        '
        Me.prn_ImpresionInformes.Links.AddRange(New Object() {Me.PrintableComponentLink_GridControl_PoblacionesNoasociadas})
        '
        'PrintableComponentLink_GridControl_PoblacionesNoasociadas
        '
        Me.PrintableComponentLink_GridControl_PoblacionesNoasociadas.Component = Me.GridControl_PoblacionesNoasociadas
        Me.PrintableComponentLink_GridControl_PoblacionesNoasociadas.ImageCollection.ImageStream = CType(resources.GetObject("PrintableComponentLink_GridControl_PoblacionesNoasociadas.ImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.PrintableComponentLink_GridControl_PoblacionesNoasociadas.ImageCollection.Images.SetKeyName(0, "galteria84x44.jpg")
        Me.PrintableComponentLink_GridControl_PoblacionesNoasociadas.PageHeaderFooter = New DevExpress.XtraPrinting.PageHeaderFooter(New DevExpress.XtraPrinting.PageHeaderArea(New String() {"", "", "[Image 0]"}, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)), DevExpress.XtraPrinting.BrickAlignment.Near), Nothing)
        Me.PrintableComponentLink_GridControl_PoblacionesNoasociadas.PaperKind = DevExpress.Drawing.Printing.DXPaperKind.A4
        Me.PrintableComponentLink_GridControl_PoblacionesNoasociadas.PrintingSystemBase = Me.prn_ImpresionInformes
        '
        'frmColaboradoresxPoblacionNoAsociados
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(986, 766)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.MaximizeBox = False
        Me.Name = "frmColaboradoresxPoblacionNoAsociados"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Poblaciones de la Provincia no Asociadas de la Fuerza de Ventas"
        CType(Me.GridControl_PoblacionesNoasociadas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SP_GetPoblacionesNoAsociadasxProvinciaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepsxPoblacionNoAsocDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewPoblacionesNoasociadas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.prn_ImpresionInformes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintableComponentLink_GridControl_PoblacionesNoasociadas.ImageCollection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel1.ResumeLayout(False)
        Me.SplitContainerControl1.Panel1.PerformLayout()
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GridControl_PoblacionesNoasociadas As DevExpress.XtraGrid.GridControl
    Friend WithEvents SP_GetPoblacionesNoAsociadasxProvinciaBindingSource As BindingSource
    Friend WithEvents RepsxPoblacionNoAsocDataSet As RepsxPoblacionNoAsocDataSet
    Friend WithEvents GridViewPoblacionesNoasociadas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SP_GetPoblacionesNoAsociadasxProvinciaTableAdapter As RepsxPoblacionNoAsocDataSetTableAdapters.SP_GetPoblacionesNoAsociadasxProvinciaTableAdapter
    Friend WithEvents P_cod_ColaboradorToolStripTextBox As ToolStripTextBox
    Friend WithEvents btnRefrescar As Button
    Friend WithEvents btnimpPoblacionesNoasociadas As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Label_TituloGridenForm As Label
    Friend WithEvents prn_ImpresionInformes As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink_GridControl_PoblacionesNoasociadas As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents colanio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_colab As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpobl_cod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltipovisita As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcolaborador As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprovincia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpoblacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colasociado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colciudad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
End Class
