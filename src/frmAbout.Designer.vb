<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAbout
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
        Me.LabelControlProducto = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControlVersion = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControlCopyright = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControlDescripcion = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButtonAceptar = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'LabelControlProducto
        '
        Me.LabelControlProducto.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControlProducto.Location = New System.Drawing.Point(24, 20)
        Me.LabelControlProducto.Name = "LabelControlProducto"
        Me.LabelControlProducto.Size = New System.Drawing.Size(380, 28)
        Me.LabelControlProducto.TabIndex = 0
        Me.LabelControlProducto.Text = "Pharma360°"
        '
        'LabelControlVersion
        '
        Me.LabelControlVersion.Location = New System.Drawing.Point(24, 60)
        Me.LabelControlVersion.Name = "LabelControlVersion"
        Me.LabelControlVersion.Size = New System.Drawing.Size(380, 16)
        Me.LabelControlVersion.TabIndex = 1
        Me.LabelControlVersion.Text = "Versión"
        '
        'LabelControlCopyright
        '
        Me.LabelControlCopyright.Location = New System.Drawing.Point(24, 84)
        Me.LabelControlCopyright.Name = "LabelControlCopyright"
        Me.LabelControlCopyright.Size = New System.Drawing.Size(380, 16)
        Me.LabelControlCopyright.TabIndex = 2
        Me.LabelControlCopyright.Text = "Copyright"
        '
        'LabelControlDescripcion
        '
        Me.LabelControlDescripcion.Location = New System.Drawing.Point(24, 108)
        Me.LabelControlDescripcion.Name = "LabelControlDescripcion"
        Me.LabelControlDescripcion.Size = New System.Drawing.Size(380, 48)
        Me.LabelControlDescripcion.TabIndex = 3
        Me.LabelControlDescripcion.Text = "Descripción"
        '
        'SimpleButtonAceptar
        '
        Me.SimpleButtonAceptar.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SimpleButtonAceptar.Location = New System.Drawing.Point(314, 170)
        Me.SimpleButtonAceptar.Name = "SimpleButtonAceptar"
        Me.SimpleButtonAceptar.Size = New System.Drawing.Size(90, 28)
        Me.SimpleButtonAceptar.TabIndex = 4
        Me.SimpleButtonAceptar.Text = "&Aceptar"
        '
        'frmAbout
        '
        Me.AcceptButton = Me.SimpleButtonAceptar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.SimpleButtonAceptar
        Me.ClientSize = New System.Drawing.Size(428, 214)
        Me.Controls.Add(Me.SimpleButtonAceptar)
        Me.Controls.Add(Me.LabelControlDescripcion)
        Me.Controls.Add(Me.LabelControlCopyright)
        Me.Controls.Add(Me.LabelControlVersion)
        Me.Controls.Add(Me.LabelControlProducto)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAbout"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Acerca de Pharma360°"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LabelControlProducto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControlVersion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControlCopyright As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControlDescripcion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButtonAceptar As DevExpress.XtraEditors.SimpleButton
End Class
