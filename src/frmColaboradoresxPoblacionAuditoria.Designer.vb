<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmColaboradoresxPoblacionAuditoria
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmColaboradoresxPoblacionAuditoria))
        Me.GridControl_auditoriaPoblacionesxRep = New DevExpress.XtraGrid.GridControl
        Me.VAPPPOBLACIONXREPRESXVISITAAUDITBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RepsxPoblacAuditDataSet = New Pharma360.repsxPoblacAuditDataSet
        Me.GridViewAuditoriaPoblacionesxRep = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colCOD_COLAB = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCOLABORADOR = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPOBL_COD = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPOBLACION = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTIPO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUSUARIO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFECHA = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colOPERACION = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAÑO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMES = New DevExpress.XtraGrid.Columns.GridColumn
        Me.V_APP_POBLACIONXREPRESXVISITA_AUDITTableAdapter = New Pharma360.repsxPoblacAuditDataSetTableAdapters.V_APP_POBLACIONXREPRESXVISITA_AUDITTableAdapter
        Me.Label_TituloGridenForm = New System.Windows.Forms.Label
        Me.prn_ImpresionInformes = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink_GridControl_auditoriaPoblacionesxRep = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.GridControl_auditoriaPoblacionesxRep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VAPPPOBLACIONXREPRESXVISITAAUDITBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepsxPoblacAuditDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewAuditoriaPoblacionesxRep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.prn_ImpresionInformes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintableComponentLink_GridControl_auditoriaPoblacionesxRep.ImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridControl_auditoriaPoblacionesxRep
        '
        Me.GridControl_auditoriaPoblacionesxRep.DataSource = Me.VAPPPOBLACIONXREPRESXVISITAAUDITBindingSource
        Me.GridControl_auditoriaPoblacionesxRep.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridControl_auditoriaPoblacionesxRep.Location = New System.Drawing.Point(0, 27)
        Me.GridControl_auditoriaPoblacionesxRep.MainView = Me.GridViewAuditoriaPoblacionesxRep
        Me.GridControl_auditoriaPoblacionesxRep.Name = "GridControl_auditoriaPoblacionesxRep"
        Me.GridControl_auditoriaPoblacionesxRep.Size = New System.Drawing.Size(986, 739)
        Me.GridControl_auditoriaPoblacionesxRep.TabIndex = 0
        Me.GridControl_auditoriaPoblacionesxRep.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewAuditoriaPoblacionesxRep})
        '
        'VAPPPOBLACIONXREPRESXVISITAAUDITBindingSource
        '
        Me.VAPPPOBLACIONXREPRESXVISITAAUDITBindingSource.DataMember = "V_APP_POBLACIONXREPRESXVISITA_AUDIT"
        Me.VAPPPOBLACIONXREPRESXVISITAAUDITBindingSource.DataSource = Me.RepsxPoblacAuditDataSet
        '
        'RepsxPoblacAuditDataSet
        '
        Me.RepsxPoblacAuditDataSet.DataSetName = "repsxPoblacAuditDataSet"
        Me.RepsxPoblacAuditDataSet.EnforceConstraints = False
        Me.RepsxPoblacAuditDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridViewAuditoriaPoblacionesxRep
        '
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.Empty.Options.UseBackColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.GroupPanel.Options.UseFont = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.OddRow.Options.UseBackColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.OddRow.Options.UseForeColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.Preview.Options.UseBackColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.Preview.Options.UseForeColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.Row.Options.UseBackColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.Row.Options.UseForeColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewAuditoriaPoblacionesxRep.Appearance.VertLine.Options.UseBackColor = True
        Me.GridViewAuditoriaPoblacionesxRep.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCOD_COLAB, Me.colCOLABORADOR, Me.colPOBL_COD, Me.colPOBLACION, Me.colTIPO, Me.colUSUARIO, Me.colFECHA, Me.colOPERACION, Me.colAÑO, Me.colMES})
        Me.GridViewAuditoriaPoblacionesxRep.GridControl = Me.GridControl_auditoriaPoblacionesxRep
        Me.GridViewAuditoriaPoblacionesxRep.GroupCount = 4
        Me.GridViewAuditoriaPoblacionesxRep.Name = "GridViewAuditoriaPoblacionesxRep"
        Me.GridViewAuditoriaPoblacionesxRep.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewAuditoriaPoblacionesxRep.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewAuditoriaPoblacionesxRep.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colUSUARIO, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colFECHA, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colAÑO, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colMES, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCOLABORADOR, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPOBLACION, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPOBL_COD, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colCOD_COLAB
        '
        Me.colCOD_COLAB.FieldName = "COD_COLAB"
        Me.colCOD_COLAB.Name = "colCOD_COLAB"
        Me.colCOD_COLAB.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colCOD_COLAB.Visible = True
        Me.colCOD_COLAB.VisibleIndex = 0
        Me.colCOD_COLAB.Width = 125
        '
        'colCOLABORADOR
        '
        Me.colCOLABORADOR.FieldName = "COLABORADOR"
        Me.colCOLABORADOR.Name = "colCOLABORADOR"
        Me.colCOLABORADOR.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colCOLABORADOR.Visible = True
        Me.colCOLABORADOR.VisibleIndex = 1
        Me.colCOLABORADOR.Width = 272
        '
        'colPOBL_COD
        '
        Me.colPOBL_COD.FieldName = "POBL_COD"
        Me.colPOBL_COD.Name = "colPOBL_COD"
        Me.colPOBL_COD.Visible = True
        Me.colPOBL_COD.VisibleIndex = 2
        Me.colPOBL_COD.Width = 90
        '
        'colPOBLACION
        '
        Me.colPOBLACION.FieldName = "POBLACION"
        Me.colPOBLACION.Name = "colPOBLACION"
        Me.colPOBLACION.OptionsColumn.ReadOnly = True
        Me.colPOBLACION.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colPOBLACION.Visible = True
        Me.colPOBLACION.VisibleIndex = 3
        Me.colPOBLACION.Width = 252
        '
        'colTIPO
        '
        Me.colTIPO.FieldName = "TIPO"
        Me.colTIPO.Name = "colTIPO"
        Me.colTIPO.Visible = True
        Me.colTIPO.VisibleIndex = 4
        Me.colTIPO.Width = 107
        '
        'colUSUARIO
        '
        Me.colUSUARIO.FieldName = "USUARIO"
        Me.colUSUARIO.Name = "colUSUARIO"
        Me.colUSUARIO.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colUSUARIO.Visible = True
        Me.colUSUARIO.VisibleIndex = 5
        Me.colUSUARIO.Width = 71
        '
        'colFECHA
        '
        Me.colFECHA.FieldName = "FECHA"
        Me.colFECHA.Name = "colFECHA"
        Me.colFECHA.Visible = True
        Me.colFECHA.VisibleIndex = 5
        Me.colFECHA.Width = 63
        '
        'colOPERACION
        '
        Me.colOPERACION.FieldName = "OPERACION"
        Me.colOPERACION.Name = "colOPERACION"
        Me.colOPERACION.Visible = True
        Me.colOPERACION.VisibleIndex = 5
        Me.colOPERACION.Width = 120
        '
        'colAÑO
        '
        Me.colAÑO.FieldName = "ANIO"
        Me.colAÑO.Name = "colAÑO"
        Me.colAÑO.Visible = True
        Me.colAÑO.VisibleIndex = 8
        '
        'colMES
        '
        Me.colMES.FieldName = "MES"
        Me.colMES.Name = "colMES"
        Me.colMES.Visible = True
        Me.colMES.VisibleIndex = 8
        '
        'V_APP_POBLACIONXREPRESXVISITA_AUDITTableAdapter
        '
        Me.V_APP_POBLACIONXREPRESXVISITA_AUDITTableAdapter.ClearBeforeFill = True
        '
        'Label_TituloGridenForm
        '
        Me.Label_TituloGridenForm.AutoSize = True
        Me.Label_TituloGridenForm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TituloGridenForm.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label_TituloGridenForm.Location = New System.Drawing.Point(12, 5)
        Me.Label_TituloGridenForm.Name = "Label_TituloGridenForm"
        Me.Label_TituloGridenForm.Size = New System.Drawing.Size(153, 15)
        Me.Label_TituloGridenForm.TabIndex = 3
        Me.Label_TituloGridenForm.Text = "<llenado desde script>"
        '
        'prn_ImpresionInformes
        '
        Me.prn_ImpresionInformes.Links.AddRange(New Object() {Me.PrintableComponentLink_GridControl_auditoriaPoblacionesxRep})
        '
        'PrintableComponentLink_GridControl_auditoriaPoblacionesxRep
        '
        Me.PrintableComponentLink_GridControl_auditoriaPoblacionesxRep.Component = Me.GridControl_auditoriaPoblacionesxRep
        Me.PrintableComponentLink_GridControl_auditoriaPoblacionesxRep.ImageCollection.ImageStream = CType(resources.GetObject("PrintableComponentLink_GridControl_auditoriaPoblacionesxRep.ImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.PrintableComponentLink_GridControl_auditoriaPoblacionesxRep.ImageCollection.Images.SetKeyName(0, "galteria84x44.jpg")
        Me.PrintableComponentLink_GridControl_auditoriaPoblacionesxRep.PageHeaderFooter = New DevExpress.XtraPrinting.PageHeaderFooter(New DevExpress.XtraPrinting.PageHeaderArea(New String() {"", "", "[Image 0]"}, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)), DevExpress.XtraPrinting.BrickAlignment.Near), Nothing)
        Me.PrintableComponentLink_GridControl_auditoriaPoblacionesxRep.PaperKind = DevExpress.Drawing.Printing.DXPaperKind.A4
        Me.PrintableComponentLink_GridControl_auditoriaPoblacionesxRep.PrintingSystemBase = Me.prn_ImpresionInformes
        '
        'frmColaboradoresxPoblacionAuditoria
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(986, 766)
        Me.Controls.Add(Me.Label_TituloGridenForm)
        Me.Controls.Add(Me.GridControl_auditoriaPoblacionesxRep)
        Me.MaximizeBox = False
        Me.Name = "frmColaboradoresxPoblacionAuditoria"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Auditoria Cambios Población por Representantes"
        CType(Me.GridControl_auditoriaPoblacionesxRep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VAPPPOBLACIONXREPRESXVISITAAUDITBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepsxPoblacAuditDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewAuditoriaPoblacionesxRep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.prn_ImpresionInformes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintableComponentLink_GridControl_auditoriaPoblacionesxRep.ImageCollection, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GridControl_auditoriaPoblacionesxRep As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewAuditoriaPoblacionesxRep As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepsxPoblacAuditDataSet As Pharma360.repsxPoblacAuditDataSet
    Friend WithEvents VAPPPOBLACIONXREPRESXVISITAAUDITBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_APP_POBLACIONXREPRESXVISITA_AUDITTableAdapter As Pharma360.repsxPoblacAuditDataSetTableAdapters.V_APP_POBLACIONXREPRESXVISITA_AUDITTableAdapter
    Friend WithEvents colCOD_COLAB As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCOLABORADOR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPOBL_COD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPOBLACION As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTIPO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUSUARIO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFECHA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOPERACION As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label_TituloGridenForm As System.Windows.Forms.Label
    Friend WithEvents colAÑO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMES As DevExpress.XtraGrid.Columns.GridColumn

    Friend WithEvents prn_ImpresionInformes As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink_GridControl_auditoriaPoblacionesxRep As DevExpress.XtraPrinting.PrintableComponentLink
End Class
