<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControlConfiguracionLookandFeelPharma360
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.ColorPickEditColorTextoBotonSinFocoP360 = New DevExpress.XtraEditors.ColorPickEdit()
        Me.SimpleButtonAplicarTemaP360 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.ComboBoxEditTemasSkinsP360 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.SplitContainerControlLookandFeel = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SplitContainerControlLookandFeel_A = New DevExpress.XtraEditors.SplitContainerControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.SplitContainerControlLookandFeel_B = New DevExpress.XtraEditors.SplitContainerControl()
        Me.LabelControlNombreDashboardVigente = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.LabelControlColorTextoBotonSinFocoP360 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControlColorTextoBotonCallToActionP360 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControlColorFondoBotonSinFocoP360 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControlColorFondoBotonCallToActionP360 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControlColorFondoOpcionSugeridaaSeleccionarCallToActionP360 = New DevExpress.XtraEditors.LabelControl()
        Me.ColorPickEditColorFondoBotonCallToActionP360 = New DevExpress.XtraEditors.ColorPickEdit()
        Me.ColorPickEditColorTextoBotonCallToActionP360 = New DevExpress.XtraEditors.ColorPickEdit()
        Me.ColorPickEditColorFondoBotonSinFocoP360 = New DevExpress.XtraEditors.ColorPickEdit()
        Me.ColorPickEditColorFondoOpcionSugeridaaSeleccionarCallToActionP360 = New DevExpress.XtraEditors.ColorPickEdit()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.ColorPickEditColorSerieDataMercadoP360 = New DevExpress.XtraEditors.ColorPickEdit()
        Me.ColorPickEditColorSerieDataLaboratorioP360 = New DevExpress.XtraEditors.ColorPickEdit()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.ColorPickEditColorSerieRotacionAnteriorP360 = New DevExpress.XtraEditors.ColorPickEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.ColorPickEditColorSerieRotacionP360 = New DevExpress.XtraEditors.ColorPickEdit()
        Me.ColorPickEditColorSeriePlanRotacionP360 = New DevExpress.XtraEditors.ColorPickEdit()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.ColorPickEditColorSerieCumplimientoP360 = New DevExpress.XtraEditors.ColorPickEdit()
        Me.ColorPickEditColorSerieVentasAnteriorP360 = New DevExpress.XtraEditors.ColorPickEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.ColorPickEditColorSerieVentasP360 = New DevExpress.XtraEditors.ColorPickEdit()
        Me.ColorPickEditColorSeriePlanVentasP360 = New DevExpress.XtraEditors.ColorPickEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButtonAplicarAparienciaComponentes = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.ColorPickEditColorTextoBotonSinFocoP360.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEditTemasSkinsP360.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlLookandFeel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlLookandFeel.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlLookandFeel.Panel1.SuspendLayout()
        CType(Me.SplitContainerControlLookandFeel.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlLookandFeel.Panel2.SuspendLayout()
        Me.SplitContainerControlLookandFeel.SuspendLayout()
        CType(Me.SplitContainerControlLookandFeel_A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlLookandFeel_A.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlLookandFeel_A.Panel1.SuspendLayout()
        CType(Me.SplitContainerControlLookandFeel_A.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlLookandFeel_A.Panel2.SuspendLayout()
        Me.SplitContainerControlLookandFeel_A.SuspendLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlLookandFeel_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlLookandFeel_B.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlLookandFeel_B.Panel1.SuspendLayout()
        CType(Me.SplitContainerControlLookandFeel_B.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlLookandFeel_B.Panel2.SuspendLayout()
        Me.SplitContainerControlLookandFeel_B.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.ColorPickEditColorFondoBotonCallToActionP360.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorPickEditColorTextoBotonCallToActionP360.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorPickEditColorFondoBotonSinFocoP360.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorPickEditColorFondoOpcionSugeridaaSeleccionarCallToActionP360.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.ColorPickEditColorSerieDataMercadoP360.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorPickEditColorSerieDataLaboratorioP360.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.ColorPickEditColorSerieRotacionAnteriorP360.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorPickEditColorSerieRotacionP360.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorPickEditColorSeriePlanRotacionP360.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ColorPickEditColorSerieCumplimientoP360.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorPickEditColorSerieVentasAnteriorP360.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorPickEditColorSerieVentasP360.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorPickEditColorSeriePlanVentasP360.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ColorPickEditColorTextoBotonSinFocoP360
        '
        Me.ColorPickEditColorTextoBotonSinFocoP360.EditValue = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ColorPickEditColorTextoBotonSinFocoP360.Location = New System.Drawing.Point(59, 39)
        Me.ColorPickEditColorTextoBotonSinFocoP360.Name = "ColorPickEditColorTextoBotonSinFocoP360"
        Me.ColorPickEditColorTextoBotonSinFocoP360.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ColorPickEditColorTextoBotonSinFocoP360.Properties.Appearance.Options.UseFont = True
        Me.ColorPickEditColorTextoBotonSinFocoP360.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.ColorPickEditColorTextoBotonSinFocoP360.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.ColorPickEditColorTextoBotonSinFocoP360.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ColorPickEditColorTextoBotonSinFocoP360.Properties.ShowCustomColors = False
        Me.ColorPickEditColorTextoBotonSinFocoP360.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.ColorPickEditColorTextoBotonSinFocoP360.Size = New System.Drawing.Size(127, 22)
        Me.ColorPickEditColorTextoBotonSinFocoP360.TabIndex = 0
        '
        'SimpleButtonAplicarTemaP360
        '
        Me.SimpleButtonAplicarTemaP360.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButtonAplicarTemaP360.Appearance.Options.UseFont = True
        Me.SimpleButtonAplicarTemaP360.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.SimpleButtonAplicarTemaP360.Location = New System.Drawing.Point(59, 303)
        Me.SimpleButtonAplicarTemaP360.Name = "SimpleButtonAplicarTemaP360"
        Me.SimpleButtonAplicarTemaP360.Size = New System.Drawing.Size(204, 62)
        Me.SimpleButtonAplicarTemaP360.TabIndex = 2
        Me.SimpleButtonAplicarTemaP360.Text = "Usar Look and Feel " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "P360°"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(621, 19)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(195, 19)
        Me.LabelControl1.TabIndex = 3
        Me.LabelControl1.Text = "Color de alertas del sistema"
        '
        'ComboBoxEditTemasSkinsP360
        '
        Me.ComboBoxEditTemasSkinsP360.Location = New System.Drawing.Point(35, 39)
        Me.ComboBoxEditTemasSkinsP360.Name = "ComboBoxEditTemasSkinsP360"
        Me.ComboBoxEditTemasSkinsP360.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.ComboBoxEditTemasSkinsP360.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEditTemasSkinsP360.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEditTemasSkinsP360.Properties.Items.AddRange(New Object() {"The Bezier", "McSkin", "Office 2013"})
        Me.ComboBoxEditTemasSkinsP360.Size = New System.Drawing.Size(267, 24)
        Me.ComboBoxEditTemasSkinsP360.TabIndex = 12
        '
        'SplitContainerControlLookandFeel
        '
        Me.SplitContainerControlLookandFeel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlLookandFeel.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControlLookandFeel.Name = "SplitContainerControlLookandFeel"
        '
        'SplitContainerControlLookandFeel.Panel1
        '
        Me.SplitContainerControlLookandFeel.Panel1.Appearance.BackColor = System.Drawing.Color.MintCream
        Me.SplitContainerControlLookandFeel.Panel1.Appearance.Options.UseBackColor = True
        Me.SplitContainerControlLookandFeel.Panel1.Controls.Add(Me.SplitContainerControlLookandFeel_A)
        Me.SplitContainerControlLookandFeel.Panel1.Text = "Panel1"
        '
        'SplitContainerControlLookandFeel.Panel2
        '
        Me.SplitContainerControlLookandFeel.Panel2.Appearance.BackColor = System.Drawing.Color.Snow
        Me.SplitContainerControlLookandFeel.Panel2.Appearance.Options.UseBackColor = True
        Me.SplitContainerControlLookandFeel.Panel2.Controls.Add(Me.SplitContainerControlLookandFeel_B)
        Me.SplitContainerControlLookandFeel.Panel2.Text = "Panel2"
        Me.SplitContainerControlLookandFeel.Size = New System.Drawing.Size(1385, 405)
        Me.SplitContainerControlLookandFeel.SplitterPosition = 332
        Me.SplitContainerControlLookandFeel.TabIndex = 15
        '
        'SplitContainerControlLookandFeel_A
        '
        Me.SplitContainerControlLookandFeel_A.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlLookandFeel_A.Horizontal = False
        Me.SplitContainerControlLookandFeel_A.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControlLookandFeel_A.Name = "SplitContainerControlLookandFeel_A"
        '
        'SplitContainerControlLookandFeel_A.Panel1
        '
        Me.SplitContainerControlLookandFeel_A.Panel1.Appearance.BackColor = System.Drawing.Color.Snow
        Me.SplitContainerControlLookandFeel_A.Panel1.Appearance.Options.UseBackColor = True
        Me.SplitContainerControlLookandFeel_A.Panel1.Controls.Add(Me.LabelControl6)
        Me.SplitContainerControlLookandFeel_A.Panel1.Text = "Panel1"
        '
        'SplitContainerControlLookandFeel_A.Panel2
        '
        Me.SplitContainerControlLookandFeel_A.Panel2.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.SplitContainerControlLookandFeel_A.Panel2.Appearance.Options.UseBackColor = True
        Me.SplitContainerControlLookandFeel_A.Panel2.Controls.Add(Me.PictureEdit1)
        Me.SplitContainerControlLookandFeel_A.Panel2.Controls.Add(Me.SimpleButtonAplicarTemaP360)
        Me.SplitContainerControlLookandFeel_A.Panel2.Controls.Add(Me.ComboBoxEditTemasSkinsP360)
        Me.SplitContainerControlLookandFeel_A.Panel2.Text = "Panel2"
        Me.SplitContainerControlLookandFeel_A.Size = New System.Drawing.Size(332, 405)
        Me.SplitContainerControlLookandFeel_A.SplitterPosition = 27
        Me.SplitContainerControlLookandFeel_A.TabIndex = 12
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(95, 7)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(146, 16)
        Me.LabelControl6.TabIndex = 81
        Me.LabelControl6.Text = "TEMA PRINCIPAL P360°"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = Global.Pharma360.My.Resources.Resources.appearance_icon_64
        Me.PictureEdit1.Location = New System.Drawing.Point(88, 116)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.PictureEdit1.Size = New System.Drawing.Size(161, 134)
        Me.PictureEdit1.TabIndex = 13
        '
        'SplitContainerControlLookandFeel_B
        '
        Me.SplitContainerControlLookandFeel_B.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlLookandFeel_B.Horizontal = False
        Me.SplitContainerControlLookandFeel_B.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControlLookandFeel_B.Name = "SplitContainerControlLookandFeel_B"
        '
        'SplitContainerControlLookandFeel_B.Panel1
        '
        Me.SplitContainerControlLookandFeel_B.Panel1.Controls.Add(Me.LabelControlNombreDashboardVigente)
        Me.SplitContainerControlLookandFeel_B.Panel1.Text = "Panel1"
        '
        'SplitContainerControlLookandFeel_B.Panel2
        '
        Me.SplitContainerControlLookandFeel_B.Panel2.Appearance.BackColor = System.Drawing.Color.MintCream
        Me.SplitContainerControlLookandFeel_B.Panel2.Appearance.Options.UseBackColor = True
        Me.SplitContainerControlLookandFeel_B.Panel2.Controls.Add(Me.GroupBox4)
        Me.SplitContainerControlLookandFeel_B.Panel2.Controls.Add(Me.GroupBox3)
        Me.SplitContainerControlLookandFeel_B.Panel2.Controls.Add(Me.GroupBox2)
        Me.SplitContainerControlLookandFeel_B.Panel2.Controls.Add(Me.GroupBox1)
        Me.SplitContainerControlLookandFeel_B.Panel2.Controls.Add(Me.SimpleButtonAplicarAparienciaComponentes)
        Me.SplitContainerControlLookandFeel_B.Panel2.Text = "Panel2"
        Me.SplitContainerControlLookandFeel_B.Size = New System.Drawing.Size(1047, 405)
        Me.SplitContainerControlLookandFeel_B.SplitterPosition = 24
        Me.SplitContainerControlLookandFeel_B.TabIndex = 15
        '
        'LabelControlNombreDashboardVigente
        '
        Me.LabelControlNombreDashboardVigente.Appearance.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.LabelControlNombreDashboardVigente.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControlNombreDashboardVigente.Appearance.Options.UseFont = True
        Me.LabelControlNombreDashboardVigente.Appearance.Options.UseForeColor = True
        Me.LabelControlNombreDashboardVigente.Location = New System.Drawing.Point(422, 7)
        Me.LabelControlNombreDashboardVigente.Name = "LabelControlNombreDashboardVigente"
        Me.LabelControlNombreDashboardVigente.Size = New System.Drawing.Size(222, 16)
        Me.LabelControlNombreDashboardVigente.TabIndex = 80
        Me.LabelControlNombreDashboardVigente.Text = "APARIENCIA COMPONENTES P360°"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.LabelControlColorTextoBotonSinFocoP360)
        Me.GroupBox4.Controls.Add(Me.LabelControlColorTextoBotonCallToActionP360)
        Me.GroupBox4.Controls.Add(Me.LabelControlColorFondoBotonSinFocoP360)
        Me.GroupBox4.Controls.Add(Me.LabelControlColorFondoBotonCallToActionP360)
        Me.GroupBox4.Controls.Add(Me.LabelControlColorFondoOpcionSugeridaaSeleccionarCallToActionP360)
        Me.GroupBox4.Controls.Add(Me.ColorPickEditColorFondoBotonCallToActionP360)
        Me.GroupBox4.Controls.Add(Me.ColorPickEditColorTextoBotonCallToActionP360)
        Me.GroupBox4.Controls.Add(Me.ColorPickEditColorFondoBotonSinFocoP360)
        Me.GroupBox4.Controls.Add(Me.ColorPickEditColorFondoOpcionSugeridaaSeleccionarCallToActionP360)
        Me.GroupBox4.Controls.Add(Me.ColorPickEditColorTextoBotonSinFocoP360)
        Me.GroupBox4.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(1040, 72)
        Me.GroupBox4.TabIndex = 104
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Look and Feel de colores generales botones."
        '
        'LabelControlColorTextoBotonSinFocoP360
        '
        Me.LabelControlColorTextoBotonSinFocoP360.Appearance.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.LabelControlColorTextoBotonSinFocoP360.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControlColorTextoBotonSinFocoP360.Appearance.Options.UseFont = True
        Me.LabelControlColorTextoBotonSinFocoP360.Appearance.Options.UseForeColor = True
        Me.LabelControlColorTextoBotonSinFocoP360.Location = New System.Drawing.Point(57, 20)
        Me.LabelControlColorTextoBotonSinFocoP360.Name = "LabelControlColorTextoBotonSinFocoP360"
        Me.LabelControlColorTextoBotonSinFocoP360.Size = New System.Drawing.Size(130, 16)
        Me.LabelControlColorTextoBotonSinFocoP360.TabIndex = 81
        Me.LabelControlColorTextoBotonSinFocoP360.Text = "Texto 'Boton Sin Foco'"
        '
        'LabelControlColorTextoBotonCallToActionP360
        '
        Me.LabelControlColorTextoBotonCallToActionP360.Appearance.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.LabelControlColorTextoBotonCallToActionP360.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControlColorTextoBotonCallToActionP360.Appearance.Options.UseFont = True
        Me.LabelControlColorTextoBotonCallToActionP360.Appearance.Options.UseForeColor = True
        Me.LabelControlColorTextoBotonCallToActionP360.Location = New System.Drawing.Point(447, 20)
        Me.LabelControlColorTextoBotonCallToActionP360.Name = "LabelControlColorTextoBotonCallToActionP360"
        Me.LabelControlColorTextoBotonCallToActionP360.Size = New System.Drawing.Size(159, 16)
        Me.LabelControlColorTextoBotonCallToActionP360.TabIndex = 82
        Me.LabelControlColorTextoBotonCallToActionP360.Text = "Texto 'Boton Call To Action'"
        '
        'LabelControlColorFondoBotonSinFocoP360
        '
        Me.LabelControlColorFondoBotonSinFocoP360.Appearance.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.LabelControlColorFondoBotonSinFocoP360.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControlColorFondoBotonSinFocoP360.Appearance.Options.UseFont = True
        Me.LabelControlColorFondoBotonSinFocoP360.Appearance.Options.UseForeColor = True
        Me.LabelControlColorFondoBotonSinFocoP360.Location = New System.Drawing.Point(257, 20)
        Me.LabelControlColorFondoBotonSinFocoP360.Name = "LabelControlColorFondoBotonSinFocoP360"
        Me.LabelControlColorFondoBotonSinFocoP360.Size = New System.Drawing.Size(134, 16)
        Me.LabelControlColorFondoBotonSinFocoP360.TabIndex = 84
        Me.LabelControlColorFondoBotonSinFocoP360.Text = "Fondo 'Boton Sin Foco'"
        '
        'LabelControlColorFondoBotonCallToActionP360
        '
        Me.LabelControlColorFondoBotonCallToActionP360.Appearance.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.LabelControlColorFondoBotonCallToActionP360.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControlColorFondoBotonCallToActionP360.Appearance.Options.UseFont = True
        Me.LabelControlColorFondoBotonCallToActionP360.Appearance.Options.UseForeColor = True
        Me.LabelControlColorFondoBotonCallToActionP360.Location = New System.Drawing.Point(647, 20)
        Me.LabelControlColorFondoBotonCallToActionP360.Name = "LabelControlColorFondoBotonCallToActionP360"
        Me.LabelControlColorFondoBotonCallToActionP360.Size = New System.Drawing.Size(163, 16)
        Me.LabelControlColorFondoBotonCallToActionP360.TabIndex = 86
        Me.LabelControlColorFondoBotonCallToActionP360.Text = "Fondo 'Boton Call To Action'"
        '
        'LabelControlColorFondoOpcionSugeridaaSeleccionarCallToActionP360
        '
        Me.LabelControlColorFondoOpcionSugeridaaSeleccionarCallToActionP360.Appearance.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.LabelControlColorFondoOpcionSugeridaaSeleccionarCallToActionP360.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControlColorFondoOpcionSugeridaaSeleccionarCallToActionP360.Appearance.Options.UseFont = True
        Me.LabelControlColorFondoOpcionSugeridaaSeleccionarCallToActionP360.Appearance.Options.UseForeColor = True
        Me.LabelControlColorFondoOpcionSugeridaaSeleccionarCallToActionP360.Location = New System.Drawing.Point(847, 20)
        Me.LabelControlColorFondoOpcionSugeridaaSeleccionarCallToActionP360.Name = "LabelControlColorFondoOpcionSugeridaaSeleccionarCallToActionP360"
        Me.LabelControlColorFondoOpcionSugeridaaSeleccionarCallToActionP360.Size = New System.Drawing.Size(167, 16)
        Me.LabelControlColorFondoOpcionSugeridaaSeleccionarCallToActionP360.TabIndex = 83
        Me.LabelControlColorFondoOpcionSugeridaaSeleccionarCallToActionP360.Text = "Fondo 'Objeto Call To Action'"
        '
        'ColorPickEditColorFondoBotonCallToActionP360
        '
        Me.ColorPickEditColorFondoBotonCallToActionP360.EditValue = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ColorPickEditColorFondoBotonCallToActionP360.Location = New System.Drawing.Point(665, 39)
        Me.ColorPickEditColorFondoBotonCallToActionP360.Name = "ColorPickEditColorFondoBotonCallToActionP360"
        Me.ColorPickEditColorFondoBotonCallToActionP360.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ColorPickEditColorFondoBotonCallToActionP360.Properties.Appearance.Options.UseFont = True
        Me.ColorPickEditColorFondoBotonCallToActionP360.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.ColorPickEditColorFondoBotonCallToActionP360.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.ColorPickEditColorFondoBotonCallToActionP360.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ColorPickEditColorFondoBotonCallToActionP360.Properties.ShowCustomColors = False
        Me.ColorPickEditColorFondoBotonCallToActionP360.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.ColorPickEditColorFondoBotonCallToActionP360.Size = New System.Drawing.Size(127, 22)
        Me.ColorPickEditColorFondoBotonCallToActionP360.TabIndex = 85
        '
        'ColorPickEditColorTextoBotonCallToActionP360
        '
        Me.ColorPickEditColorTextoBotonCallToActionP360.EditValue = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ColorPickEditColorTextoBotonCallToActionP360.Location = New System.Drawing.Point(463, 39)
        Me.ColorPickEditColorTextoBotonCallToActionP360.Name = "ColorPickEditColorTextoBotonCallToActionP360"
        Me.ColorPickEditColorTextoBotonCallToActionP360.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ColorPickEditColorTextoBotonCallToActionP360.Properties.Appearance.Options.UseFont = True
        Me.ColorPickEditColorTextoBotonCallToActionP360.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.ColorPickEditColorTextoBotonCallToActionP360.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.ColorPickEditColorTextoBotonCallToActionP360.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ColorPickEditColorTextoBotonCallToActionP360.Properties.ShowCustomColors = False
        Me.ColorPickEditColorTextoBotonCallToActionP360.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.ColorPickEditColorTextoBotonCallToActionP360.Size = New System.Drawing.Size(127, 22)
        Me.ColorPickEditColorTextoBotonCallToActionP360.TabIndex = 1
        '
        'ColorPickEditColorFondoBotonSinFocoP360
        '
        Me.ColorPickEditColorFondoBotonSinFocoP360.EditValue = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ColorPickEditColorFondoBotonSinFocoP360.Location = New System.Drawing.Point(261, 39)
        Me.ColorPickEditColorFondoBotonSinFocoP360.Name = "ColorPickEditColorFondoBotonSinFocoP360"
        Me.ColorPickEditColorFondoBotonSinFocoP360.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ColorPickEditColorFondoBotonSinFocoP360.Properties.Appearance.Options.UseFont = True
        Me.ColorPickEditColorFondoBotonSinFocoP360.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.ColorPickEditColorFondoBotonSinFocoP360.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.ColorPickEditColorFondoBotonSinFocoP360.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ColorPickEditColorFondoBotonSinFocoP360.Properties.ShowCustomColors = False
        Me.ColorPickEditColorFondoBotonSinFocoP360.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.ColorPickEditColorFondoBotonSinFocoP360.Size = New System.Drawing.Size(127, 22)
        Me.ColorPickEditColorFondoBotonSinFocoP360.TabIndex = 3
        '
        'ColorPickEditColorFondoOpcionSugeridaaSeleccionarCallToActionP360
        '
        Me.ColorPickEditColorFondoOpcionSugeridaaSeleccionarCallToActionP360.EditValue = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ColorPickEditColorFondoOpcionSugeridaaSeleccionarCallToActionP360.Location = New System.Drawing.Point(867, 39)
        Me.ColorPickEditColorFondoOpcionSugeridaaSeleccionarCallToActionP360.Name = "ColorPickEditColorFondoOpcionSugeridaaSeleccionarCallToActionP360"
        Me.ColorPickEditColorFondoOpcionSugeridaaSeleccionarCallToActionP360.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ColorPickEditColorFondoOpcionSugeridaaSeleccionarCallToActionP360.Properties.Appearance.Options.UseFont = True
        Me.ColorPickEditColorFondoOpcionSugeridaaSeleccionarCallToActionP360.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.ColorPickEditColorFondoOpcionSugeridaaSeleccionarCallToActionP360.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.ColorPickEditColorFondoOpcionSugeridaaSeleccionarCallToActionP360.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ColorPickEditColorFondoOpcionSugeridaaSeleccionarCallToActionP360.Properties.ShowCustomColors = False
        Me.ColorPickEditColorFondoOpcionSugeridaaSeleccionarCallToActionP360.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.ColorPickEditColorFondoOpcionSugeridaaSeleccionarCallToActionP360.Size = New System.Drawing.Size(127, 22)
        Me.ColorPickEditColorFondoOpcionSugeridaaSeleccionarCallToActionP360.TabIndex = 2
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LabelControl4)
        Me.GroupBox3.Controls.Add(Me.LabelControl5)
        Me.GroupBox3.Controls.Add(Me.ColorPickEditColorSerieDataMercadoP360)
        Me.GroupBox3.Controls.Add(Me.ColorPickEditColorSerieDataLaboratorioP360)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 225)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1040, 72)
        Me.GroupBox3.TabIndex = 103
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Look and Feel Laboratorio vs. Mercado"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(253, 22)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(142, 16)
        Me.LabelControl4.TabIndex = 102
        Me.LabelControl4.Text = "Serie ‘Laboratorio Audit.’"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(58, 22)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(128, 16)
        Me.LabelControl5.TabIndex = 104
        Me.LabelControl5.Text = "Serie ‘Mercado Audit.’"
        '
        'ColorPickEditColorSerieDataMercadoP360
        '
        Me.ColorPickEditColorSerieDataMercadoP360.EditValue = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ColorPickEditColorSerieDataMercadoP360.Location = New System.Drawing.Point(59, 42)
        Me.ColorPickEditColorSerieDataMercadoP360.Name = "ColorPickEditColorSerieDataMercadoP360"
        Me.ColorPickEditColorSerieDataMercadoP360.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ColorPickEditColorSerieDataMercadoP360.Properties.Appearance.Options.UseFont = True
        Me.ColorPickEditColorSerieDataMercadoP360.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.ColorPickEditColorSerieDataMercadoP360.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.ColorPickEditColorSerieDataMercadoP360.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ColorPickEditColorSerieDataMercadoP360.Properties.ShowCustomColors = False
        Me.ColorPickEditColorSerieDataMercadoP360.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.ColorPickEditColorSerieDataMercadoP360.Size = New System.Drawing.Size(127, 22)
        Me.ColorPickEditColorSerieDataMercadoP360.TabIndex = 103
        '
        'ColorPickEditColorSerieDataLaboratorioP360
        '
        Me.ColorPickEditColorSerieDataLaboratorioP360.EditValue = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ColorPickEditColorSerieDataLaboratorioP360.Location = New System.Drawing.Point(261, 42)
        Me.ColorPickEditColorSerieDataLaboratorioP360.Name = "ColorPickEditColorSerieDataLaboratorioP360"
        Me.ColorPickEditColorSerieDataLaboratorioP360.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ColorPickEditColorSerieDataLaboratorioP360.Properties.Appearance.Options.UseFont = True
        Me.ColorPickEditColorSerieDataLaboratorioP360.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.ColorPickEditColorSerieDataLaboratorioP360.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.ColorPickEditColorSerieDataLaboratorioP360.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ColorPickEditColorSerieDataLaboratorioP360.Properties.ShowCustomColors = False
        Me.ColorPickEditColorSerieDataLaboratorioP360.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.ColorPickEditColorSerieDataLaboratorioP360.Size = New System.Drawing.Size(127, 22)
        Me.ColorPickEditColorSerieDataLaboratorioP360.TabIndex = 101
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LabelControl3)
        Me.GroupBox2.Controls.Add(Me.LabelControl8)
        Me.GroupBox2.Controls.Add(Me.ColorPickEditColorSerieRotacionAnteriorP360)
        Me.GroupBox2.Controls.Add(Me.LabelControl2)
        Me.GroupBox2.Controls.Add(Me.ColorPickEditColorSerieRotacionP360)
        Me.GroupBox2.Controls.Add(Me.ColorPickEditColorSeriePlanRotacionP360)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 151)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1040, 72)
        Me.GroupBox2.TabIndex = 102
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Look and Feel de Sell Out"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(481, 22)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(91, 16)
        Me.LabelControl3.TabIndex = 98
        Me.LabelControl3.Text = "Serie ‘Rotación’"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.Location = New System.Drawing.Point(62, 22)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(121, 16)
        Me.LabelControl8.TabIndex = 96
        Me.LabelControl8.Text = "Serie ‘Plan Rotación’"
        '
        'ColorPickEditColorSerieRotacionAnteriorP360
        '
        Me.ColorPickEditColorSerieRotacionAnteriorP360.EditValue = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ColorPickEditColorSerieRotacionAnteriorP360.Location = New System.Drawing.Point(261, 42)
        Me.ColorPickEditColorSerieRotacionAnteriorP360.Name = "ColorPickEditColorSerieRotacionAnteriorP360"
        Me.ColorPickEditColorSerieRotacionAnteriorP360.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ColorPickEditColorSerieRotacionAnteriorP360.Properties.Appearance.Options.UseFont = True
        Me.ColorPickEditColorSerieRotacionAnteriorP360.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.ColorPickEditColorSerieRotacionAnteriorP360.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.ColorPickEditColorSerieRotacionAnteriorP360.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ColorPickEditColorSerieRotacionAnteriorP360.Properties.ShowCustomColors = False
        Me.ColorPickEditColorSerieRotacionAnteriorP360.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.ColorPickEditColorSerieRotacionAnteriorP360.Size = New System.Drawing.Size(127, 22)
        Me.ColorPickEditColorSerieRotacionAnteriorP360.TabIndex = 99
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(254, 22)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(140, 16)
        Me.LabelControl2.TabIndex = 100
        Me.LabelControl2.Text = "Serie ‘Rotación Anterior’"
        '
        'ColorPickEditColorSerieRotacionP360
        '
        Me.ColorPickEditColorSerieRotacionP360.EditValue = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ColorPickEditColorSerieRotacionP360.Location = New System.Drawing.Point(463, 42)
        Me.ColorPickEditColorSerieRotacionP360.Name = "ColorPickEditColorSerieRotacionP360"
        Me.ColorPickEditColorSerieRotacionP360.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ColorPickEditColorSerieRotacionP360.Properties.Appearance.Options.UseFont = True
        Me.ColorPickEditColorSerieRotacionP360.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.ColorPickEditColorSerieRotacionP360.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.ColorPickEditColorSerieRotacionP360.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ColorPickEditColorSerieRotacionP360.Properties.ShowCustomColors = False
        Me.ColorPickEditColorSerieRotacionP360.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.ColorPickEditColorSerieRotacionP360.Size = New System.Drawing.Size(127, 22)
        Me.ColorPickEditColorSerieRotacionP360.TabIndex = 97
        '
        'ColorPickEditColorSeriePlanRotacionP360
        '
        Me.ColorPickEditColorSeriePlanRotacionP360.EditValue = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ColorPickEditColorSeriePlanRotacionP360.Location = New System.Drawing.Point(59, 42)
        Me.ColorPickEditColorSeriePlanRotacionP360.Name = "ColorPickEditColorSeriePlanRotacionP360"
        Me.ColorPickEditColorSeriePlanRotacionP360.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ColorPickEditColorSeriePlanRotacionP360.Properties.Appearance.Options.UseFont = True
        Me.ColorPickEditColorSeriePlanRotacionP360.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.ColorPickEditColorSeriePlanRotacionP360.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.ColorPickEditColorSeriePlanRotacionP360.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ColorPickEditColorSeriePlanRotacionP360.Properties.ShowCustomColors = False
        Me.ColorPickEditColorSeriePlanRotacionP360.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.ColorPickEditColorSeriePlanRotacionP360.Size = New System.Drawing.Size(127, 22)
        Me.ColorPickEditColorSeriePlanRotacionP360.TabIndex = 95
        '
        'GroupBox1
        '
        Me.GroupBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GroupBox1.Controls.Add(Me.LabelControl11)
        Me.GroupBox1.Controls.Add(Me.ColorPickEditColorSerieCumplimientoP360)
        Me.GroupBox1.Controls.Add(Me.ColorPickEditColorSerieVentasAnteriorP360)
        Me.GroupBox1.Controls.Add(Me.LabelControl12)
        Me.GroupBox1.Controls.Add(Me.ColorPickEditColorSerieVentasP360)
        Me.GroupBox1.Controls.Add(Me.ColorPickEditColorSeriePlanVentasP360)
        Me.GroupBox1.Controls.Add(Me.LabelControl10)
        Me.GroupBox1.Controls.Add(Me.LabelControl9)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Location = New System.Drawing.Point(3, 77)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1040, 72)
        Me.GroupBox1.TabIndex = 101
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Look and Feel de Sell IN"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.Location = New System.Drawing.Point(486, 19)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl11.TabIndex = 92
        Me.LabelControl11.Text = "Serie ‘Ventas’"
        '
        'ColorPickEditColorSerieCumplimientoP360
        '
        Me.ColorPickEditColorSerieCumplimientoP360.EditValue = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ColorPickEditColorSerieCumplimientoP360.Location = New System.Drawing.Point(665, 39)
        Me.ColorPickEditColorSerieCumplimientoP360.Name = "ColorPickEditColorSerieCumplimientoP360"
        Me.ColorPickEditColorSerieCumplimientoP360.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ColorPickEditColorSerieCumplimientoP360.Properties.Appearance.Options.UseFont = True
        Me.ColorPickEditColorSerieCumplimientoP360.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.ColorPickEditColorSerieCumplimientoP360.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.ColorPickEditColorSerieCumplimientoP360.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ColorPickEditColorSerieCumplimientoP360.Properties.ShowCustomColors = False
        Me.ColorPickEditColorSerieCumplimientoP360.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.ColorPickEditColorSerieCumplimientoP360.Size = New System.Drawing.Size(127, 22)
        Me.ColorPickEditColorSerieCumplimientoP360.TabIndex = 90
        '
        'ColorPickEditColorSerieVentasAnteriorP360
        '
        Me.ColorPickEditColorSerieVentasAnteriorP360.EditValue = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ColorPickEditColorSerieVentasAnteriorP360.Location = New System.Drawing.Point(261, 39)
        Me.ColorPickEditColorSerieVentasAnteriorP360.Name = "ColorPickEditColorSerieVentasAnteriorP360"
        Me.ColorPickEditColorSerieVentasAnteriorP360.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ColorPickEditColorSerieVentasAnteriorP360.Properties.Appearance.Options.UseFont = True
        Me.ColorPickEditColorSerieVentasAnteriorP360.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.ColorPickEditColorSerieVentasAnteriorP360.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.ColorPickEditColorSerieVentasAnteriorP360.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ColorPickEditColorSerieVentasAnteriorP360.Properties.ShowCustomColors = False
        Me.ColorPickEditColorSerieVentasAnteriorP360.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.ColorPickEditColorSerieVentasAnteriorP360.Size = New System.Drawing.Size(127, 22)
        Me.ColorPickEditColorSerieVentasAnteriorP360.TabIndex = 89
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.Location = New System.Drawing.Point(67, 22)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(111, 16)
        Me.LabelControl12.TabIndex = 91
        Me.LabelControl12.Text = "Serie ‘Plan Ventas’"
        '
        'ColorPickEditColorSerieVentasP360
        '
        Me.ColorPickEditColorSerieVentasP360.EditValue = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ColorPickEditColorSerieVentasP360.Location = New System.Drawing.Point(463, 39)
        Me.ColorPickEditColorSerieVentasP360.Name = "ColorPickEditColorSerieVentasP360"
        Me.ColorPickEditColorSerieVentasP360.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ColorPickEditColorSerieVentasP360.Properties.Appearance.Options.UseFont = True
        Me.ColorPickEditColorSerieVentasP360.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.ColorPickEditColorSerieVentasP360.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.ColorPickEditColorSerieVentasP360.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ColorPickEditColorSerieVentasP360.Properties.ShowCustomColors = False
        Me.ColorPickEditColorSerieVentasP360.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.ColorPickEditColorSerieVentasP360.Size = New System.Drawing.Size(127, 22)
        Me.ColorPickEditColorSerieVentasP360.TabIndex = 88
        '
        'ColorPickEditColorSeriePlanVentasP360
        '
        Me.ColorPickEditColorSeriePlanVentasP360.EditValue = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ColorPickEditColorSeriePlanVentasP360.Location = New System.Drawing.Point(59, 42)
        Me.ColorPickEditColorSeriePlanVentasP360.Name = "ColorPickEditColorSeriePlanVentasP360"
        Me.ColorPickEditColorSeriePlanVentasP360.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ColorPickEditColorSeriePlanVentasP360.Properties.Appearance.Options.UseFont = True
        Me.ColorPickEditColorSeriePlanVentasP360.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.ColorPickEditColorSeriePlanVentasP360.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.ColorPickEditColorSeriePlanVentasP360.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ColorPickEditColorSeriePlanVentasP360.Properties.ShowCustomColors = False
        Me.ColorPickEditColorSeriePlanVentasP360.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.ColorPickEditColorSeriePlanVentasP360.Size = New System.Drawing.Size(127, 22)
        Me.ColorPickEditColorSeriePlanVentasP360.TabIndex = 87
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.Location = New System.Drawing.Point(259, 19)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl10.TabIndex = 93
        Me.LabelControl10.Text = "Serie ‘Ventas Anterior’"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.Location = New System.Drawing.Point(669, 19)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(119, 16)
        Me.LabelControl9.TabIndex = 94
        Me.LabelControl9.Text = "Serie ‘Cumplimiento’"
        '
        'SimpleButtonAplicarAparienciaComponentes
        '
        Me.SimpleButtonAplicarAparienciaComponentes.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButtonAplicarAparienciaComponentes.Appearance.Options.UseFont = True
        Me.SimpleButtonAplicarAparienciaComponentes.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.SimpleButtonAplicarAparienciaComponentes.Location = New System.Drawing.Point(421, 304)
        Me.SimpleButtonAplicarAparienciaComponentes.Name = "SimpleButtonAplicarAparienciaComponentes"
        Me.SimpleButtonAplicarAparienciaComponentes.Size = New System.Drawing.Size(204, 62)
        Me.SimpleButtonAplicarAparienciaComponentes.TabIndex = 4
        Me.SimpleButtonAplicarAparienciaComponentes.Text = "Aplicar apariencia " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "componentes P360°"
        '
        'UserControlConfiguracionLookandFeelPharma360
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainerControlLookandFeel)
        Me.Controls.Add(Me.LabelControl1)
        Me.Name = "UserControlConfiguracionLookandFeelPharma360"
        Me.Size = New System.Drawing.Size(1385, 405)
        CType(Me.ColorPickEditColorTextoBotonSinFocoP360.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEditTemasSkinsP360.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControlLookandFeel.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlLookandFeel.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControlLookandFeel.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlLookandFeel.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControlLookandFeel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlLookandFeel.ResumeLayout(False)
        CType(Me.SplitContainerControlLookandFeel_A.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlLookandFeel_A.Panel1.ResumeLayout(False)
        Me.SplitContainerControlLookandFeel_A.Panel1.PerformLayout()
        CType(Me.SplitContainerControlLookandFeel_A.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlLookandFeel_A.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControlLookandFeel_A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlLookandFeel_A.ResumeLayout(False)
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControlLookandFeel_B.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlLookandFeel_B.Panel1.ResumeLayout(False)
        Me.SplitContainerControlLookandFeel_B.Panel1.PerformLayout()
        CType(Me.SplitContainerControlLookandFeel_B.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlLookandFeel_B.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControlLookandFeel_B, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlLookandFeel_B.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.ColorPickEditColorFondoBotonCallToActionP360.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorPickEditColorTextoBotonCallToActionP360.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorPickEditColorFondoBotonSinFocoP360.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorPickEditColorFondoOpcionSugeridaaSeleccionarCallToActionP360.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.ColorPickEditColorSerieDataMercadoP360.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorPickEditColorSerieDataLaboratorioP360.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.ColorPickEditColorSerieRotacionAnteriorP360.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorPickEditColorSerieRotacionP360.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorPickEditColorSeriePlanRotacionP360.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ColorPickEditColorSerieCumplimientoP360.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorPickEditColorSerieVentasAnteriorP360.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorPickEditColorSerieVentasP360.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorPickEditColorSeriePlanVentasP360.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ColorPickEditColorTextoBotonSinFocoP360 As DevExpress.XtraEditors.ColorPickEdit
    Friend WithEvents SimpleButtonAplicarTemaP360 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboBoxEditTemasSkinsP360 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents SplitContainerControlLookandFeel As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents SplitContainerControlLookandFeel_B As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControlNombreDashboardVigente As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SplitContainerControlLookandFeel_A As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ColorPickEditColorFondoBotonSinFocoP360 As DevExpress.XtraEditors.ColorPickEdit
    Friend WithEvents ColorPickEditColorFondoOpcionSugeridaaSeleccionarCallToActionP360 As DevExpress.XtraEditors.ColorPickEdit
    Friend WithEvents ColorPickEditColorTextoBotonCallToActionP360 As DevExpress.XtraEditors.ColorPickEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ColorPickEditColorSeriePlanRotacionP360 As DevExpress.XtraEditors.ColorPickEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ColorPickEditColorSeriePlanVentasP360 As DevExpress.XtraEditors.ColorPickEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ColorPickEditColorSerieVentasP360 As DevExpress.XtraEditors.ColorPickEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ColorPickEditColorSerieVentasAnteriorP360 As DevExpress.XtraEditors.ColorPickEdit
    Friend WithEvents ColorPickEditColorSerieCumplimientoP360 As DevExpress.XtraEditors.ColorPickEdit
    Friend WithEvents LabelControlColorFondoBotonCallToActionP360 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ColorPickEditColorFondoBotonCallToActionP360 As DevExpress.XtraEditors.ColorPickEdit
    Friend WithEvents LabelControlColorFondoBotonSinFocoP360 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControlColorFondoOpcionSugeridaaSeleccionarCallToActionP360 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControlColorTextoBotonCallToActionP360 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControlColorTextoBotonSinFocoP360 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButtonAplicarAparienciaComponentes As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ColorPickEditColorSerieRotacionAnteriorP360 As DevExpress.XtraEditors.ColorPickEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ColorPickEditColorSerieRotacionP360 As DevExpress.XtraEditors.ColorPickEdit
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ColorPickEditColorSerieDataMercadoP360 As DevExpress.XtraEditors.ColorPickEdit
    Friend WithEvents ColorPickEditColorSerieDataLaboratorioP360 As DevExpress.XtraEditors.ColorPickEdit

End Class
