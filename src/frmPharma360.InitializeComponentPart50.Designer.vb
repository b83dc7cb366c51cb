Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports System.Data.SqlClient


Partial Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart50()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPharma360))
        Dim GridFormatRule11 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression11 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule8 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression8 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule9 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression9 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule10 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression10 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        '
        'SplitContainerControl_Segmentos
        '
        Me.SplitContainerControl_Segmentos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl_Segmentos.Horizontal = False
        Me.SplitContainerControl_Segmentos.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl_Segmentos.Name = "SplitContainerControl_Segmentos"
        '
        'SplitContainerControl_Segmentos.Panel1
        '
        Me.SplitContainerControl_Segmentos.Panel1.Controls.Add(Me.btnRefrescarSegmentos)
        Me.SplitContainerControl_Segmentos.Panel1.Controls.Add(Me.BindingNavigato_segmentosCompetitivos)
        Me.SplitContainerControl_Segmentos.Panel1.MinSize = 33
        Me.SplitContainerControl_Segmentos.Panel1.Text = "Panel1"
        '
        'SplitContainerControl_Segmentos.Panel2
        '
        Me.SplitContainerControl_Segmentos.Panel2.Controls.Add(Me.GridControl_SegmentosCompetitivos)
        Me.SplitContainerControl_Segmentos.Panel2.Text = "Panel2"
        Me.SplitContainerControl_Segmentos.Size = New System.Drawing.Size(1628, 735)
        Me.SplitContainerControl_Segmentos.SplitterPosition = 40
        Me.SplitContainerControl_Segmentos.TabIndex = 71
        Me.SplitContainerControl_Segmentos.Text = "SplitContainerControl_Segmentos"
        '
        'btnRefrescarSegmentos
        '
        Me.btnRefrescarSegmentos.Image = CType(resources.GetObject("btnRefrescarSegmentos.Image"), System.Drawing.Image)
        Me.btnRefrescarSegmentos.Location = New System.Drawing.Point(370, 8)
        Me.btnRefrescarSegmentos.Name = "btnRefrescarSegmentos"
        Me.btnRefrescarSegmentos.Size = New System.Drawing.Size(37, 32)
        Me.btnRefrescarSegmentos.TabIndex = 70
        Me.btnRefrescarSegmentos.UseVisualStyleBackColor = True
        '
        'BindingNavigato_segmentosCompetitivos
        '
        Me.BindingNavigato_segmentosCompetitivos.AddNewItem = Me.ToolStripButton36
        Me.BindingNavigato_segmentosCompetitivos.BindingSource = Me.TSEGMENTOSBindingSource
        Me.BindingNavigato_segmentosCompetitivos.CountItem = Me.ToolStripLabel6
        Me.BindingNavigato_segmentosCompetitivos.DeleteItem = Me.ToolStripButton37
        Me.BindingNavigato_segmentosCompetitivos.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigato_segmentosCompetitivos.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BindingNavigato_segmentosCompetitivos.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton38, Me.ToolStripButton39, Me.ToolStripSeparator16, Me.ToolStripTextBox6, Me.ToolStripLabel6, Me.ToolStripSeparator17, Me.ToolStripButton40, Me.ToolStripButton41, Me.ToolStripSeparator18, Me.ToolStripButton36, Me.ToolStripButton37, Me.ToolStripButton42, Me.btnGrabarSegmentos})
        Me.BindingNavigato_segmentosCompetitivos.Location = New System.Drawing.Point(0, 13)
        Me.BindingNavigato_segmentosCompetitivos.MoveFirstItem = Me.ToolStripButton38
        Me.BindingNavigato_segmentosCompetitivos.MoveLastItem = Me.ToolStripButton41
        Me.BindingNavigato_segmentosCompetitivos.MoveNextItem = Me.ToolStripButton40
        Me.BindingNavigato_segmentosCompetitivos.MovePreviousItem = Me.ToolStripButton39
        Me.BindingNavigato_segmentosCompetitivos.Name = "BindingNavigato_segmentosCompetitivos"
        Me.BindingNavigato_segmentosCompetitivos.PositionItem = Me.ToolStripTextBox6
        Me.BindingNavigato_segmentosCompetitivos.Size = New System.Drawing.Size(1628, 27)
        Me.BindingNavigato_segmentosCompetitivos.TabIndex = 69
        Me.BindingNavigato_segmentosCompetitivos.Text = "BindingNavigator1"
        '
        'ToolStripButton36
        '
        Me.ToolStripButton36.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton36.Image = CType(resources.GetObject("ToolStripButton36.Image"), System.Drawing.Image)
        Me.ToolStripButton36.Name = "ToolStripButton36"
        Me.ToolStripButton36.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton36.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton36.Text = "Add new"
        '
        'ToolStripLabel6
        '
        Me.ToolStripLabel6.Name = "ToolStripLabel6"
        Me.ToolStripLabel6.Size = New System.Drawing.Size(37, 24)
        Me.ToolStripLabel6.Text = "de {0}"
        Me.ToolStripLabel6.ToolTipText = "Total number of items"
        '
        'ToolStripButton37
        '
        Me.ToolStripButton37.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton37.Image = CType(resources.GetObject("ToolStripButton37.Image"), System.Drawing.Image)
        Me.ToolStripButton37.Name = "ToolStripButton37"
        Me.ToolStripButton37.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton37.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton37.Text = "Delete"
        '
        'ToolStripButton38
        '
        Me.ToolStripButton38.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton38.Image = CType(resources.GetObject("ToolStripButton38.Image"), System.Drawing.Image)
        Me.ToolStripButton38.Name = "ToolStripButton38"
        Me.ToolStripButton38.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton38.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton38.Text = "Move first"
        '
        'ToolStripButton39
        '
        Me.ToolStripButton39.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton39.Image = CType(resources.GetObject("ToolStripButton39.Image"), System.Drawing.Image)
        Me.ToolStripButton39.Name = "ToolStripButton39"
        Me.ToolStripButton39.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton39.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton39.Text = "Move previous"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripTextBox6
        '
        Me.ToolStripTextBox6.AccessibleName = "Position"
        Me.ToolStripTextBox6.AutoSize = False
        Me.ToolStripTextBox6.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBox6.Name = "ToolStripTextBox6"
        Me.ToolStripTextBox6.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox6.Text = "0"
        Me.ToolStripTextBox6.ToolTipText = "Current position"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton40
        '
        Me.ToolStripButton40.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton40.Image = CType(resources.GetObject("ToolStripButton40.Image"), System.Drawing.Image)
        Me.ToolStripButton40.Name = "ToolStripButton40"
        Me.ToolStripButton40.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton40.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton40.Text = "Move next"
        '
        'ToolStripButton41
        '
        Me.ToolStripButton41.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton41.Image = CType(resources.GetObject("ToolStripButton41.Image"), System.Drawing.Image)
        Me.ToolStripButton41.Name = "ToolStripButton41"
        Me.ToolStripButton41.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton41.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton41.Text = "Move last"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton42
        '
        Me.ToolStripButton42.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton42.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton42.Name = "ToolStripButton42"
        Me.ToolStripButton42.Size = New System.Drawing.Size(23, 24)
        Me.ToolStripButton42.Text = "ToolStripButton1"
        '
        'btnGrabarSegmentos
        '
        Me.btnGrabarSegmentos.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGrabarSegmentos.Image = CType(resources.GetObject("btnGrabarSegmentos.Image"), System.Drawing.Image)
        Me.btnGrabarSegmentos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGrabarSegmentos.Name = "btnGrabarSegmentos"
        Me.btnGrabarSegmentos.Size = New System.Drawing.Size(24, 24)
        Me.btnGrabarSegmentos.Text = "Grabar Información"
        '
        'GridControl_SegmentosCompetitivos
        '
        Me.GridControl_SegmentosCompetitivos.DataSource = Me.TSEGMENTOSBindingSource
        Me.GridControl_SegmentosCompetitivos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl_SegmentosCompetitivos.Location = New System.Drawing.Point(0, 0)
        Me.GridControl_SegmentosCompetitivos.MainView = Me.GridViewSegmentosCompetitivos
        Me.GridControl_SegmentosCompetitivos.Name = "GridControl_SegmentosCompetitivos"
        Me.GridControl_SegmentosCompetitivos.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox15, Me.RepositoryItemPopupContainerEdit6, Me.RepositoryItemCheckedComboBoxEdit14, Me.RepositoryItemCheckedComboBoxEdit12, Me.RepositoryItemCheckedComboBoxEdit13, Me.RepositoryItemCheckedComboBoxEdit_V_LINEAS, Me.RepositoryItemTextEditPesoRelativoSegmento, Me.RepositoryItemSearchLookUpEditEspecialidadTerapeutica})
        Me.GridControl_SegmentosCompetitivos.Size = New System.Drawing.Size(1628, 689)
        Me.GridControl_SegmentosCompetitivos.TabIndex = 68
        Me.GridControl_SegmentosCompetitivos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewSegmentosCompetitivos})
        '
        'GridViewSegmentosCompetitivos
        '
        Me.GridViewSegmentosCompetitivos.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewSegmentosCompetitivos.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewSegmentosCompetitivos.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewSegmentosCompetitivos.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridViewSegmentosCompetitivos.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewSegmentosCompetitivos.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridViewSegmentosCompetitivos.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewSegmentosCompetitivos.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridViewSegmentosCompetitivos.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewSegmentosCompetitivos.Appearance.Empty.Options.UseBackColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewSegmentosCompetitivos.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridViewSegmentosCompetitivos.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewSegmentosCompetitivos.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewSegmentosCompetitivos.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewSegmentosCompetitivos.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridViewSegmentosCompetitivos.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewSegmentosCompetitivos.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewSegmentosCompetitivos.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewSegmentosCompetitivos.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GridViewSegmentosCompetitivos.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewSegmentosCompetitivos.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewSegmentosCompetitivos.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewSegmentosCompetitivos.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.GridViewSegmentosCompetitivos.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewSegmentosCompetitivos.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.GridViewSegmentosCompetitivos.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewSegmentosCompetitivos.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewSegmentosCompetitivos.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewSegmentosCompetitivos.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewSegmentosCompetitivos.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewSegmentosCompetitivos.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewSegmentosCompetitivos.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewSegmentosCompetitivos.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridViewSegmentosCompetitivos.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridViewSegmentosCompetitivos.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridViewSegmentosCompetitivos.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.GridViewSegmentosCompetitivos.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridViewSegmentosCompetitivos.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewSegmentosCompetitivos.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewSegmentosCompetitivos.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.GroupPanel.Options.UseFont = True
        Me.GridViewSegmentosCompetitivos.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewSegmentosCompetitivos.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridViewSegmentosCompetitivos.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewSegmentosCompetitivos.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewSegmentosCompetitivos.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewSegmentosCompetitivos.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewSegmentosCompetitivos.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridViewSegmentosCompetitivos.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridViewSegmentosCompetitivos.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewSegmentosCompetitivos.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewSegmentosCompetitivos.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridViewSegmentosCompetitivos.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridViewSegmentosCompetitivos.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewSegmentosCompetitivos.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridViewSegmentosCompetitivos.Appearance.OddRow.Options.UseBackColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.OddRow.Options.UseForeColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridViewSegmentosCompetitivos.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridViewSegmentosCompetitivos.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewSegmentosCompetitivos.Appearance.Preview.Options.UseBackColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.Preview.Options.UseForeColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridViewSegmentosCompetitivos.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridViewSegmentosCompetitivos.Appearance.Row.Options.UseBackColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.Row.Options.UseForeColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridViewSegmentosCompetitivos.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewSegmentosCompetitivos.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.GridViewSegmentosCompetitivos.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewSegmentosCompetitivos.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewSegmentosCompetitivos.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewSegmentosCompetitivos.Appearance.VertLine.Options.UseBackColor = True
        Me.GridViewSegmentosCompetitivos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSegmentosCompetitivosCOD_SEG, Me.colSegmentosCompetitivosCOD_SEG_AUDITORIA_RX, Me.colSegmentosCompetitivosDES_SEGMENTO, Me.colSegmentosCompetitivosCOD_SEG_AUDITORIA_MDO, Me.colSegmentosCompetitivosCOD_LINEA, Me.colSegmentosCompetitivosESPECIALIDAD_TERAPEUTICA, Me.colSegmentosCompetitivosAPOYO, Me.colSegmentosCompetitivosCORE, Me.colSegmentosCompetitivosPESO_RELATIVO, Me.colSegmentosCompetitivosUsuario})
        GridFormatRule11.Column = Me.colSegmentosCompetitivosCOD_LINEA
        GridFormatRule11.ColumnApplyTo = Me.colSegmentosCompetitivosCOD_LINEA
        GridFormatRule11.Name = "FormatLineaNegocioNula"
        FormatConditionRuleExpression11.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleExpression11.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression11.Expression = "IsNullOrEmpty([COD_LINEA]) Or [COD_LINEA] = '9999'"
        GridFormatRule11.Rule = FormatConditionRuleExpression11
        GridFormatRule8.Column = Me.colSegmentosCompetitivosCOD_SEG_AUDITORIA_RX
        GridFormatRule8.ColumnApplyTo = Me.colSegmentosCompetitivosCOD_SEG_AUDITORIA_RX
        GridFormatRule8.Name = "FormatSegmentoCompetitivoRX"
        FormatConditionRuleExpression8.Appearance.BackColor = System.Drawing.Color.LightCyan
        FormatConditionRuleExpression8.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression8.Expression = "Contains([COD_SEG_AUDITORIA_RX], 'No Aplica') Or IsNullOrEmpty([COD_SEG_AUDITORIA_R" &
    "X])"
        GridFormatRule8.Rule = FormatConditionRuleExpression8
        GridFormatRule9.Column = Me.colSegmentosCompetitivosCOD_SEG_AUDITORIA_MDO
        GridFormatRule9.ColumnApplyTo = Me.colSegmentosCompetitivosCOD_SEG_AUDITORIA_MDO
        GridFormatRule9.Name = "FormatSegmentoCompetitivoMDO"
        FormatConditionRuleExpression9.Appearance.BackColor = System.Drawing.Color.LightCyan
        FormatConditionRuleExpression9.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression9.Expression = "Contains([COD_SEG_AUDITORIA_MDO], 'No Aplica') Or IsNullOrEmpty([COD_SEG_AUDITORI" &
    "A_MDO])"
        GridFormatRule9.Rule = FormatConditionRuleExpression9
        GridFormatRule10.Column = Me.colSegmentosCompetitivosESPECIALIDAD_TERAPEUTICA
        GridFormatRule10.ColumnApplyTo = Me.colSegmentosCompetitivosESPECIALIDAD_TERAPEUTICA
        GridFormatRule10.Name = "FormatEspecialidadTerapeuticaNula"
        FormatConditionRuleExpression10.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleExpression10.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression10.Expression = "IsNullOrEmpty([ESPECIALIDAD_TERAPEUTICA]) Or [ESPECIALIDAD_TERAPEUTICA] = '9999'"
        GridFormatRule10.Rule = FormatConditionRuleExpression10
        Me.GridViewSegmentosCompetitivos.FormatRules.Add(GridFormatRule11)
        Me.GridViewSegmentosCompetitivos.FormatRules.Add(GridFormatRule8)
        Me.GridViewSegmentosCompetitivos.FormatRules.Add(GridFormatRule9)
        Me.GridViewSegmentosCompetitivos.FormatRules.Add(GridFormatRule10)
        Me.GridViewSegmentosCompetitivos.GridControl = Me.GridControl_SegmentosCompetitivos
        Me.GridViewSegmentosCompetitivos.Name = "GridViewSegmentosCompetitivos"
        Me.GridViewSegmentosCompetitivos.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewSegmentosCompetitivos.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewSegmentosCompetitivos.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colSegmentosCompetitivosDES_SEGMENTO, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colSegmentosCompetitivosCOD_SEG
        '
        Me.colSegmentosCompetitivosCOD_SEG.Caption = "Código mercado"
        Me.colSegmentosCompetitivosCOD_SEG.FieldName = "COD_SEG"
        Me.colSegmentosCompetitivosCOD_SEG.Name = "colSegmentosCompetitivosCOD_SEG"
        Me.colSegmentosCompetitivosCOD_SEG.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colSegmentosCompetitivosCOD_SEG.Width = 113
        '
        'colSegmentosCompetitivosDES_SEGMENTO
        '
        Me.colSegmentosCompetitivosDES_SEGMENTO.Caption = "Mercado relevante (Producto)"
        Me.colSegmentosCompetitivosDES_SEGMENTO.FieldName = "DES_SEGMENTO"
        Me.colSegmentosCompetitivosDES_SEGMENTO.Name = "colSegmentosCompetitivosDES_SEGMENTO"
        Me.colSegmentosCompetitivosDES_SEGMENTO.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colSegmentosCompetitivosDES_SEGMENTO.Visible = True
        Me.colSegmentosCompetitivosDES_SEGMENTO.VisibleIndex = 0
        Me.colSegmentosCompetitivosDES_SEGMENTO.Width = 311
        '
        'colSegmentosCompetitivosAPOYO
        '
        Me.colSegmentosCompetitivosAPOYO.Caption = "¿Apoyo?"
        Me.colSegmentosCompetitivosAPOYO.FieldName = "APOYO"
        Me.colSegmentosCompetitivosAPOYO.Name = "colSegmentosCompetitivosAPOYO"
        Me.colSegmentosCompetitivosAPOYO.Visible = True
        Me.colSegmentosCompetitivosAPOYO.VisibleIndex = 5
        Me.colSegmentosCompetitivosAPOYO.Width = 112
        '
        'colSegmentosCompetitivosCORE
        '
        Me.colSegmentosCompetitivosCORE.Caption = "¿Core?"
        Me.colSegmentosCompetitivosCORE.FieldName = "CORE"
        Me.colSegmentosCompetitivosCORE.Name = "colSegmentosCompetitivosCORE"
        Me.colSegmentosCompetitivosCORE.Width = 72
        '
        'colSegmentosCompetitivosPESO_RELATIVO
        '
        Me.colSegmentosCompetitivosPESO_RELATIVO.Caption = "Peso Relativo(% mercado)"
        Me.colSegmentosCompetitivosPESO_RELATIVO.ColumnEdit = Me.RepositoryItemTextEditPesoRelativoSegmento
        Me.colSegmentosCompetitivosPESO_RELATIVO.DisplayFormat.FormatString = "p2"
        Me.colSegmentosCompetitivosPESO_RELATIVO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colSegmentosCompetitivosPESO_RELATIVO.FieldName = "PESO_RELATIVO"
        Me.colSegmentosCompetitivosPESO_RELATIVO.Name = "colSegmentosCompetitivosPESO_RELATIVO"
        Me.colSegmentosCompetitivosPESO_RELATIVO.Width = 190
        '
        'RepositoryItemTextEditPesoRelativoSegmento
        '
        Me.RepositoryItemTextEditPesoRelativoSegmento.AutoHeight = False
        Me.RepositoryItemTextEditPesoRelativoSegmento.DisplayFormat.FormatString = "p2"
        Me.RepositoryItemTextEditPesoRelativoSegmento.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.RepositoryItemTextEditPesoRelativoSegmento.EditFormat.FormatString = "p2"
        Me.RepositoryItemTextEditPesoRelativoSegmento.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.RepositoryItemTextEditPesoRelativoSegmento.Mask.EditMask = "p2"
        Me.RepositoryItemTextEditPesoRelativoSegmento.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEditPesoRelativoSegmento.Name = "RepositoryItemTextEditPesoRelativoSegmento"
        '
        'colSegmentosCompetitivosUsuario
        '
        Me.colSegmentosCompetitivosUsuario.Caption = "Usuario"
        Me.colSegmentosCompetitivosUsuario.FieldName = "usuario"
        Me.colSegmentosCompetitivosUsuario.Name = "colSegmentosCompetitivosUsuario"
        '
        'RepositoryItemComboBox15
        '
        Me.RepositoryItemComboBox15.AutoHeight = False
        Me.RepositoryItemComboBox15.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox15.Name = "RepositoryItemComboBox15"
        '
        'RepositoryItemPopupContainerEdit6
        '
        Me.RepositoryItemPopupContainerEdit6.AutoHeight = False
        Me.RepositoryItemPopupContainerEdit6.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemPopupContainerEdit6.Name = "RepositoryItemPopupContainerEdit6"
        '
        'RepositoryItemCheckedComboBoxEdit14
        '
        Me.RepositoryItemCheckedComboBoxEdit14.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit14.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit14.DataSource = Me.VITEMSBindingSource
        Me.RepositoryItemCheckedComboBoxEdit14.DisplayMember = "ITEM"
        Me.RepositoryItemCheckedComboBoxEdit14.Name = "RepositoryItemCheckedComboBoxEdit14"
        Me.RepositoryItemCheckedComboBoxEdit14.ValueMember = "ITEM_COD"
        '
        'RepositoryItemCheckedComboBoxEdit12
        '
        Me.RepositoryItemCheckedComboBoxEdit12.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit12.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit12.DataSource = Me.TdistribuidoresBindingSource
        Me.RepositoryItemCheckedComboBoxEdit12.DisplayMember = "fantasiacomercial"
        Me.RepositoryItemCheckedComboBoxEdit12.Name = "RepositoryItemCheckedComboBoxEdit12"
        Me.RepositoryItemCheckedComboBoxEdit12.ValueMember = "distribuidor"
        '
        'RepositoryItemCheckedComboBoxEdit13
        '
        Me.RepositoryItemCheckedComboBoxEdit13.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEdit13.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEdit13.DataSource = Me.VINTERFASEPOBLACIONBindingSource1
        Me.RepositoryItemCheckedComboBoxEdit13.DisplayMember = "POBLACION"
        Me.RepositoryItemCheckedComboBoxEdit13.Name = "RepositoryItemCheckedComboBoxEdit13"
        Me.RepositoryItemCheckedComboBoxEdit13.ValueMember = "POBL_COD"
        '
        'xtp_conf_st_Items
        '
        Me.xtp_conf_st_Items.Controls.Add(Me.SplitContainerControl_Items)
        Me.xtp_conf_st_Items.ImageOptions.Image = CType(resources.GetObject("xtp_conf_st_Items.ImageOptions.Image"), System.Drawing.Image)
        Me.xtp_conf_st_Items.Name = "xtp_conf_st_Items"
        Me.xtp_conf_st_Items.Size = New System.Drawing.Size(1628, 735)
        Me.xtp_conf_st_Items.Text = "Items(SKUs)"
        '
        'SplitContainerControl_Items
        '
        Me.SplitContainerControl_Items.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl_Items.Horizontal = False
        Me.SplitContainerControl_Items.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl_Items.Name = "SplitContainerControl_Items"
        '
        'SplitContainerControl_Items.Panel1
        '
        Me.SplitContainerControl_Items.Panel1.Controls.Add(Me.btnConfiguracionCyvetixCostosVentas)
        Me.SplitContainerControl_Items.Panel1.Controls.Add(Me.btnImprimeInformacionItems)
        Me.SplitContainerControl_Items.Panel1.Controls.Add(Me.btnrefreshItems)
        Me.SplitContainerControl_Items.Panel1.Controls.Add(Me.btnActualizacionCodigosItems)
        Me.SplitContainerControl_Items.Panel1.Controls.Add(Me.btnConfiguracionCombos)
        Me.SplitContainerControl_Items.Panel1.Controls.Add(Me.BindingNavigator_Items)
        Me.SplitContainerControl_Items.Panel1.MinSize = 33
        Me.SplitContainerControl_Items.Panel1.Text = "Panel1"
        '
        'SplitContainerControl_Items.Panel2
        '
        Me.SplitContainerControl_Items.Panel2.Controls.Add(Me.GridControl_Items)
        Me.SplitContainerControl_Items.Panel2.Text = "Panel2"
        Me.SplitContainerControl_Items.Size = New System.Drawing.Size(1628, 735)
        Me.SplitContainerControl_Items.SplitterPosition = 51
        Me.SplitContainerControl_Items.TabIndex = 72
        Me.SplitContainerControl_Items.Text = "SplitContainerControl_Items"
        '
        'btnImprimeInformacionItems
        '
        Me.btnImprimeInformacionItems.ImageOptions.Image = CType(resources.GetObject("btnImprimeInformacionItems.ImageOptions.Image"), System.Drawing.Image)
        Me.btnImprimeInformacionItems.Location = New System.Drawing.Point(1124, 3)
        Me.btnImprimeInformacionItems.Name = "btnImprimeInformacionItems"
        Me.btnImprimeInformacionItems.Size = New System.Drawing.Size(56, 44)
        Me.btnImprimeInformacionItems.TabIndex = 98
        '
        'btnrefreshItems
        '
        Me.btnrefreshItems.Image = CType(resources.GetObject("btnrefreshItems.Image"), System.Drawing.Image)
        Me.btnrefreshItems.Location = New System.Drawing.Point(370, 15)
        Me.btnrefreshItems.Name = "btnrefreshItems"
        Me.btnrefreshItems.Size = New System.Drawing.Size(37, 32)
        Me.btnrefreshItems.TabIndex = 67
        Me.btnrefreshItems.UseVisualStyleBackColor = True
        '
        'BindingNavigator_Items
        '
        Me.BindingNavigator_Items.AddNewItem = Me.ToolStripButton17
        Me.BindingNavigator_Items.BindingSource = Me.TITEMSBindingSource
        Me.BindingNavigator_Items.CountItem = Me.ToolStripLabel3
        Me.BindingNavigator_Items.DeleteItem = Me.ToolStripButton18
        Me.BindingNavigator_Items.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigator_Items.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BindingNavigator_Items.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton19, Me.ToolStripButton20, Me.ToolStripSeparator7, Me.ToolStripTextBox3, Me.ToolStripLabel3, Me.ToolStripSeparator8, Me.ToolStripButton21, Me.ToolStripButton22, Me.ToolStripSeparator9, Me.ToolStripButton17, Me.ToolStripButton18, Me.ToolStripButton23, Me.btnGrabarPresentacionesItems})
        Me.BindingNavigator_Items.Location = New System.Drawing.Point(0, 24)
        Me.BindingNavigator_Items.MoveFirstItem = Me.ToolStripButton19
        Me.BindingNavigator_Items.MoveLastItem = Me.ToolStripButton22
        Me.BindingNavigator_Items.MoveNextItem = Me.ToolStripButton21
        Me.BindingNavigator_Items.MovePreviousItem = Me.ToolStripButton20
        Me.BindingNavigator_Items.Name = "BindingNavigator_Items"
        Me.BindingNavigator_Items.PositionItem = Me.ToolStripTextBox3
        Me.BindingNavigator_Items.Size = New System.Drawing.Size(1628, 27)
        Me.BindingNavigator_Items.TabIndex = 68
        Me.BindingNavigator_Items.Text = "BindingNavigator1"
        '
        'ToolStripButton17
        '
        Me.ToolStripButton17.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton17.Image = CType(resources.GetObject("ToolStripButton17.Image"), System.Drawing.Image)
        Me.ToolStripButton17.Name = "ToolStripButton17"
        Me.ToolStripButton17.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton17.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton17.Text = "Add new"
        '
        'TITEMSBindingSource
        '
        Me.TITEMSBindingSource.DataMember = "T_ITEMS"
        Me.TITEMSBindingSource.DataSource = Me.DS_t_items_ADMIN
        '
        'DS_t_items_ADMIN
        '
        Me.DS_t_items_ADMIN.DataSetName = "DS_t_items_ADMIN"
        Me.DS_t_items_ADMIN.EnforceConstraints = False
        Me.DS_t_items_ADMIN.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(37, 24)
        Me.ToolStripLabel3.Text = "de {0}"
        Me.ToolStripLabel3.ToolTipText = "Total number of items"
        '
        'ToolStripButton18
        '
        Me.ToolStripButton18.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton18.Image = CType(resources.GetObject("ToolStripButton18.Image"), System.Drawing.Image)
        Me.ToolStripButton18.Name = "ToolStripButton18"
        Me.ToolStripButton18.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton18.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton18.Text = "Delete"
        '
        'ToolStripButton19
        '
        Me.ToolStripButton19.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton19.Image = CType(resources.GetObject("ToolStripButton19.Image"), System.Drawing.Image)
        Me.ToolStripButton19.Name = "ToolStripButton19"
        Me.ToolStripButton19.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton19.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton19.Text = "Move first"
        '
        'ToolStripButton20
        '
        Me.ToolStripButton20.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton20.Image = CType(resources.GetObject("ToolStripButton20.Image"), System.Drawing.Image)
        Me.ToolStripButton20.Name = "ToolStripButton20"
        Me.ToolStripButton20.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton20.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton20.Text = "Move previous"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripTextBox3
        '
        Me.ToolStripTextBox3.AccessibleName = "Position"
        Me.ToolStripTextBox3.AutoSize = False
        Me.ToolStripTextBox3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBox3.Name = "ToolStripTextBox3"
        Me.ToolStripTextBox3.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox3.Text = "0"
        Me.ToolStripTextBox3.ToolTipText = "Current position"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton21
        '
        Me.ToolStripButton21.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton21.Image = CType(resources.GetObject("ToolStripButton21.Image"), System.Drawing.Image)
        Me.ToolStripButton21.Name = "ToolStripButton21"
        Me.ToolStripButton21.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton21.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton21.Text = "Move next"
        '
        'ToolStripButton22
        '
        Me.ToolStripButton22.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton22.Image = CType(resources.GetObject("ToolStripButton22.Image"), System.Drawing.Image)
        Me.ToolStripButton22.Name = "ToolStripButton22"
        Me.ToolStripButton22.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton22.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton22.Text = "Move last"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton23
        '
        Me.ToolStripButton23.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton23.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton23.Name = "ToolStripButton23"
        Me.ToolStripButton23.Size = New System.Drawing.Size(23, 24)
        Me.ToolStripButton23.Text = "ToolStripButton1"
        '
        'btnGrabarPresentacionesItems
        '
        Me.btnGrabarPresentacionesItems.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGrabarPresentacionesItems.Image = CType(resources.GetObject("btnGrabarPresentacionesItems.Image"), System.Drawing.Image)
        Me.btnGrabarPresentacionesItems.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGrabarPresentacionesItems.Name = "btnGrabarPresentacionesItems"
        Me.btnGrabarPresentacionesItems.Size = New System.Drawing.Size(24, 24)
        Me.btnGrabarPresentacionesItems.Text = "Grabar Información"
        '
        'GridControl_Items
        '
        Me.GridControl_Items.DataSource = Me.TITEMSBindingSource
        Me.GridControl_Items.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl_Items.Location = New System.Drawing.Point(0, 0)
        Me.GridControl_Items.MainView = Me.GridViewGestionItemsListado
        Me.GridControl_Items.Name = "GridControl_Items"
        Me.GridControl_Items.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox6, Me.RepositoryItemPopupContainerEdit3, Me.RepositoryItemCheckedComboBoxEdit2, Me.RepositoryItemCheckedComboBoxEdit1, Me.RepositoryItemComboBox7, Me.RepositoryItemCheckedComboBoxEdit3, Me.RepositoryItemComboBox8, Me.RepositoryItemCheckedComboBoxEdit5, Me.RepositoryItemComboBox9, Me.RepositoryItemCheckedComboBoxEdit_SEGMENTOCOMPETITIVOItem, Me.RepositoryItemCheckedComboBoxEdit20, Me.RepositoryItemCheckedComboBoxEdit_V_LINEA, Me.RepositoryItemCheckedComboBoxCatalogosMarca, Me.RepositoryItemCheckedComboBoxCatalogosFamilia1, Me.RepositoryItemCheckedComboBoxCatalogosFamilia2, Me.RepositoryItemCheckedComboBoxCatalogosFamilia3, Me.RepositoryItemCheckedComboBoxCatalogosCategoria, Me.RepositoryItemCheckedComboBoxCatalogosVersion, Me.RepositoryItemCalcEdit2, Me.RepositoryItemCheckedComboBoxCatalogosTipo, Me.RepositoryItemPictureEdit2, Me.RepositoryItemComboBox1, Me.RepositoryItemSearchLookUpEdit_Familia1, Me.RepositoryItemSearchLookUpEdit_Familia2, Me.RepositoryItemSearchLookUpEdit_Familia3, Me.RepositoryItemSearchLookUpEdit_CATEGORIA, Me.RepositoryItemSearchLookUpEdit_VERSION, Me.RepositoryItemSearchLookUpEdit_SEGMENTOCOMPETITIVOItem, Me.RepositoryItemSearchLookUpEdit_MARCA, Me.RepositoryItemSearchLookUpEdit_LINEA, Me.RepositoryItemSearchLookUpEdit_TIPO, Me.RepositoryItemComboBox14, Me.RepositoryItemCheckedComboBoxEditItemAtributo1, Me.RepositoryItemCheckedComboBoxEditItemAtributo2, Me.RepositoryItemCheckedComboBoxEditItemAtributo3, Me.RepositoryItemCheckedComboBoxEditItemAtributo4, Me.RepositoryItemCheckedComboBoxEdit_MARCA, Me.RepositoryItemCheckedComboBoxEdit_Itemfamilia1, Me.RepositoryItemCheckedComboBoxEdit_Itemfamilia2, Me.RepositoryItemCheckedComboBoxEdit_Itemfamilia3, Me.RepositoryItemCheckedComboBoxEdit_ItemCategoria, Me.RepositoryItemLookUpEdit1, Me.RepositoryItemCheckedComboBoxEdit53, Me.RepositoryItemSearchLookUpEdit_cod_presentacion_ddd, Me.RepositoryItemSearchLookUpEdit_cod_presentacion_rx})
        Me.GridControl_Items.Size = New System.Drawing.Size(1628, 678)
        Me.GridControl_Items.TabIndex = 1
        Me.GridControl_Items.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewGestionItemsListado})
        '
        'GridViewGestionItemsListado
        '
        Me.GridViewGestionItemsListado.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewGestionItemsListado.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewGestionItemsListado.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewGestionItemsListado.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridViewGestionItemsListado.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridViewGestionItemsListado.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridViewGestionItemsListado.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridViewGestionItemsListado.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewGestionItemsListado.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridViewGestionItemsListado.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewGestionItemsListado.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridViewGestionItemsListado.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridViewGestionItemsListado.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridViewGestionItemsListado.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridViewGestionItemsListado.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewGestionItemsListado.Appearance.Empty.Options.UseBackColor = True
        Me.GridViewGestionItemsListado.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewGestionItemsListado.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridViewGestionItemsListado.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewGestionItemsListado.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewGestionItemsListado.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridViewGestionItemsListado.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridViewGestionItemsListado.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewGestionItemsListado.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridViewGestionItemsListado.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewGestionItemsListado.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewGestionItemsListado.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewGestionItemsListado.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridViewGestionItemsListado.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridViewGestionItemsListado.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridViewGestionItemsListado.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GridViewGestionItemsListado.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewGestionItemsListado.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewGestionItemsListado.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewGestionItemsListado.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridViewGestionItemsListado.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridViewGestionItemsListado.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.GridViewGestionItemsListado.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridViewGestionItemsListado.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewGestionItemsListado.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.GridViewGestionItemsListado.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewGestionItemsListado.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewGestionItemsListado.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewGestionItemsListado.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewGestionItemsListado.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewGestionItemsListado.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewGestionItemsListado.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridViewGestionItemsListado.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridViewGestionItemsListado.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridViewGestionItemsListado.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewGestionItemsListado.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewGestionItemsListado.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewGestionItemsListado.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridViewGestionItemsListado.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridViewGestionItemsListado.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridViewGestionItemsListado.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridViewGestionItemsListado.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridViewGestionItemsListado.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridViewGestionItemsListado.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridViewGestionItemsListado.Appearance.GroupFooter.Options.UseBorderColor = True
    End Sub

End Class
