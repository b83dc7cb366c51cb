<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmActualizacionCodigosItems
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmActualizacionCodigosItems))
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox_codigoItemNuevo = New System.Windows.Forms.TextBox()
        Me.btnReemplazarCodigosHistóricosItems = New System.Windows.Forms.Button()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.cmb_codigoItemActual = New System.Windows.Forms.ComboBox()
        Me.TITEMSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ItemsDataSet = New Pharma360.ItemsDataSet()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.T_ITEMSTableAdapter = New Pharma360.ItemsDataSetTableAdapters.T_ITEMSTableAdapter()
        Me.GroupBox13.SuspendLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TITEMSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.PictureBox19)
        Me.GroupBox13.Controls.Add(Me.PictureBox20)
        Me.GroupBox13.Controls.Add(Me.PictureBox21)
        Me.GroupBox13.Controls.Add(Me.Label1)
        Me.GroupBox13.Controls.Add(Me.TextBox_codigoItemNuevo)
        Me.GroupBox13.Controls.Add(Me.btnReemplazarCodigosHistóricosItems)
        Me.GroupBox13.Controls.Add(Me.Label30)
        Me.GroupBox13.Controls.Add(Me.cmb_codigoItemActual)
        Me.GroupBox13.Controls.Add(Me.Label22)
        Me.GroupBox13.Controls.Add(Me.PictureBox18)
        Me.GroupBox13.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(747, 218)
        Me.GroupBox13.TabIndex = 66
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Ayuda"
        '
        'PictureBox19
        '
        Me.PictureBox19.Image = CType(resources.GetObject("PictureBox19.Image"), System.Drawing.Image)
        Me.PictureBox19.Location = New System.Drawing.Point(44, 175)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox19.TabIndex = 88
        Me.PictureBox19.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.Image = CType(resources.GetObject("PictureBox20.Image"), System.Drawing.Image)
        Me.PictureBox20.Location = New System.Drawing.Point(44, 126)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox20.TabIndex = 87
        Me.PictureBox20.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.Image = CType(resources.GetObject("PictureBox21.Image"), System.Drawing.Image)
        Me.PictureBox21.Location = New System.Drawing.Point(44, 77)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox21.TabIndex = 86
        Me.PictureBox21.TabStop = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(83, 123)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(217, 21)
        Me.Label1.TabIndex = 85
        Me.Label1.Text = "Nuevo código del Item (código):"
        '
        'TextBox_codigoItemNuevo
        '
        Me.TextBox_codigoItemNuevo.Location = New System.Drawing.Point(306, 122)
        Me.TextBox_codigoItemNuevo.Name = "TextBox_codigoItemNuevo"
        Me.TextBox_codigoItemNuevo.Size = New System.Drawing.Size(167, 21)
        Me.TextBox_codigoItemNuevo.TabIndex = 84
        '
        'btnReemplazarCodigosHistóricosItems
        '
        Me.btnReemplazarCodigosHistóricosItems.Image = Global.Pharma360.My.Resources.Resources.duplicarplan
        Me.btnReemplazarCodigosHistóricosItems.Location = New System.Drawing.Point(385, 160)
        Me.btnReemplazarCodigosHistóricosItems.Name = "btnReemplazarCodigosHistóricosItems"
        Me.btnReemplazarCodigosHistóricosItems.Size = New System.Drawing.Size(51, 52)
        Me.btnReemplazarCodigosHistóricosItems.TabIndex = 83
        Me.btnReemplazarCodigosHistóricosItems.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnReemplazarCodigosHistóricosItems.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label30.Location = New System.Drawing.Point(83, 77)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(217, 21)
        Me.Label30.TabIndex = 82
        Me.Label30.Text = "Item Histórico a actualizar:"
        '
        'cmb_codigoItemActual
        '
        Me.cmb_codigoItemActual.DataSource = Me.TITEMSBindingSource
        Me.cmb_codigoItemActual.DisplayMember = "DESCRIPCION_COMPLETA"
        Me.cmb_codigoItemActual.FormattingEnabled = True
        Me.cmb_codigoItemActual.Location = New System.Drawing.Point(306, 80)
        Me.cmb_codigoItemActual.Name = "cmb_codigoItemActual"
        Me.cmb_codigoItemActual.Size = New System.Drawing.Size(404, 21)
        Me.cmb_codigoItemActual.TabIndex = 81
        Me.cmb_codigoItemActual.ValueMember = "ITEM_COD"
        '
        'TITEMSBindingSource
        '
        Me.TITEMSBindingSource.DataMember = "T_ITEMS"
        Me.TITEMSBindingSource.DataSource = Me.ItemsDataSet
        '
        'ItemsDataSet
        '
        Me.ItemsDataSet.DataSetName = "ItemsDataSet"
        Me.ItemsDataSet.EnforceConstraints = False
        Me.ItemsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(43, 22)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(536, 52)
        Me.Label22.TabIndex = 42
        Me.Label22.Text = resources.GetString("Label22.Text")
        '
        'PictureBox18
        '
        Me.PictureBox18.Image = CType(resources.GetObject("PictureBox18.Image"), System.Drawing.Image)
        Me.PictureBox18.Location = New System.Drawing.Point(9, 22)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox18.TabIndex = 41
        Me.PictureBox18.TabStop = False
        '
        'T_ITEMSTableAdapter
        '
        Me.T_ITEMSTableAdapter.ClearBeforeFill = True
        '
        'frmActualizacionCodigosItems
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(752, 227)
        Me.Controls.Add(Me.GroupBox13)
        Me.MaximizeBox = False
        Me.Name = "frmActualizacionCodigosItems"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Actualización códigos históricos Items"
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TITEMSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents cmb_codigoItemActual As System.Windows.Forms.ComboBox
    Friend WithEvents ItemsDataSet As Pharma360.ItemsDataSet
    Friend WithEvents TITEMSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_ITEMSTableAdapter As Pharma360.ItemsDataSetTableAdapters.T_ITEMSTableAdapter
    Friend WithEvents btnReemplazarCodigosHistóricosItems As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_codigoItemNuevo As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
End Class
