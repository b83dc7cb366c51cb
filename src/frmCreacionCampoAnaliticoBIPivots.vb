' Collects a field name, a data type and a decimal precision in a modal dialog, and returns them
' through three public properties when the user confirms. On load, the form fills both combo boxes
' with fixed lists, configures and centres a sample label, and keeps the accept button disabled.
' Each edit runs ValidarCamposRequeridos, which enables that button only when all three inputs are
' filled, and each combo change also refreshes the formatted sample. Accepting validates the
' inputs again before it copies the values and sets DialogResult to OK.
Imports System.Windows.Forms
Imports DevExpress.Utils

Public Class frmCreacionCampoAnaliticoBIPivots

    ''' <summary>
    ''' These three values are only assigned on a successful accept, so callers should read them
    ''' only after the dialog returns OK.
    ''' </summary>
    Public Property NombreCampo As String
    Public Property TipoDatos As String
    ''' <summary>
    ''' Parsed from the selected precision item, so it is always 0, 1 or 2 when set.
    ''' </summary>
    Public Property Precision As Integer

    Private Sub SimpleButtonAceptar_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButtonAceptar.Click
        Try
            ' Each early Exit Sub below still runs the Finally block, so the wait form opened here
            ' is always closed.
            abrirP360WaitForm("Aplicando cambios, por favor espere...")

            ' Validar entrada manual
            If String.IsNullOrWhiteSpace(TextEditNombreCampo.Text) Then
                MessageBox.Show("Debe ingresar un nombre válido.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

                Exit Sub
            End If

            ' These checks repeat ValidarCamposRequeridos, so a press that reaches this handler is
            ' still rejected if an input is missing.
            If ComboBoxEditTipoDatos.SelectedIndex = -1 Then
                MessageBox.Show("Debe seleccionar un tipo de datos.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

                Exit Sub
            End If

            If ComboBoxEditPrecision.SelectedIndex = -1 Then
                MessageBox.Show("Debe seleccionar una precisión.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

                Exit Sub
            End If

            ' Asignar valores si todo es válido
            NombreCampo = TextEditNombreCampo.Text
            TipoDatos = ComboBoxEditTipoDatos.SelectedItem.ToString()
            ' The items are strings such as "2", so Convert.ToInt32 parses them into the integer
            ' 2.
            Precision = Convert.ToInt32(ComboBoxEditPrecision.SelectedItem)
            ' Setting DialogResult on a modally shown form closes it and returns OK to the caller.
            DialogResult = DialogResult.OK
        Catch ex As Exception
            MessageBox.Show($"Error: {ex.Message}", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' ConfigurarLabelControl must run before the centring below, because it fixes the label width
    ''' at 250 that the centring calculation uses.
    ''' </summary>
    Private Sub frmCreacionCampoAnaliticoBIPivots_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' Centra el texto del ejemplo
            ConfigurarLabelControl()

            ComboBoxEditTipoDatos.Properties.Items.Clear()
            ComboBoxEditTipoDatos.Properties.Items.AddRange(New String() {"integer", "decimal", "porcentual"})

            ComboBoxEditPrecision.Properties.Items.Clear()
            ' Precision items are strings that are later parsed to integers and inserted into N
            ' and P format strings.
            ComboBoxEditPrecision.Properties.Items.AddRange(New String() {"0", "1", "2"})

            ' Deshabilitar el botón inicialmente
            SimpleButtonAceptar.Enabled = False

            ' Mensaje informativo sobre el nombre
            TextEditNombreCampo.ToolTip = "Ingrese el nombre del campo que desea crear"
            TextEditNombreCampo.ToolTipTitle = "Campo obligatorio"
            TextEditNombreCampo.ToolTipIconType = ToolTipIconType.Hand

            ' Centra el ejemplo
            Dim centroLabel As Integer = TextEditNombreCampo.Location.X + (TextEditNombreCampo.Width - LabelControlMuestraTipoDatos.Width) \ 2
            ' With the text box at X = 20 and width 300, the label goes to 20 + (300 - 250) \ 2 =
            ' 45, so it sits centred under the box.
            LabelControlMuestraTipoDatos.Location = New Point(centroLabel, LabelControlMuestraTipoDatos.Location.Y)

            MostrarEjemplo()
        Catch ex As Exception
            MessageBox.Show($"Error: {ex.Message}", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            cerrarP360WaitForm()

        End Try
    End Sub

    Private Sub SimpleButtonCancelar_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButtonCancelar.Click
        Try
            DialogResult = DialogResult.Cancel
            Close()
        Catch ex As Exception
            MessageBox.Show($"Error: {ex.Message}", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            cerrarP360WaitForm()

        End Try
    End Sub

    Private Sub ComboBoxEditTipoDatos_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBoxEditTipoDatos.SelectedIndexChanged
        ValidarCamposRequeridos()
        MostrarEjemplo()
    End Sub

    Private Sub ComboBoxEditPrecision_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBoxEditPrecision.SelectedIndexChanged
        ValidarCamposRequeridos()
        MostrarEjemplo()
    End Sub

    Private Sub MostrarEjemplo()
        ' Until both combos have a selection there is nothing to format, so a placeholder is
        ' shown.
        If ComboBoxEditTipoDatos.SelectedIndex = -1 OrElse ComboBoxEditPrecision.SelectedIndex = -1 Then
            LabelControlMuestraTipoDatos.Text = "Ejemplo: ---"
            Exit Sub
        End If

        ' A fixed sample value makes the effect of each type visible: N0 gives "0", N2 gives
        ' "0.32" and P2 gives "32.25 %". The separators and the percent layout follow the current
        ' culture.
        Dim ValorEjemplo As Double = 0.3225
        Dim TipoDato = ComboBoxEditTipoDatos.SelectedItem.ToString().ToLower()
        Dim Precision = Convert.ToInt32(ComboBoxEditPrecision.SelectedItem)
        Dim ValorFormateado As String = ""

        Select Case TipoDato
            Case "integer"
                ' The integer type ignores the chosen precision and always rounds to zero
                ' decimals.
                ValorFormateado = ValorEjemplo.ToString("N0")
            Case "decimal"
                ValorFormateado = ValorEjemplo.ToString($"N{Precision}")
            Case "porcentual"
                ValorFormateado = ValorEjemplo.ToString($"P{Precision}")
        End Select

        LabelControlMuestraTipoDatos.Text = $"Ejemplo: {ValorFormateado}"
    End Sub

    Private Sub ConfigurarLabelControl()
        ' Fuente, color y tamaño
        LabelControlMuestraTipoDatos.Appearance.Font = New Font("Tahoma", 14, FontStyle.Bold)
        LabelControlMuestraTipoDatos.Appearance.ForeColor = Color.DarkBlue

        ' Centrado horizontal y vertical
        LabelControlMuestraTipoDatos.Appearance.TextOptions.HAlignment = HorzAlignment.Center
        LabelControlMuestraTipoDatos.Appearance.TextOptions.VAlignment = VertAlignment.Center
        LabelControlMuestraTipoDatos.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap

        LabelControlMuestraTipoDatos.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        ' Turning off auto-size lets this fixed 250×35 size hold, which keeps the width stable for
        ' centring.
        LabelControlMuestraTipoDatos.Size = New Size(250, 35)

        ' Texto inicial
        LabelControlMuestraTipoDatos.Text = "Ejemplo: ---"
    End Sub

    Private Sub TextEditNombreCampo_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles TextEditNombreCampo.EditValueChanged
        ValidarCamposRequeridos()
    End Sub

    Private Sub ValidarCamposRequeridos()
        Dim nombreIngresado As Boolean = Not String.IsNullOrWhiteSpace(TextEditNombreCampo.Text)
        Dim tipoSeleccionado As Boolean = ComboBoxEditTipoDatos.SelectedIndex >= 0
        Dim precisionSeleccionada As Boolean = ComboBoxEditPrecision.SelectedIndex >= 0
        ' The accept button is enabled only when there is a non-blank name and both combos have a
        ' selection.
        SimpleButtonAceptar.Enabled = (nombreIngresado AndAlso tipoSeleccionado AndAlso precisionSeleccionada)
    End Sub

End Class
