<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDataFactMultidimensional_P360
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
        Me.PivotGridControl1 = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit_numerotrimestres = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit_fechaCorte = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit_nombreTablaoVista = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit_numeromeses = New DevExpress.XtraEditors.TextEdit()
        CType(Me.PivotGridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel2.SuspendLayout()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.TextEdit_numerotrimestres.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit_fechaCorte.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit_nombreTablaoVista.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit_numeromeses.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PivotGridControl1
        '
        Me.PivotGridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PivotGridControl1.Location = New System.Drawing.Point(0, 0)
        Me.PivotGridControl1.Name = "PivotGridControl1"
        Me.PivotGridControl1.OptionsData.DataProcessingEngine = DevExpress.XtraPivotGrid.PivotDataProcessingEngine.Optimized
        Me.PivotGridControl1.Size = New System.Drawing.Size(1149, 538)
        Me.PivotGridControl1.TabIndex = 0
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(591, 26)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(124, 58)
        Me.SimpleButton1.TabIndex = 1
        Me.SimpleButton1.Text = "SimpleButton1"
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
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl5)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TextEdit_numerotrimestres)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl4)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl3)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl2)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl1)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TextEdit_fechaCorte)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TextEdit_nombreTablaoVista)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TextEdit_numeromeses)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.SimpleButton1)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.PivotGridControl1)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1149, 693)
        Me.SplitContainerControl1.SplitterPosition = 147
        Me.SplitContainerControl1.TabIndex = 2
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(38, 111)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl5.TabIndex = 10
        Me.LabelControl5.Text = "trimestres"
        '
        'TextEdit_numerotrimestres
        '
        Me.TextEdit_numerotrimestres.Location = New System.Drawing.Point(157, 108)
        Me.TextEdit_numerotrimestres.Name = "TextEdit_numerotrimestres"
        Me.TextEdit_numerotrimestres.Size = New System.Drawing.Size(225, 20)
        Me.TextEdit_numerotrimestres.TabIndex = 9
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(38, 26)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(59, 13)
        Me.LabelControl4.TabIndex = 8
        Me.LabelControl4.Text = "tabla o vista"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(38, 52)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(55, 13)
        Me.LabelControl3.TabIndex = 7
        Me.LabelControl3.Text = "fecha corte"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(38, 78)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl2.TabIndex = 6
        Me.LabelControl2.Text = "meses"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(66, 13)
        Me.LabelControl1.TabIndex = 5
        Me.LabelControl1.Text = "LabelControl1"
        '
        'TextEdit_fechaCorte
        '
        Me.TextEdit_fechaCorte.Location = New System.Drawing.Point(157, 45)
        Me.TextEdit_fechaCorte.Name = "TextEdit_fechaCorte"
        Me.TextEdit_fechaCorte.Size = New System.Drawing.Size(225, 20)
        Me.TextEdit_fechaCorte.TabIndex = 4
        '
        'TextEdit_nombreTablaoVista
        '
        Me.TextEdit_nombreTablaoVista.Location = New System.Drawing.Point(157, 15)
        Me.TextEdit_nombreTablaoVista.Name = "TextEdit_nombreTablaoVista"
        Me.TextEdit_nombreTablaoVista.Size = New System.Drawing.Size(225, 20)
        Me.TextEdit_nombreTablaoVista.TabIndex = 3
        '
        'TextEdit_numeromeses
        '
        Me.TextEdit_numeromeses.Location = New System.Drawing.Point(157, 75)
        Me.TextEdit_numeromeses.Name = "TextEdit_numeromeses"
        Me.TextEdit_numeromeses.Size = New System.Drawing.Size(225, 20)
        Me.TextEdit_numeromeses.TabIndex = 2
        '
        'frmDataFactMultidimensional_P360
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1149, 693)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Name = "frmDataFactMultidimensional_P360"
        Me.Text = "frmDataFactMultidimensional_P360"
        CType(Me.PivotGridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel1.ResumeLayout(False)
        Me.SplitContainerControl1.Panel1.PerformLayout()
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.TextEdit_numerotrimestres.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit_fechaCorte.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit_nombreTablaoVista.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit_numeromeses.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PivotGridControl1 As DevExpress.XtraPivotGrid.PivotGridControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents TextEdit_numeromeses As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit_fechaCorte As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit_nombreTablaoVista As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit_numerotrimestres As DevExpress.XtraEditors.TextEdit
End Class
