<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCargaInformacionProcesos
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
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem2 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCargaInformacionProcesos))
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.gbMain = New System.Windows.Forms.GroupBox()
        Me.GridControlPrevisualizaCargas = New DevExpress.XtraGrid.GridControl()
        Me.GridViewPrevisualizaCargas = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnImportarDatos = New DevExpress.XtraEditors.SimpleButton()
        Me.CheckEdit_adicionarInformacion = New DevExpress.XtraEditors.CheckEdit()
        Me.lblFilePath = New System.Windows.Forms.Label()
        Me.txtDelimiter = New System.Windows.Forms.TextBox()
        Me.label2 = New System.Windows.Forms.Label()
        Me.cmbCombodeFormatos = New System.Windows.Forms.ComboBox()
        Me.label1 = New System.Windows.Forms.Label()
        Me.cbColNameHeader = New System.Windows.Forms.CheckBox()
        Me.lbPeriodo = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnborrarInformacion = New System.Windows.Forms.Button()
        Me.lbl_borrarInformacion = New System.Windows.Forms.Label()
        Me.cbAnioMesDataBorrar = New System.Windows.Forms.ComboBox()
        Me.btnRefrescarInformacionRotacion = New System.Windows.Forms.Button()
        Me.lbl_registrosPrevisualizados = New DevExpress.XtraEditors.LabelControl()
        Me.lbl_registrosGrabados = New DevExpress.XtraEditors.LabelControl()
        Me.cbDistribuidor = New System.Windows.Forms.ComboBox()
        Me.lbDistribuidor = New DevExpress.XtraEditors.LabelControl()
        Me.btnGrabarInformacion = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButtonDescargarFormatosCargaP360 = New DevExpress.XtraEditors.SimpleButton()
        Me.cbFuenteInformacion = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.SplitContainerControlPCMMain = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SplitContainerControlPCMMainUpper = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupControlPCMPrevisualizarInformacion = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButtonAllPeriodsFromFile = New DevExpress.XtraEditors.SimpleButton()
        Me.ToolTipControllerCargasMasivas = New DevExpress.Utils.ToolTipController(Me.components)
        Me.beArchivo = New DevExpress.XtraEditors.ButtonEdit()
        Me.cbPeriodo = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.GroupControlPCMCargarInformacion = New DevExpress.XtraEditors.GroupControl()
        Me.gbMain.SuspendLayout()
        CType(Me.GridControlPrevisualizaCargas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewPrevisualizaCargas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit_adicionarInformacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbFuenteInformacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlPCMMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlPCMMain.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlPCMMain.Panel1.SuspendLayout()
        CType(Me.SplitContainerControlPCMMain.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlPCMMain.Panel2.SuspendLayout()
        Me.SplitContainerControlPCMMain.SuspendLayout()
        CType(Me.SplitContainerControlPCMMainUpper, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlPCMMainUpper.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlPCMMainUpper.Panel1.SuspendLayout()
        CType(Me.SplitContainerControlPCMMainUpper.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlPCMMainUpper.Panel2.SuspendLayout()
        Me.SplitContainerControlPCMMainUpper.SuspendLayout()
        CType(Me.GroupControlPCMPrevisualizarInformacion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControlPCMPrevisualizarInformacion.SuspendLayout()
        CType(Me.beArchivo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPeriodo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControlPCMCargarInformacion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControlPCMCargarInformacion.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbMain
        '
        Me.gbMain.BackColor = System.Drawing.Color.LightSteelBlue
        Me.gbMain.Controls.Add(Me.GridControlPrevisualizaCargas)
        Me.gbMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbMain.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.gbMain.Location = New System.Drawing.Point(0, 0)
        Me.gbMain.Name = "gbMain"
        Me.gbMain.Size = New System.Drawing.Size(1441, 489)
        Me.gbMain.TabIndex = 1
        Me.gbMain.TabStop = False
        '
        'GridControlPrevisualizaCargas
        '
        Me.GridControlPrevisualizaCargas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlPrevisualizaCargas.Location = New System.Drawing.Point(3, 17)
        Me.GridControlPrevisualizaCargas.MainView = Me.GridViewPrevisualizaCargas
        Me.GridControlPrevisualizaCargas.Name = "GridControlPrevisualizaCargas"
        Me.GridControlPrevisualizaCargas.Size = New System.Drawing.Size(1435, 469)
        Me.GridControlPrevisualizaCargas.TabIndex = 62
        Me.GridControlPrevisualizaCargas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewPrevisualizaCargas})
        '
        'GridViewPrevisualizaCargas
        '
        Me.GridViewPrevisualizaCargas.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPrevisualizaCargas.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewPrevisualizaCargas.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPrevisualizaCargas.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridViewPrevisualizaCargas.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridViewPrevisualizaCargas.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridViewPrevisualizaCargas.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridViewPrevisualizaCargas.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewPrevisualizaCargas.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridViewPrevisualizaCargas.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewPrevisualizaCargas.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridViewPrevisualizaCargas.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridViewPrevisualizaCargas.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridViewPrevisualizaCargas.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridViewPrevisualizaCargas.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewPrevisualizaCargas.Appearance.Empty.Options.UseBackColor = True
        Me.GridViewPrevisualizaCargas.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPrevisualizaCargas.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridViewPrevisualizaCargas.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewPrevisualizaCargas.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewPrevisualizaCargas.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridViewPrevisualizaCargas.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridViewPrevisualizaCargas.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPrevisualizaCargas.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridViewPrevisualizaCargas.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPrevisualizaCargas.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewPrevisualizaCargas.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewPrevisualizaCargas.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridViewPrevisualizaCargas.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridViewPrevisualizaCargas.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridViewPrevisualizaCargas.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.GridViewPrevisualizaCargas.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPrevisualizaCargas.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewPrevisualizaCargas.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewPrevisualizaCargas.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridViewPrevisualizaCargas.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridViewPrevisualizaCargas.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.GridViewPrevisualizaCargas.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridViewPrevisualizaCargas.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewPrevisualizaCargas.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.GridViewPrevisualizaCargas.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewPrevisualizaCargas.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewPrevisualizaCargas.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewPrevisualizaCargas.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPrevisualizaCargas.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPrevisualizaCargas.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewPrevisualizaCargas.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridViewPrevisualizaCargas.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridViewPrevisualizaCargas.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridViewPrevisualizaCargas.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPrevisualizaCargas.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPrevisualizaCargas.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewPrevisualizaCargas.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridViewPrevisualizaCargas.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridViewPrevisualizaCargas.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridViewPrevisualizaCargas.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridViewPrevisualizaCargas.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GridViewPrevisualizaCargas.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridViewPrevisualizaCargas.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridViewPrevisualizaCargas.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridViewPrevisualizaCargas.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridViewPrevisualizaCargas.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.GridViewPrevisualizaCargas.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridViewPrevisualizaCargas.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewPrevisualizaCargas.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewPrevisualizaCargas.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridViewPrevisualizaCargas.Appearance.GroupPanel.Options.UseFont = True
        Me.GridViewPrevisualizaCargas.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridViewPrevisualizaCargas.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewPrevisualizaCargas.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridViewPrevisualizaCargas.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridViewPrevisualizaCargas.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridViewPrevisualizaCargas.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPrevisualizaCargas.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPrevisualizaCargas.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewPrevisualizaCargas.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewPrevisualizaCargas.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridViewPrevisualizaCargas.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridViewPrevisualizaCargas.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridViewPrevisualizaCargas.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridViewPrevisualizaCargas.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridViewPrevisualizaCargas.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPrevisualizaCargas.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewPrevisualizaCargas.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewPrevisualizaCargas.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPrevisualizaCargas.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridViewPrevisualizaCargas.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.GridViewPrevisualizaCargas.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridViewPrevisualizaCargas.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewPrevisualizaCargas.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridViewPrevisualizaCargas.Appearance.OddRow.Options.UseBackColor = True
        Me.GridViewPrevisualizaCargas.Appearance.OddRow.Options.UseForeColor = True
        Me.GridViewPrevisualizaCargas.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridViewPrevisualizaCargas.Appearance.Preview.BackColor2 = System.Drawing.Color.White
        Me.GridViewPrevisualizaCargas.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.GridViewPrevisualizaCargas.Appearance.Preview.Options.UseBackColor = True
        Me.GridViewPrevisualizaCargas.Appearance.Preview.Options.UseForeColor = True
        Me.GridViewPrevisualizaCargas.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridViewPrevisualizaCargas.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridViewPrevisualizaCargas.Appearance.Row.Options.UseBackColor = True
        Me.GridViewPrevisualizaCargas.Appearance.Row.Options.UseForeColor = True
        Me.GridViewPrevisualizaCargas.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridViewPrevisualizaCargas.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GridViewPrevisualizaCargas.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridViewPrevisualizaCargas.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.GridViewPrevisualizaCargas.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewPrevisualizaCargas.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewPrevisualizaCargas.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewPrevisualizaCargas.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewPrevisualizaCargas.Appearance.VertLine.Options.UseBackColor = True
        Me.GridViewPrevisualizaCargas.GridControl = Me.GridControlPrevisualizaCargas
        Me.GridViewPrevisualizaCargas.IndicatorWidth = 44
        Me.GridViewPrevisualizaCargas.Name = "GridViewPrevisualizaCargas"
        Me.GridViewPrevisualizaCargas.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewPrevisualizaCargas.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewPrevisualizaCargas.OptionsView.ShowFooter = True
        '
        'btnImportarDatos
        '
        Me.btnImportarDatos.Appearance.BackColor = System.Drawing.Color.PowderBlue
        Me.btnImportarDatos.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImportarDatos.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnImportarDatos.Appearance.Options.UseBackColor = True
        Me.btnImportarDatos.Appearance.Options.UseFont = True
        Me.btnImportarDatos.Appearance.Options.UseForeColor = True
        Me.btnImportarDatos.ImageOptions.SvgImageColorizationMode = DevExpress.Utils.SvgImageColorizationMode.None
        Me.btnImportarDatos.Location = New System.Drawing.Point(323, 164)
        Me.btnImportarDatos.Name = "btnImportarDatos"
        Me.btnImportarDatos.Size = New System.Drawing.Size(193, 36)
        Me.btnImportarDatos.TabIndex = 118
        Me.btnImportarDatos.Text = "PREVISUALIZAR DATOS"
        '
        'CheckEdit_adicionarInformacion
        '
        Me.CheckEdit_adicionarInformacion.Location = New System.Drawing.Point(536, 173)
        Me.CheckEdit_adicionarInformacion.Name = "CheckEdit_adicionarInformacion"
        Me.CheckEdit_adicionarInformacion.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.CheckEdit_adicionarInformacion.Properties.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.CheckEdit_adicionarInformacion.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit_adicionarInformacion.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit_adicionarInformacion.Properties.Caption = "¿Adicionar información en esta carga?"
        Me.CheckEdit_adicionarInformacion.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.CheckEdit_adicionarInformacion.Size = New System.Drawing.Size(223, 19)
        ToolTipTitleItem3.Text = "Adicionar información a la carga actual"
        ToolTipItem3.LeftIndent = 6
        ToolTipTitleItem4.LeftIndent = 6
        ToolTipTitleItem4.Text = "opción para adicionar información"
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        SuperToolTip3.Items.Add(ToolTipSeparatorItem2)
        SuperToolTip3.Items.Add(ToolTipTitleItem4)
        Me.CheckEdit_adicionarInformacion.SuperTip = SuperToolTip3
        Me.CheckEdit_adicionarInformacion.TabIndex = 116
        Me.CheckEdit_adicionarInformacion.Visible = False
        '
        'lblFilePath
        '
        Me.lblFilePath.Location = New System.Drawing.Point(158, 79)
        Me.lblFilePath.Name = "lblFilePath"
        Me.lblFilePath.Size = New System.Drawing.Size(52, 20)
        Me.lblFilePath.TabIndex = 12
        Me.lblFilePath.Text = "Archivo:"
        Me.lblFilePath.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDelimiter
        '
        Me.txtDelimiter.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtDelimiter.Enabled = False
        Me.txtDelimiter.Location = New System.Drawing.Point(651, 123)
        Me.txtDelimiter.MaxLength = 1
        Me.txtDelimiter.Name = "txtDelimiter"
        Me.txtDelimiter.Size = New System.Drawing.Size(28, 21)
        Me.txtDelimiter.TabIndex = 10
        Me.txtDelimiter.Text = "|"
        '
        'label2
        '
        Me.label2.Location = New System.Drawing.Point(554, 122)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(100, 23)
        Me.label2.TabIndex = 9
        Me.label2.Text = "Delimitador(|/-,;):"
        Me.label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbCombodeFormatos
        '
        Me.cmbCombodeFormatos.BackColor = System.Drawing.SystemColors.Info
        Me.cmbCombodeFormatos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmbCombodeFormatos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCombodeFormatos.Items.AddRange(New Object() {"CSV Delimited", "Tab Delimited", "Custom Delimited"})
        Me.cmbCombodeFormatos.Location = New System.Drawing.Point(323, 123)
        Me.cmbCombodeFormatos.Name = "cmbCombodeFormatos"
        Me.cmbCombodeFormatos.Size = New System.Drawing.Size(211, 21)
        Me.cmbCombodeFormatos.TabIndex = 8
        '
        'label1
        '
        Me.label1.Location = New System.Drawing.Point(158, 122)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(48, 23)
        Me.label1.TabIndex = 7
        Me.label1.Text = "Formato:"
        Me.label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbColNameHeader
        '
        Me.cbColNameHeader.Checked = True
        Me.cbColNameHeader.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbColNameHeader.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cbColNameHeader.Location = New System.Drawing.Point(935, 77)
        Me.cbColNameHeader.Name = "cbColNameHeader"
        Me.cbColNameHeader.Size = New System.Drawing.Size(180, 24)
        Me.cbColNameHeader.TabIndex = 6
        Me.cbColNameHeader.Text = "Incluir Cabecera de Archivos"
        '
        'lbPeriodo
        '
        Me.lbPeriodo.Location = New System.Drawing.Point(691, 37)
        Me.lbPeriodo.Name = "lbPeriodo"
        Me.lbPeriodo.Size = New System.Drawing.Size(40, 13)
        Me.lbPeriodo.TabIndex = 40
        Me.lbPeriodo.Text = "Periodo:"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(158, 37)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(144, 13)
        Me.LabelControl1.TabIndex = 37
        Me.LabelControl1.Text = "Tipo de Información a Cargar:"
        '
        'btnborrarInformacion
        '
        Me.btnborrarInformacion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnborrarInformacion.Location = New System.Drawing.Point(1293, 34)
        Me.btnborrarInformacion.Name = "btnborrarInformacion"
        Me.btnborrarInformacion.Size = New System.Drawing.Size(109, 32)
        Me.btnborrarInformacion.TabIndex = 61
        Me.btnborrarInformacion.Text = "Borrar Información"
        Me.btnborrarInformacion.UseVisualStyleBackColor = True
        Me.btnborrarInformacion.Visible = False
        '
        'lbl_borrarInformacion
        '
        Me.lbl_borrarInformacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_borrarInformacion.ForeColor = System.Drawing.SystemColors.InfoText
        Me.lbl_borrarInformacion.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lbl_borrarInformacion.Location = New System.Drawing.Point(1009, 41)
        Me.lbl_borrarInformacion.Name = "lbl_borrarInformacion"
        Me.lbl_borrarInformacion.Size = New System.Drawing.Size(128, 21)
        Me.lbl_borrarInformacion.TabIndex = 60
        Me.lbl_borrarInformacion.Text = "Borrar información :"
        Me.lbl_borrarInformacion.Visible = False
        '
        'cbAnioMesDataBorrar
        '
        Me.cbAnioMesDataBorrar.AccessibleDescription = "Combo Exclusion Items"
        Me.cbAnioMesDataBorrar.AccessibleName = "Combo Exclusion Items"
        Me.cbAnioMesDataBorrar.ItemHeight = 13
        Me.cbAnioMesDataBorrar.Location = New System.Drawing.Point(1143, 41)
        Me.cbAnioMesDataBorrar.Name = "cbAnioMesDataBorrar"
        Me.cbAnioMesDataBorrar.Size = New System.Drawing.Size(98, 21)
        Me.cbAnioMesDataBorrar.TabIndex = 59
        Me.cbAnioMesDataBorrar.Visible = False
        '
        'btnRefrescarInformacionRotacion
        '
        Me.btnRefrescarInformacionRotacion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRefrescarInformacionRotacion.Image = CType(resources.GetObject("btnRefrescarInformacionRotacion.Image"), System.Drawing.Image)
        Me.btnRefrescarInformacionRotacion.Location = New System.Drawing.Point(1244, 36)
        Me.btnRefrescarInformacionRotacion.Name = "btnRefrescarInformacionRotacion"
        Me.btnRefrescarInformacionRotacion.Size = New System.Drawing.Size(37, 30)
        Me.btnRefrescarInformacionRotacion.TabIndex = 62
        Me.btnRefrescarInformacionRotacion.UseVisualStyleBackColor = True
        Me.btnRefrescarInformacionRotacion.Visible = False
        '
        'lbl_registrosPrevisualizados
        '
        Me.lbl_registrosPrevisualizados.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_registrosPrevisualizados.Appearance.Options.UseFont = True
        Me.lbl_registrosPrevisualizados.Location = New System.Drawing.Point(204, 34)
        Me.lbl_registrosPrevisualizados.Name = "lbl_registrosPrevisualizados"
        Me.lbl_registrosPrevisualizados.Size = New System.Drawing.Size(45, 11)
        Me.lbl_registrosPrevisualizados.TabIndex = 63
        Me.lbl_registrosPrevisualizados.Text = "Info carga:"
        '
        'lbl_registrosGrabados
        '
        Me.lbl_registrosGrabados.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_registrosGrabados.Appearance.Options.UseFont = True
        Me.lbl_registrosGrabados.Location = New System.Drawing.Point(204, 51)
        Me.lbl_registrosGrabados.Name = "lbl_registrosGrabados"
        Me.lbl_registrosGrabados.Size = New System.Drawing.Size(56, 11)
        Me.lbl_registrosGrabados.TabIndex = 64
        Me.lbl_registrosGrabados.Text = "Info grabado:"
        '
        'cbDistribuidor
        '
        Me.cbDistribuidor.AccessibleDescription = "Combo Exclusion Items"
        Me.cbDistribuidor.AccessibleName = "Combo Exclusion Items"
        Me.cbDistribuidor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbDistribuidor.ItemHeight = 16
        Me.cbDistribuidor.Location = New System.Drawing.Point(997, 31)
        Me.cbDistribuidor.Name = "cbDistribuidor"
        Me.cbDistribuidor.Size = New System.Drawing.Size(180, 24)
        Me.cbDistribuidor.TabIndex = 66
        Me.cbDistribuidor.Visible = False
        '
        'lbDistribuidor
        '
        Me.lbDistribuidor.Location = New System.Drawing.Point(935, 37)
        Me.lbDistribuidor.Name = "lbDistribuidor"
        Me.lbDistribuidor.Size = New System.Drawing.Size(58, 13)
        Me.lbDistribuidor.TabIndex = 67
        Me.lbDistribuidor.Text = "Distribuidor:"
        Me.lbDistribuidor.Visible = False
        '
        'btnGrabarInformacion
        '
        Me.btnGrabarInformacion.Appearance.BackColor = System.Drawing.Color.PowderBlue
        Me.btnGrabarInformacion.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGrabarInformacion.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnGrabarInformacion.Appearance.Options.UseBackColor = True
        Me.btnGrabarInformacion.Appearance.Options.UseFont = True
        Me.btnGrabarInformacion.Appearance.Options.UseForeColor = True
        Me.btnGrabarInformacion.ImageOptions.SvgImageColorizationMode = DevExpress.Utils.SvgImageColorizationMode.None
        Me.btnGrabarInformacion.Location = New System.Drawing.Point(21, 30)
        Me.btnGrabarInformacion.Name = "btnGrabarInformacion"
        Me.btnGrabarInformacion.Size = New System.Drawing.Size(177, 36)
        Me.btnGrabarInformacion.TabIndex = 119
        Me.btnGrabarInformacion.Text = "GRABAR INFORMACION"
        '
        'SimpleButtonDescargarFormatosCargaP360
        '
        Me.SimpleButtonDescargarFormatosCargaP360.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.SimpleButtonDescargarFormatosCargaP360.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButtonDescargarFormatosCargaP360.Appearance.ForeColor = System.Drawing.Color.Black
        Me.SimpleButtonDescargarFormatosCargaP360.Appearance.Options.UseBackColor = True
        Me.SimpleButtonDescargarFormatosCargaP360.Appearance.Options.UseFont = True
        Me.SimpleButtonDescargarFormatosCargaP360.Appearance.Options.UseForeColor = True
        Me.SimpleButtonDescargarFormatosCargaP360.ImageOptions.Image = CType(resources.GetObject("SimpleButtonDescargarFormatosCargaP360.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButtonDescargarFormatosCargaP360.ImageOptions.SvgImageColorizationMode = DevExpress.Utils.SvgImageColorizationMode.None
        Me.SimpleButtonDescargarFormatosCargaP360.Location = New System.Drawing.Point(635, 25)
        Me.SimpleButtonDescargarFormatosCargaP360.Name = "SimpleButtonDescargarFormatosCargaP360"
        Me.SimpleButtonDescargarFormatosCargaP360.Size = New System.Drawing.Size(40, 37)
        Me.SimpleButtonDescargarFormatosCargaP360.TabIndex = 122
        Me.SimpleButtonDescargarFormatosCargaP360.ToolTip = "Descargar las plantillas para carga masiva y periódica de información en la plata" &
    "forma P360°"
        '
        'cbFuenteInformacion
        '
        Me.cbFuenteInformacion.Location = New System.Drawing.Point(323, 33)
        Me.cbFuenteInformacion.Name = "cbFuenteInformacion"
        Me.cbFuenteInformacion.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbFuenteInformacion.Size = New System.Drawing.Size(300, 20)
        Me.cbFuenteInformacion.TabIndex = 124
        '
        'SplitContainerControlPCMMain
        '
        Me.SplitContainerControlPCMMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlPCMMain.Horizontal = False
        Me.SplitContainerControlPCMMain.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControlPCMMain.Name = "SplitContainerControlPCMMain"
        '
        'SplitContainerControlPCMMain.Panel1
        '
        Me.SplitContainerControlPCMMain.Panel1.Controls.Add(Me.SplitContainerControlPCMMainUpper)
        Me.SplitContainerControlPCMMain.Panel1.Text = "Panel1"
        '
        'SplitContainerControlPCMMain.Panel2
        '
        Me.SplitContainerControlPCMMain.Panel2.Controls.Add(Me.GroupControlPCMCargarInformacion)
        Me.SplitContainerControlPCMMain.Panel2.Text = "Panel2"
        Me.SplitContainerControlPCMMain.Size = New System.Drawing.Size(1441, 802)
        Me.SplitContainerControlPCMMain.SplitterPosition = 712
        Me.SplitContainerControlPCMMain.TabIndex = 125
        '
        'SplitContainerControlPCMMainUpper
        '
        Me.SplitContainerControlPCMMainUpper.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlPCMMainUpper.Horizontal = False
        Me.SplitContainerControlPCMMainUpper.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControlPCMMainUpper.Name = "SplitContainerControlPCMMainUpper"
        '
        'SplitContainerControlPCMMainUpper.Panel1
        '
        Me.SplitContainerControlPCMMainUpper.Panel1.Controls.Add(Me.GroupControlPCMPrevisualizarInformacion)
        Me.SplitContainerControlPCMMainUpper.Panel1.Text = "Panel1"
        '
        'SplitContainerControlPCMMainUpper.Panel2
        '
        Me.SplitContainerControlPCMMainUpper.Panel2.Controls.Add(Me.gbMain)
        Me.SplitContainerControlPCMMainUpper.Panel2.Text = "Panel2"
        Me.SplitContainerControlPCMMainUpper.Size = New System.Drawing.Size(1441, 712)
        Me.SplitContainerControlPCMMainUpper.SplitterPosition = 215
        Me.SplitContainerControlPCMMainUpper.TabIndex = 0
        '
        'GroupControlPCMPrevisualizarInformacion
        '
        Me.GroupControlPCMPrevisualizarInformacion.Controls.Add(Me.SimpleButtonAllPeriodsFromFile)
        Me.GroupControlPCMPrevisualizarInformacion.Controls.Add(Me.beArchivo)
        Me.GroupControlPCMPrevisualizarInformacion.Controls.Add(Me.btnImportarDatos)
        Me.GroupControlPCMPrevisualizarInformacion.Controls.Add(Me.cbFuenteInformacion)
        Me.GroupControlPCMPrevisualizarInformacion.Controls.Add(Me.LabelControl1)
        Me.GroupControlPCMPrevisualizarInformacion.Controls.Add(Me.CheckEdit_adicionarInformacion)
        Me.GroupControlPCMPrevisualizarInformacion.Controls.Add(Me.SimpleButtonDescargarFormatosCargaP360)
        Me.GroupControlPCMPrevisualizarInformacion.Controls.Add(Me.lblFilePath)
        Me.GroupControlPCMPrevisualizarInformacion.Controls.Add(Me.lbDistribuidor)
        Me.GroupControlPCMPrevisualizarInformacion.Controls.Add(Me.txtDelimiter)
        Me.GroupControlPCMPrevisualizarInformacion.Controls.Add(Me.label2)
        Me.GroupControlPCMPrevisualizarInformacion.Controls.Add(Me.cbDistribuidor)
        Me.GroupControlPCMPrevisualizarInformacion.Controls.Add(Me.cmbCombodeFormatos)
        Me.GroupControlPCMPrevisualizarInformacion.Controls.Add(Me.lbPeriodo)
        Me.GroupControlPCMPrevisualizarInformacion.Controls.Add(Me.label1)
        Me.GroupControlPCMPrevisualizarInformacion.Controls.Add(Me.cbColNameHeader)
        Me.GroupControlPCMPrevisualizarInformacion.Controls.Add(Me.cbPeriodo)
        Me.GroupControlPCMPrevisualizarInformacion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControlPCMPrevisualizarInformacion.Location = New System.Drawing.Point(0, 0)
        Me.GroupControlPCMPrevisualizarInformacion.Name = "GroupControlPCMPrevisualizarInformacion"
        Me.GroupControlPCMPrevisualizarInformacion.Size = New System.Drawing.Size(1441, 215)
        Me.GroupControlPCMPrevisualizarInformacion.TabIndex = 0
        '
        'SimpleButtonAllPeriodsFromFile
        '
        Me.SimpleButtonAllPeriodsFromFile.ImageOptions.Image = My.Resources.forcetesting_32x32
        Me.SimpleButtonAllPeriodsFromFile.Location = New System.Drawing.Point(877, 24)
        Me.SimpleButtonAllPeriodsFromFile.Name = "SimpleButtonAllPeriodsFromFile"
        Me.SimpleButtonAllPeriodsFromFile.Size = New System.Drawing.Size(41, 38)
        ToolTipTitleItem5.Text = "Auto-Detectar Periodos"
        ToolTipItem4.Text = resources.GetString("ToolTipItem2.Text")
        SuperToolTip4.Items.Add(ToolTipTitleItem5)
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.SimpleButtonAllPeriodsFromFile.SuperTip = SuperToolTip4
        Me.SimpleButtonAllPeriodsFromFile.TabIndex = 127
        Me.SimpleButtonAllPeriodsFromFile.ToolTipController = Me.ToolTipControllerCargasMasivas
        '
        'ToolTipControllerCargasMasivas
        '
        Me.ToolTipControllerCargasMasivas.KeepWhileHovered = True
        '
        'beArchivo
        '
        Me.beArchivo.Location = New System.Drawing.Point(323, 79)
        Me.beArchivo.Name = "beArchivo"
        Me.beArchivo.Properties.Appearance.BackColor = System.Drawing.Color.PowderBlue
        Me.beArchivo.Properties.Appearance.Options.UseBackColor = True
        Me.beArchivo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.beArchivo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.beArchivo.Size = New System.Drawing.Size(595, 20)
        Me.beArchivo.TabIndex = 126
        '
        'cbPeriodo
        '
        Me.cbPeriodo.Location = New System.Drawing.Point(735, 33)
        Me.cbPeriodo.Name = "cbPeriodo"
        Me.cbPeriodo.Properties.AllowMultiSelect = True
        Me.cbPeriodo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbPeriodo.Size = New System.Drawing.Size(136, 20)
        Me.cbPeriodo.TabIndex = 125
        '
        'GroupControlPCMCargarInformacion
        '
        Me.GroupControlPCMCargarInformacion.Controls.Add(Me.btnGrabarInformacion)
        Me.GroupControlPCMCargarInformacion.Controls.Add(Me.lbl_registrosPrevisualizados)
        Me.GroupControlPCMCargarInformacion.Controls.Add(Me.lbl_registrosGrabados)
        Me.GroupControlPCMCargarInformacion.Controls.Add(Me.lbl_borrarInformacion)
        Me.GroupControlPCMCargarInformacion.Controls.Add(Me.cbAnioMesDataBorrar)
        Me.GroupControlPCMCargarInformacion.Controls.Add(Me.btnborrarInformacion)
        Me.GroupControlPCMCargarInformacion.Controls.Add(Me.btnRefrescarInformacionRotacion)
        Me.GroupControlPCMCargarInformacion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControlPCMCargarInformacion.Location = New System.Drawing.Point(0, 0)
        Me.GroupControlPCMCargarInformacion.Name = "GroupControlPCMCargarInformacion"
        Me.GroupControlPCMCargarInformacion.Size = New System.Drawing.Size(1441, 82)
        Me.GroupControlPCMCargarInformacion.TabIndex = 0
        '
        'frmCargaInformacionProcesos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1441, 802)
        Me.Controls.Add(Me.SplitContainerControlPCMMain)
        Me.MaximizeBox = False
        Me.Name = "frmCargaInformacionProcesos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Plataforma de carga de Información Procesos Pharma360"
        Me.gbMain.ResumeLayout(False)
        CType(Me.GridControlPrevisualizaCargas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewPrevisualizaCargas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit_adicionarInformacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbFuenteInformacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControlPCMMain.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPCMMain.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControlPCMMain.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPCMMain.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControlPCMMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPCMMain.ResumeLayout(False)
        CType(Me.SplitContainerControlPCMMainUpper.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPCMMainUpper.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControlPCMMainUpper.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPCMMainUpper.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControlPCMMainUpper, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlPCMMainUpper.ResumeLayout(False)
        CType(Me.GroupControlPCMPrevisualizarInformacion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlPCMPrevisualizarInformacion.ResumeLayout(False)
        Me.GroupControlPCMPrevisualizarInformacion.PerformLayout()
        CType(Me.beArchivo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbPeriodo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControlPCMCargarInformacion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlPCMCargarInformacion.ResumeLayout(False)
        Me.GroupControlPCMCargarInformacion.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Private WithEvents gbMain As GroupBox
    Private WithEvents lblFilePath As Label
    Private WithEvents txtDelimiter As TextBox
    Private WithEvents label2 As Label
    Private WithEvents cmbCombodeFormatos As ComboBox
    Private WithEvents label1 As Label
    Private WithEvents cbColNameHeader As CheckBox
    Friend WithEvents lbPeriodo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnRefrescarInformacionRotacion As Button
    Friend WithEvents btnborrarInformacion As Button
    Friend WithEvents lbl_borrarInformacion As Label
    Friend WithEvents cbAnioMesDataBorrar As ComboBox
    Friend WithEvents lbl_registrosPrevisualizados As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl_registrosGrabados As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControlPrevisualizaCargas As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewPrevisualizaCargas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents cbDistribuidor As ComboBox
    Friend WithEvents lbDistribuidor As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CheckEdit_adicionarInformacion As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnImportarDatos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnGrabarInformacion As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButtonDescargarFormatosCargaP360 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cbFuenteInformacion As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents SplitContainerControlPCMMain As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents SplitContainerControlPCMMainUpper As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GroupControlPCMPrevisualizarInformacion As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControlPCMCargarInformacion As DevExpress.XtraEditors.GroupControl
    Friend WithEvents beArchivo As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents cbPeriodo As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents SimpleButtonAllPeriodsFromFile As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ToolTipControllerCargasMasivas As DevExpress.Utils.ToolTipController
End Class
