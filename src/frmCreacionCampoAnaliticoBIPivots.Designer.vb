<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCreacionCampoAnaliticoBIPivots
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm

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
        Me.FluentDesignFormContainer1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormContainer()
        Me.SimpleButtonCancelar = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControlMuestraTipoDatos = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButtonAceptar = New DevExpress.XtraEditors.SimpleButton()
        Me.ComboBoxEditPrecision = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ComboBoxEditTipoDatos = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TextEditNombreCampo = New DevExpress.XtraEditors.TextEdit()
        Me.FluentDesignFormControl1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl()
        Me.FluentDesignFormContainer1.SuspendLayout()
        CType(Me.ComboBoxEditPrecision.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEditTipoDatos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditNombreCampo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FluentDesignFormControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FluentDesignFormContainer1
        '
        Me.FluentDesignFormContainer1.Controls.Add(Me.SimpleButtonCancelar)
        Me.FluentDesignFormContainer1.Controls.Add(Me.LabelControlMuestraTipoDatos)
        Me.FluentDesignFormContainer1.Controls.Add(Me.SimpleButtonAceptar)
        Me.FluentDesignFormContainer1.Controls.Add(Me.ComboBoxEditPrecision)
        Me.FluentDesignFormContainer1.Controls.Add(Me.ComboBoxEditTipoDatos)
        Me.FluentDesignFormContainer1.Controls.Add(Me.TextEditNombreCampo)
        Me.FluentDesignFormContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FluentDesignFormContainer1.Location = New System.Drawing.Point(0, 24)
        Me.FluentDesignFormContainer1.Name = "FluentDesignFormContainer1"
        Me.FluentDesignFormContainer1.Size = New System.Drawing.Size(363, 264)
        Me.FluentDesignFormContainer1.TabIndex = 0
        '
        'SimpleButtonCancelar
        '
        Me.SimpleButtonCancelar.Location = New System.Drawing.Point(229, 210)
        Me.SimpleButtonCancelar.Name = "SimpleButtonCancelar"
        Me.SimpleButtonCancelar.Size = New System.Drawing.Size(75, 35)
        Me.SimpleButtonCancelar.TabIndex = 5
        Me.SimpleButtonCancelar.Text = "Cancelar"
        '
        'LabelControlMuestraTipoDatos
        '
        Me.LabelControlMuestraTipoDatos.Location = New System.Drawing.Point(146, 160)
        Me.LabelControlMuestraTipoDatos.Name = "LabelControlMuestraTipoDatos"
        Me.LabelControlMuestraTipoDatos.Size = New System.Drawing.Size(66, 13)
        Me.LabelControlMuestraTipoDatos.TabIndex = 4
        Me.LabelControlMuestraTipoDatos.Text = "LabelControl1"
        '
        'SimpleButtonAceptar
        '
        Me.SimpleButtonAceptar.Location = New System.Drawing.Point(77, 210)
        Me.SimpleButtonAceptar.Name = "SimpleButtonAceptar"
        Me.SimpleButtonAceptar.Size = New System.Drawing.Size(133, 35)
        Me.SimpleButtonAceptar.TabIndex = 3
        Me.SimpleButtonAceptar.Text = "Crear campo analítico"
        '
        'ComboBoxEditPrecision
        '
        Me.ComboBoxEditPrecision.Location = New System.Drawing.Point(77, 111)
        Me.ComboBoxEditPrecision.Name = "ComboBoxEditPrecision"
        Me.ComboBoxEditPrecision.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEditPrecision.Size = New System.Drawing.Size(205, 20)
        Me.ComboBoxEditPrecision.TabIndex = 2
        '
        'ComboBoxEditTipoDatos
        '
        Me.ComboBoxEditTipoDatos.Location = New System.Drawing.Point(77, 70)
        Me.ComboBoxEditTipoDatos.Name = "ComboBoxEditTipoDatos"
        Me.ComboBoxEditTipoDatos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEditTipoDatos.Size = New System.Drawing.Size(205, 20)
        Me.ComboBoxEditTipoDatos.TabIndex = 1
        '
        'TextEditNombreCampo
        '
        Me.TextEditNombreCampo.EditValue = "Ingrese nombre campo"
        Me.TextEditNombreCampo.Location = New System.Drawing.Point(77, 29)
        Me.TextEditNombreCampo.Name = "TextEditNombreCampo"
        Me.TextEditNombreCampo.Properties.MaxLength = 35
        Me.TextEditNombreCampo.Size = New System.Drawing.Size(205, 20)
        Me.TextEditNombreCampo.TabIndex = 0
        '
        'FluentDesignFormControl1
        '
        Me.FluentDesignFormControl1.FluentDesignForm = Me
        Me.FluentDesignFormControl1.Location = New System.Drawing.Point(0, 0)
        Me.FluentDesignFormControl1.Name = "FluentDesignFormControl1"
        Me.FluentDesignFormControl1.Size = New System.Drawing.Size(363, 24)
        Me.FluentDesignFormControl1.TabIndex = 2
        Me.FluentDesignFormControl1.TabStop = False
        '
        'frmCreacionCampoAnaliticoBIPivots
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(363, 288)
        Me.ControlBox = False
        Me.ControlContainer = Me.FluentDesignFormContainer1
        Me.Controls.Add(Me.FluentDesignFormContainer1)
        Me.Controls.Add(Me.FluentDesignFormControl1)
        Me.FluentDesignFormControl = Me.FluentDesignFormControl1
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCreacionCampoAnaliticoBIPivots"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Creación de campo personalizado para cubo analítico"
        Me.FluentDesignFormContainer1.ResumeLayout(False)
        Me.FluentDesignFormContainer1.PerformLayout()
        CType(Me.ComboBoxEditPrecision.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEditTipoDatos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditNombreCampo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FluentDesignFormControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents FluentDesignFormContainer1 As DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormContainer
    Friend WithEvents FluentDesignFormControl1 As DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl
    Friend WithEvents SimpleButtonAceptar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ComboBoxEditPrecision As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEditTipoDatos As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TextEditNombreCampo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControlMuestraTipoDatos As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButtonCancelar As DevExpress.XtraEditors.SimpleButton
End Class
