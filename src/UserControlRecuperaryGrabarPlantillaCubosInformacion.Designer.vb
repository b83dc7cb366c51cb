<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControlRecuperaryGrabarPlantillaCubosInformacion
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
        Me.LabelControlPlantilla = New DevExpress.XtraEditors.LabelControl()
        Me.LookUpEditPlantillas = New DevExpress.XtraEditors.LookUpEdit()
        Me.TextEditNombrePlantilla = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButtonRecuperarPlantilla = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButtonGrabarPlantilla = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButtonEliminarPlantilla = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButtonImprimirCubo = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'LabelControlPlantilla
        '
        Me.LabelControlPlantilla.Location = New System.Drawing.Point(6, 8)
        Me.LabelControlPlantilla.Name = "LabelControlPlantilla"
        Me.LabelControlPlantilla.Size = New System.Drawing.Size(110, 13)
        Me.LabelControlPlantilla.TabIndex = 0
        Me.LabelControlPlantilla.Text = "Plantilla del cubo:"
        '
        'LookUpEditPlantillas
        '
        Me.LookUpEditPlantillas.Location = New System.Drawing.Point(120, 5)
        Me.LookUpEditPlantillas.Name = "LookUpEditPlantillas"
        Me.LookUpEditPlantillas.Properties.DisplayMember = "NOMBRE_PLANTILLA"
        Me.LookUpEditPlantillas.Properties.NullText = ""
        Me.LookUpEditPlantillas.Properties.ValueMember = "COD_PLANTILLA"
        Me.LookUpEditPlantillas.Size = New System.Drawing.Size(260, 20)
        Me.LookUpEditPlantillas.TabIndex = 1
        '
        'TextEditNombrePlantilla
        '
        Me.TextEditNombrePlantilla.Location = New System.Drawing.Point(120, 32)
        Me.TextEditNombrePlantilla.Name = "TextEditNombrePlantilla"
        Me.TextEditNombrePlantilla.Size = New System.Drawing.Size(260, 20)
        Me.TextEditNombrePlantilla.TabIndex = 2
        '
        'SimpleButtonRecuperarPlantilla
        '
        Me.SimpleButtonRecuperarPlantilla.Location = New System.Drawing.Point(390, 4)
        Me.SimpleButtonRecuperarPlantilla.Name = "SimpleButtonRecuperarPlantilla"
        Me.SimpleButtonRecuperarPlantilla.Size = New System.Drawing.Size(110, 23)
        Me.SimpleButtonRecuperarPlantilla.TabIndex = 3
        Me.SimpleButtonRecuperarPlantilla.Text = "Recuperar plantilla"
        '
        'SimpleButtonGrabarPlantilla
        '
        Me.SimpleButtonGrabarPlantilla.Location = New System.Drawing.Point(390, 31)
        Me.SimpleButtonGrabarPlantilla.Name = "SimpleButtonGrabarPlantilla"
        Me.SimpleButtonGrabarPlantilla.Size = New System.Drawing.Size(110, 23)
        Me.SimpleButtonGrabarPlantilla.TabIndex = 4
        Me.SimpleButtonGrabarPlantilla.Text = "Grabar plantilla"
        '
        'SimpleButtonEliminarPlantilla
        '
        Me.SimpleButtonEliminarPlantilla.Location = New System.Drawing.Point(506, 4)
        Me.SimpleButtonEliminarPlantilla.Name = "SimpleButtonEliminarPlantilla"
        Me.SimpleButtonEliminarPlantilla.Size = New System.Drawing.Size(110, 23)
        Me.SimpleButtonEliminarPlantilla.TabIndex = 5
        Me.SimpleButtonEliminarPlantilla.Text = "Eliminar plantilla"
        '
        'SimpleButtonImprimirCubo
        '
        Me.SimpleButtonImprimirCubo.Location = New System.Drawing.Point(622, 4)
        Me.SimpleButtonImprimirCubo.Name = "SimpleButtonImprimirCubo"
        Me.SimpleButtonImprimirCubo.Size = New System.Drawing.Size(110, 50)
        Me.SimpleButtonImprimirCubo.TabIndex = 6
        Me.SimpleButtonImprimirCubo.Text = "Imprimir cubo"
        '
        'UserControlRecuperaryGrabarPlantillaCubosInformacion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SimpleButtonImprimirCubo)
        Me.Controls.Add(Me.SimpleButtonEliminarPlantilla)
        Me.Controls.Add(Me.SimpleButtonGrabarPlantilla)
        Me.Controls.Add(Me.SimpleButtonRecuperarPlantilla)
        Me.Controls.Add(Me.TextEditNombrePlantilla)
        Me.Controls.Add(Me.LookUpEditPlantillas)
        Me.Controls.Add(Me.LabelControlPlantilla)
        Me.Name = "UserControlRecuperaryGrabarPlantillaCubosInformacion"
        Me.Size = New System.Drawing.Size(752, 65)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelControlPlantilla As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LookUpEditPlantillas As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents TextEditNombrePlantilla As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButtonRecuperarPlantilla As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButtonGrabarPlantilla As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButtonEliminarPlantilla As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButtonImprimirCubo As DevExpress.XtraEditors.SimpleButton
End Class
