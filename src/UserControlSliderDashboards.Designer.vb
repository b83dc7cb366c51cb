<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControlSliderDashboards
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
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

    'NOTA: el Diseñador de componentes necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de componentes.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserControlSliderDashboards))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem1 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ImageListBoxItemImageOptions1 As DevExpress.XtraEditors.Controls.ImageListBoxItemImageOptions = New DevExpress.XtraEditors.Controls.ImageListBoxItemImageOptions()
        Me.ImageSliderDashboardsP360 = New DevExpress.XtraEditors.Controls.ImageSlider()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.btnPaletaColor = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControlNombreDashboardVigente = New DevExpress.XtraEditors.LabelControl()
        Me.btnRefrecar = New System.Windows.Forms.Button()
        Me.SplitContainerControlDashboardsP360 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SplitContainerControlDashboardsP360_A = New DevExpress.XtraEditors.SplitContainerControl()
        Me.ImageListBoxControlDashboardsP360 = New DevExpress.XtraEditors.ImageListBoxControl()
        Me.SplitContainerControlDisplayImagenesSlider = New DevExpress.XtraEditors.SplitContainerControl()
        Me.LabelControlDescripcionDashboardVigente = New DevExpress.XtraEditors.LabelControl()
        Me.ImageListLogosTipo = New System.Windows.Forms.ImageList(Me.components)
        CType(Me.ImageSliderDashboardsP360, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel2.SuspendLayout()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.SplitContainerControlDashboardsP360, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlDashboardsP360.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlDashboardsP360.Panel1.SuspendLayout()
        CType(Me.SplitContainerControlDashboardsP360.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlDashboardsP360.Panel2.SuspendLayout()
        Me.SplitContainerControlDashboardsP360.SuspendLayout()
        CType(Me.SplitContainerControlDashboardsP360_A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlDashboardsP360_A.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlDashboardsP360_A.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlDashboardsP360_A.Panel2.SuspendLayout()
        Me.SplitContainerControlDashboardsP360_A.SuspendLayout()
        CType(Me.ImageListBoxControlDashboardsP360, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlDisplayImagenesSlider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControlDisplayImagenesSlider.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlDisplayImagenesSlider.Panel1.SuspendLayout()
        CType(Me.SplitContainerControlDisplayImagenesSlider.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlDisplayImagenesSlider.Panel2.SuspendLayout()
        Me.SplitContainerControlDisplayImagenesSlider.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageSliderDashboardsP360
        '
        Me.ImageSliderDashboardsP360.AllowDrop = True
        Me.ImageSliderDashboardsP360.AllowLooping = True
        Me.ImageSliderDashboardsP360.AnimationTime = 1000
        Me.ImageSliderDashboardsP360.AutoSlide = DevExpress.XtraEditors.Controls.AutoSlide.Forward
        Me.ImageSliderDashboardsP360.AutoSlideInterval = 40000
        Me.ImageSliderDashboardsP360.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ImageSliderDashboardsP360.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.ImageSliderDashboardsP360.CurrentImageIndex = 0
        Me.ImageSliderDashboardsP360.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImageSliderDashboardsP360.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ImageSliderDashboardsP360.Images.Add(CType(resources.GetObject("ImageSliderDashboardsP360.Images"), System.Drawing.Image))
        Me.ImageSliderDashboardsP360.ImeMode = System.Windows.Forms.ImeMode.Katakana
        Me.ImageSliderDashboardsP360.Location = New System.Drawing.Point(0, 0)
        Me.ImageSliderDashboardsP360.Name = "ImageSliderDashboardsP360"
        Me.ImageSliderDashboardsP360.ScrollButtonFadeAnimationTime = 1000
        Me.ImageSliderDashboardsP360.ScrollButtonVisibility = DevExpress.Utils.DefaultBoolean.[True]
        Me.ImageSliderDashboardsP360.Size = New System.Drawing.Size(1043, 495)
        Me.ImageSliderDashboardsP360.TabIndex = 1
        Me.ImageSliderDashboardsP360.Text = "ImageSliderDashboardsP360"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Appearance.BackColor = System.Drawing.Color.Snow
        Me.SplitContainerControl1.Panel1.Appearance.Options.UseBackColor = True
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.btnPaletaColor)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControlNombreDashboardVigente)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.btnRefrecar)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SplitContainerControlDashboardsP360)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1375, 635)
        Me.SplitContainerControl1.SplitterPosition = 64
        Me.SplitContainerControl1.TabIndex = 2
        '
        'btnPaletaColor
        '
        Me.btnPaletaColor.ImageOptions.Image = CType(resources.GetObject("btnPaletaColor.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPaletaColor.Location = New System.Drawing.Point(15, 2)
        Me.btnPaletaColor.Name = "btnPaletaColor"
        Me.btnPaletaColor.Size = New System.Drawing.Size(51, 44)
        ToolTipTitleItem1.ImageOptions.Image = My.Resources.Resources.appearance_icon_48
        ToolTipTitleItem1.Text = "Establecimiento de colores de Dashboards"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Establecimiento de paleta de colores y configuración de Look and Feel para los Dashb" &
    "oards de la Plataforma de Inteligencia de Negocios Pharma360º." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        ToolTipTitleItem2.LeftIndent = 6
        ToolTipTitleItem2.Text = "Establecimiento de colores de Dashboards"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        SuperToolTip1.Items.Add(ToolTipSeparatorItem1)
        SuperToolTip1.Items.Add(ToolTipTitleItem2)
        Me.btnPaletaColor.SuperTip = SuperToolTip1
        Me.btnPaletaColor.TabIndex = 81
        '
        'LabelControlNombreDashboardVigente
        '
        Me.LabelControlNombreDashboardVigente.Appearance.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControlNombreDashboardVigente.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.LabelControlNombreDashboardVigente.Appearance.Options.UseFont = True
        Me.LabelControlNombreDashboardVigente.Appearance.Options.UseForeColor = True
        Me.LabelControlNombreDashboardVigente.Location = New System.Drawing.Point(477, 17)
        Me.LabelControlNombreDashboardVigente.Name = "LabelControlNombreDashboardVigente"
        Me.LabelControlNombreDashboardVigente.Size = New System.Drawing.Size(449, 27)
        Me.LabelControlNombreDashboardVigente.TabIndex = 79
        Me.LabelControlNombreDashboardVigente.Text = "<LabelControlNombreDashboardVigente>"
        '
        'btnRefrecar
        '
        Me.btnRefrecar.Image = CType(resources.GetObject("btnRefrecar.Image"), System.Drawing.Image)
        Me.btnRefrecar.Location = New System.Drawing.Point(1333, 8)
        Me.btnRefrecar.Name = "btnRefrecar"
        Me.btnRefrecar.Size = New System.Drawing.Size(34, 32)
        Me.btnRefrecar.TabIndex = 78
        Me.btnRefrecar.UseVisualStyleBackColor = True
        Me.btnRefrecar.Visible = False
        '
        'SplitContainerControlDashboardsP360
        '
        Me.SplitContainerControlDashboardsP360.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlDashboardsP360.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControlDashboardsP360.Name = "SplitContainerControlDashboardsP360"
        '
        'SplitContainerControlDashboardsP360.Panel1
        '
        Me.SplitContainerControlDashboardsP360.Panel1.Controls.Add(Me.SplitContainerControlDashboardsP360_A)
        Me.SplitContainerControlDashboardsP360.Panel1.Text = "Panel1"
        '
        'SplitContainerControlDashboardsP360.Panel2
        '
        Me.SplitContainerControlDashboardsP360.Panel2.Controls.Add(Me.SplitContainerControlDisplayImagenesSlider)
        Me.SplitContainerControlDashboardsP360.Panel2.Text = "Panel2"
        Me.SplitContainerControlDashboardsP360.Size = New System.Drawing.Size(1375, 563)
        Me.SplitContainerControlDashboardsP360.SplitterPosition = 324
        Me.SplitContainerControlDashboardsP360.TabIndex = 3
        '
        'SplitContainerControlDashboardsP360_A
        '
        Me.SplitContainerControlDashboardsP360_A.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlDashboardsP360_A.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControlDashboardsP360_A.Name = "SplitContainerControlDashboardsP360_A"
        '
        'SplitContainerControlDashboardsP360_A.Panel1
        '
        Me.SplitContainerControlDashboardsP360_A.Panel1.Text = "Panel1"
        '
        'SplitContainerControlDashboardsP360_A.Panel2
        '
        Me.SplitContainerControlDashboardsP360_A.Panel2.Controls.Add(Me.ImageListBoxControlDashboardsP360)
        Me.SplitContainerControlDashboardsP360_A.Panel2.Text = "Panel2"
        Me.SplitContainerControlDashboardsP360_A.Size = New System.Drawing.Size(324, 563)
        Me.SplitContainerControlDashboardsP360_A.SplitterPosition = 7
        Me.SplitContainerControlDashboardsP360_A.TabIndex = 2
        '
        'ImageListBoxControlDashboardsP360
        '
        Me.ImageListBoxControlDashboardsP360.AccessibleDescription = "Dashboards"
        Me.ImageListBoxControlDashboardsP360.AccessibleName = "Dashboards"
        Me.ImageListBoxControlDashboardsP360.Appearance.BackColor = System.Drawing.Color.MintCream
        Me.ImageListBoxControlDashboardsP360.Appearance.Options.UseBackColor = True
        Me.ImageListBoxControlDashboardsP360.AppearanceSelected.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ImageListBoxControlDashboardsP360.AppearanceSelected.Options.UseBackColor = True
        Me.ImageListBoxControlDashboardsP360.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.ImageListBoxControlDashboardsP360.ContextButtonOptions.AllowGlyphSkinning = True
        Me.ImageListBoxControlDashboardsP360.ContextButtonOptions.AllowHtmlText = True
        Me.ImageListBoxControlDashboardsP360.ContextButtonOptions.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[True]
        Me.ImageListBoxControlDashboardsP360.ContextButtonOptions.AnimationTime = 1000
        Me.ImageListBoxControlDashboardsP360.ContextButtonOptions.AnimationType = DevExpress.Utils.ContextAnimationType.OutAnimation
        Me.ImageListBoxControlDashboardsP360.Dock = System.Windows.Forms.DockStyle.Fill
        ImageListBoxItemImageOptions1.Image = CType(resources.GetObject("ImageListBoxItemImageOptions1.Image"), System.Drawing.Image)
        Me.ImageListBoxControlDashboardsP360.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageListBoxItem() {New DevExpress.XtraEditors.Controls.ImageListBoxItem(Nothing, "Dashboard Item tipo solo prueba", ImageListBoxItemImageOptions1, Nothing)})
        Me.ImageListBoxControlDashboardsP360.Location = New System.Drawing.Point(0, 0)
        Me.ImageListBoxControlDashboardsP360.Name = "ImageListBoxControlDashboardsP360"
        Me.ImageListBoxControlDashboardsP360.Size = New System.Drawing.Size(309, 563)
        Me.ImageListBoxControlDashboardsP360.TabIndex = 2
        Me.ImageListBoxControlDashboardsP360.ToolTipTitle = "Dashboards P360"
        '
        'SplitContainerControlDisplayImagenesSlider
        '
        Me.SplitContainerControlDisplayImagenesSlider.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlDisplayImagenesSlider.Horizontal = False
        Me.SplitContainerControlDisplayImagenesSlider.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControlDisplayImagenesSlider.Name = "SplitContainerControlDisplayImagenesSlider"
        '
        'SplitContainerControlDisplayImagenesSlider.Panel1
        '
        Me.SplitContainerControlDisplayImagenesSlider.Panel1.Controls.Add(Me.LabelControlDescripcionDashboardVigente)
        Me.SplitContainerControlDisplayImagenesSlider.Panel1.Text = "Panel1"
        '
        'SplitContainerControlDisplayImagenesSlider.Panel2
        '
        Me.SplitContainerControlDisplayImagenesSlider.Panel2.Controls.Add(Me.ImageSliderDashboardsP360)
        Me.SplitContainerControlDisplayImagenesSlider.Panel2.Text = "Panel2"
        Me.SplitContainerControlDisplayImagenesSlider.Size = New System.Drawing.Size(1043, 563)
        Me.SplitContainerControlDisplayImagenesSlider.SplitterPosition = 60
        Me.SplitContainerControlDisplayImagenesSlider.TabIndex = 81
        '
        'LabelControlDescripcionDashboardVigente
        '
        Me.LabelControlDescripcionDashboardVigente.AllowHtmlString = True
        Me.LabelControlDescripcionDashboardVigente.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControlDescripcionDashboardVigente.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.LabelControlDescripcionDashboardVigente.Appearance.Options.UseFont = True
        Me.LabelControlDescripcionDashboardVigente.Appearance.Options.UseForeColor = True
        Me.LabelControlDescripcionDashboardVigente.Appearance.Options.UseTextOptions = True
        Me.LabelControlDescripcionDashboardVigente.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControlDescripcionDashboardVigente.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControlDescripcionDashboardVigente.AppearancePressed.ForeColor = System.Drawing.Color.DarkBlue
        Me.LabelControlDescripcionDashboardVigente.AppearancePressed.Options.UseFont = True
        Me.LabelControlDescripcionDashboardVigente.AppearancePressed.Options.UseForeColor = True
        Me.LabelControlDescripcionDashboardVigente.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControlDescripcionDashboardVigente.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControlDescripcionDashboardVigente.Location = New System.Drawing.Point(0, 0)
        Me.LabelControlDescripcionDashboardVigente.Name = "LabelControlDescripcionDashboardVigente"
        Me.LabelControlDescripcionDashboardVigente.Size = New System.Drawing.Size(1043, 60)
        Me.LabelControlDescripcionDashboardVigente.TabIndex = 80
        Me.LabelControlDescripcionDashboardVigente.Text = "<LabelControlDescripcionDashboardVigente>"
        '
        'ImageListLogosTipo
        '
        Me.ImageListLogosTipo.ImageStream = CType(resources.GetObject("ImageListLogosTipo.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListLogosTipo.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListLogosTipo.Images.SetKeyName(0, "dashboardTipo_Screen_Small.png")
        Me.ImageListLogosTipo.Images.SetKeyName(1, "dashboardTipo_Screen.png")
        '
        'UserControlSliderDashboards
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Name = "UserControlSliderDashboards"
        Me.Size = New System.Drawing.Size(1375, 635)
        CType(Me.ImageSliderDashboardsP360, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel1.ResumeLayout(False)
        Me.SplitContainerControl1.Panel1.PerformLayout()
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.SplitContainerControlDashboardsP360.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlDashboardsP360.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControlDashboardsP360.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlDashboardsP360.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControlDashboardsP360, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlDashboardsP360.ResumeLayout(False)
        CType(Me.SplitContainerControlDashboardsP360_A.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControlDashboardsP360_A.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlDashboardsP360_A.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControlDashboardsP360_A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlDashboardsP360_A.ResumeLayout(False)
        CType(Me.ImageListBoxControlDashboardsP360, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControlDisplayImagenesSlider.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlDisplayImagenesSlider.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControlDisplayImagenesSlider.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlDisplayImagenesSlider.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControlDisplayImagenesSlider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlDisplayImagenesSlider.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ImageSliderDashboardsP360 As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents btnRefrecar As Button
    Friend WithEvents LabelControlNombreDashboardVigente As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SplitContainerControlDashboardsP360 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents ImageListBoxControlDashboardsP360 As DevExpress.XtraEditors.ImageListBoxControl
    Friend WithEvents LabelControlDescripcionDashboardVigente As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ImageListLogosTipo As ImageList
    Friend WithEvents SplitContainerControlDashboardsP360_A As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents btnPaletaColor As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SplitContainerControlDisplayImagenesSlider As DevExpress.XtraEditors.SplitContainerControl
End Class
