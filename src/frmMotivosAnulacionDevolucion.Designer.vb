<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMotivosAnulacionDevolucion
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
        Me.LabelControlMotivo = New DevExpress.XtraEditors.LabelControl()
        Me.LookUpEditMotivo = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControlDescripcion = New DevExpress.XtraEditors.LabelControl()
        Me.MemoEditDescripcion = New DevExpress.XtraEditors.MemoEdit()
        Me.SimpleButtonAceptar = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButtonCancelar = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'LabelControlMotivo
        '
        Me.LabelControlMotivo.Location = New System.Drawing.Point(16, 18)
        Me.LabelControlMotivo.Name = "LabelControlMotivo"
        Me.LabelControlMotivo.Size = New System.Drawing.Size(40, 13)
        Me.LabelControlMotivo.TabIndex = 0
        Me.LabelControlMotivo.Text = "Motivo:"
        '
        'LookUpEditMotivo
        '
        Me.LookUpEditMotivo.Location = New System.Drawing.Point(100, 15)
        Me.LookUpEditMotivo.Name = "LookUpEditMotivo"
        Me.LookUpEditMotivo.Properties.DisplayMember = "Catalog_name"
        Me.LookUpEditMotivo.Properties.NullText = ""
        Me.LookUpEditMotivo.Properties.ValueMember = "CatalogID"
        Me.LookUpEditMotivo.Size = New System.Drawing.Size(320, 20)
        Me.LookUpEditMotivo.TabIndex = 1
        '
        'LabelControlDescripcion
        '
        Me.LabelControlDescripcion.Location = New System.Drawing.Point(16, 50)
        Me.LabelControlDescripcion.Name = "LabelControlDescripcion"
        Me.LabelControlDescripcion.Size = New System.Drawing.Size(60, 13)
        Me.LabelControlDescripcion.TabIndex = 2
        Me.LabelControlDescripcion.Text = "Descripción:"
        '
        'MemoEditDescripcion
        '
        Me.MemoEditDescripcion.Location = New System.Drawing.Point(100, 47)
        Me.MemoEditDescripcion.Name = "MemoEditDescripcion"
        Me.MemoEditDescripcion.Size = New System.Drawing.Size(320, 90)
        Me.MemoEditDescripcion.TabIndex = 3
        '
        'SimpleButtonAceptar
        '
        Me.SimpleButtonAceptar.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SimpleButtonAceptar.Location = New System.Drawing.Point(234, 150)
        Me.SimpleButtonAceptar.Name = "SimpleButtonAceptar"
        Me.SimpleButtonAceptar.Size = New System.Drawing.Size(90, 28)
        Me.SimpleButtonAceptar.TabIndex = 4
        Me.SimpleButtonAceptar.Text = "&Aceptar"
        '
        'SimpleButtonCancelar
        '
        Me.SimpleButtonCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButtonCancelar.Location = New System.Drawing.Point(330, 150)
        Me.SimpleButtonCancelar.Name = "SimpleButtonCancelar"
        Me.SimpleButtonCancelar.Size = New System.Drawing.Size(90, 28)
        Me.SimpleButtonCancelar.TabIndex = 5
        Me.SimpleButtonCancelar.Text = "&Cancelar"
        '
        'frmMotivosAnulacionDevolucion
        '
        Me.AcceptButton = Me.SimpleButtonAceptar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.SimpleButtonCancelar
        Me.ClientSize = New System.Drawing.Size(438, 192)
        Me.Controls.Add(Me.SimpleButtonCancelar)
        Me.Controls.Add(Me.SimpleButtonAceptar)
        Me.Controls.Add(Me.MemoEditDescripcion)
        Me.Controls.Add(Me.LabelControlDescripcion)
        Me.Controls.Add(Me.LookUpEditMotivo)
        Me.Controls.Add(Me.LabelControlMotivo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMotivosAnulacionDevolucion"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Motivo de anulación/devolución del pedido"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelControlMotivo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LookUpEditMotivo As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControlDescripcion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents MemoEditDescripcion As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents SimpleButtonAceptar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButtonCancelar As DevExpress.XtraEditors.SimpleButton
End Class
