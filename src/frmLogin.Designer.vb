<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLogin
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
        Me.LabelControlTitulo = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControlUsuario = New DevExpress.XtraEditors.LabelControl()
        Me.TextEditUsuario = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControlClave = New DevExpress.XtraEditors.LabelControl()
        Me.TextEditClave = New DevExpress.XtraEditors.TextEdit()
        Me.ToggleSwitchAmbienteProduccion = New DevExpress.XtraEditors.ToggleSwitch()
        Me.SimpleButtonConectar = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButtonSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControlVersion = New DevExpress.XtraEditors.LabelControl()
        CType(Me.TextEditUsuario.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditClave.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToggleSwitchAmbienteProduccion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControlTitulo
        '
        Me.LabelControlTitulo.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControlTitulo.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.LabelControlTitulo.Appearance.Options.UseFont = True
        Me.LabelControlTitulo.Appearance.Options.UseForeColor = True
        Me.LabelControlTitulo.Location = New System.Drawing.Point(38, 20)
        Me.LabelControlTitulo.Name = "LabelControlTitulo"
        Me.LabelControlTitulo.Size = New System.Drawing.Size(135, 29)
        Me.LabelControlTitulo.TabIndex = 0
        Me.LabelControlTitulo.Text = "Pharma360°"
        '
        'LabelControlUsuario
        '
        Me.LabelControlUsuario.Location = New System.Drawing.Point(38, 72)
        Me.LabelControlUsuario.Name = "LabelControlUsuario"
        Me.LabelControlUsuario.Size = New System.Drawing.Size(36, 13)
        Me.LabelControlUsuario.TabIndex = 1
        Me.LabelControlUsuario.Text = "&Usuario"
        '
        'TextEditUsuario
        '
        Me.TextEditUsuario.Location = New System.Drawing.Point(38, 91)
        Me.TextEditUsuario.Name = "TextEditUsuario"
        Me.TextEditUsuario.Properties.MaxLength = 50
        Me.TextEditUsuario.Size = New System.Drawing.Size(240, 20)
        Me.TextEditUsuario.TabIndex = 2
        '
        'LabelControlClave
        '
        Me.LabelControlClave.Location = New System.Drawing.Point(38, 124)
        Me.LabelControlClave.Name = "LabelControlClave"
        Me.LabelControlClave.Size = New System.Drawing.Size(26, 13)
        Me.LabelControlClave.TabIndex = 3
        Me.LabelControlClave.Text = "&Clave"
        '
        'TextEditClave
        '
        Me.TextEditClave.Location = New System.Drawing.Point(38, 143)
        Me.TextEditClave.Name = "TextEditClave"
        Me.TextEditClave.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextEditClave.Size = New System.Drawing.Size(240, 20)
        Me.TextEditClave.TabIndex = 4
        '
        'ToggleSwitchAmbienteProduccion
        '
        Me.ToggleSwitchAmbienteProduccion.EditValue = True
        Me.ToggleSwitchAmbienteProduccion.Location = New System.Drawing.Point(38, 178)
        Me.ToggleSwitchAmbienteProduccion.Name = "ToggleSwitchAmbienteProduccion"
        Me.ToggleSwitchAmbienteProduccion.Properties.OffText = "Ambiente Pruebas"
        Me.ToggleSwitchAmbienteProduccion.Properties.OnText = "Ambiente Productivo"
        Me.ToggleSwitchAmbienteProduccion.Size = New System.Drawing.Size(240, 24)
        Me.ToggleSwitchAmbienteProduccion.TabIndex = 5
        '
        'SimpleButtonConectar
        '
        Me.SimpleButtonConectar.Location = New System.Drawing.Point(38, 220)
        Me.SimpleButtonConectar.Name = "SimpleButtonConectar"
        Me.SimpleButtonConectar.Size = New System.Drawing.Size(115, 32)
        Me.SimpleButtonConectar.TabIndex = 6
        Me.SimpleButtonConectar.Text = "C&onectar"
        '
        'SimpleButtonSalir
        '
        Me.SimpleButtonSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButtonSalir.Location = New System.Drawing.Point(163, 220)
        Me.SimpleButtonSalir.Name = "SimpleButtonSalir"
        Me.SimpleButtonSalir.Size = New System.Drawing.Size(115, 32)
        Me.SimpleButtonSalir.TabIndex = 7
        Me.SimpleButtonSalir.Text = "&Salir"
        '
        'LabelControlVersion
        '
        Me.LabelControlVersion.Location = New System.Drawing.Point(38, 266)
        Me.LabelControlVersion.Name = "LabelControlVersion"
        Me.LabelControlVersion.Size = New System.Drawing.Size(40, 13)
        Me.LabelControlVersion.TabIndex = 8
        Me.LabelControlVersion.Text = "Versión"
        '
        'frmLogin
        '
        Me.AcceptButton = Me.SimpleButtonConectar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.SimpleButtonSalir
        Me.ClientSize = New System.Drawing.Size(316, 295)
        Me.Controls.Add(Me.LabelControlVersion)
        Me.Controls.Add(Me.SimpleButtonSalir)
        Me.Controls.Add(Me.SimpleButtonConectar)
        Me.Controls.Add(Me.ToggleSwitchAmbienteProduccion)
        Me.Controls.Add(Me.TextEditClave)
        Me.Controls.Add(Me.LabelControlClave)
        Me.Controls.Add(Me.TextEditUsuario)
        Me.Controls.Add(Me.LabelControlUsuario)
        Me.Controls.Add(Me.LabelControlTitulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLogin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pharma360° - Login"
        CType(Me.TextEditUsuario.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditClave.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToggleSwitchAmbienteProduccion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelControlTitulo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControlUsuario As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEditUsuario As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControlClave As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEditClave As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ToggleSwitchAmbienteProduccion As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents SimpleButtonConectar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButtonSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControlVersion As DevExpress.XtraEditors.LabelControl
End Class
