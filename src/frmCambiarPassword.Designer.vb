<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCambiarPassword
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
        Me.btnCambiarClave = New System.Windows.Forms.Button()
        Me.Cancel = New System.Windows.Forms.Button()
        Me.TextBoxClaveNueva = New System.Windows.Forms.TextBox()
        Me.PasswordLabel = New System.Windows.Forms.Label()
        Me.TextBoxClaveAnterior = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBoxClaveNuevaConfirmacion = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label_usuario = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnCambiarClave
        '
        Me.btnCambiarClave.BackColor = System.Drawing.Color.LightBlue
        Me.btnCambiarClave.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCambiarClave.ForeColor = System.Drawing.Color.Black
        Me.btnCambiarClave.Location = New System.Drawing.Point(32, 219)
        Me.btnCambiarClave.Name = "btnCambiarClave"
        Me.btnCambiarClave.Size = New System.Drawing.Size(96, 30)
        Me.btnCambiarClave.TabIndex = 4
        Me.btnCambiarClave.Text = "&Cambiar clave"
        Me.btnCambiarClave.UseVisualStyleBackColor = False
        '
        'Cancel
        '
        Me.Cancel.BackColor = System.Drawing.Color.LightBlue
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel.ForeColor = System.Drawing.Color.Black
        Me.Cancel.Location = New System.Drawing.Point(134, 219)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(80, 30)
        Me.Cancel.TabIndex = 5
        Me.Cancel.Text = "&Cancelar"
        Me.Cancel.UseVisualStyleBackColor = False
        '
        'TextBoxClaveNueva
        '
        Me.TextBoxClaveNueva.Location = New System.Drawing.Point(38, 122)
        Me.TextBoxClaveNueva.Name = "TextBoxClaveNueva"
        Me.TextBoxClaveNueva.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBoxClaveNueva.Size = New System.Drawing.Size(180, 21)
        Me.TextBoxClaveNueva.TabIndex = 2
        '
        'PasswordLabel
        '
        Me.PasswordLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.PasswordLabel.Location = New System.Drawing.Point(35, 95)
        Me.PasswordLabel.Name = "PasswordLabel"
        Me.PasswordLabel.Size = New System.Drawing.Size(186, 23)
        Me.PasswordLabel.TabIndex = 12
        Me.PasswordLabel.Text = "&Nueva clave"
        Me.PasswordLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBoxClaveAnterior
        '
        Me.TextBoxClaveAnterior.Location = New System.Drawing.Point(38, 55)
        Me.TextBoxClaveAnterior.Name = "TextBoxClaveAnterior"
        Me.TextBoxClaveAnterior.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBoxClaveAnterior.Size = New System.Drawing.Size(180, 21)
        Me.TextBoxClaveAnterior.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(35, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(186, 23)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "&Clave actual"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBoxClaveNuevaConfirmacion
        '
        Me.TextBoxClaveNuevaConfirmacion.Location = New System.Drawing.Point(38, 173)
        Me.TextBoxClaveNuevaConfirmacion.Name = "TextBoxClaveNuevaConfirmacion"
        Me.TextBoxClaveNuevaConfirmacion.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBoxClaveNuevaConfirmacion.Size = New System.Drawing.Size(180, 21)
        Me.TextBoxClaveNuevaConfirmacion.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.Label2.Location = New System.Drawing.Point(35, 146)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(186, 23)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "&Confirmación de clave"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_usuario
        '
        Me.Label_usuario.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_usuario.Location = New System.Drawing.Point(35, 5)
        Me.Label_usuario.Name = "Label_usuario"
        Me.Label_usuario.Size = New System.Drawing.Size(186, 23)
        Me.Label_usuario.TabIndex = 17
        Me.Label_usuario.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmCambiarPassword
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(251, 266)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label_usuario)
        Me.Controls.Add(Me.TextBoxClaveNuevaConfirmacion)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBoxClaveAnterior)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnCambiarClave)
        Me.Controls.Add(Me.Cancel)
        Me.Controls.Add(Me.TextBoxClaveNueva)
        Me.Controls.Add(Me.PasswordLabel)
        Me.MaximumSize = New System.Drawing.Size(815, 403)
        Me.MinimumSize = New System.Drawing.Size(261, 235)
        Me.Name = "frmCambiarPassword"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cambiar clave"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnCambiarClave As Button
    Friend WithEvents Cancel As Button
    Friend WithEvents TextBoxClaveNueva As TextBox
    Friend WithEvents PasswordLabel As Label
    Friend WithEvents TextBoxClaveAnterior As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents TextBoxClaveNuevaConfirmacion As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label_usuario As Label
End Class
