' Drives a form that maintains territorial blocks (bricks) per representative and segment for each
' period version. Loading fills the lookup tables and the version selector. Choosing a version
' splits its "month-year" text into shared origin year and month variables, which the copy
' handlers then read, so a version must be chosen before copying. Three copy paths exist:
' duplicating a whole period, copying one representative's blocks to another representative and
' period, and generating a representative's blocks from checked logical sectors. Each path
' validates its inputs, needs a Yes confirmation, calls a database routine, logs the action and
' reloads the view.
Imports System.Windows.Forms
Imports Newtonsoft
Imports DevExpress.XtraScheduler.Native
Imports DevExpress.XtraPrinting.Links
Imports DevExpress.XtraPrinting

Partial Public Class frmColaboradoresxBrickxSegmento
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The selected index of this radio group chooses the copy mode in btnCopiar_Click: 0
    ''' duplicates a whole period, 1 copies one representative, and any other value, including -1
    ''' when nothing is selected, only raises an alert.
    ''' </summary>
    Private WithEvents rgDuplicacionyCopiadoBricks As DevExpress.XtraEditors.RadioGroup

    ''' <summary>
    ''' The Finally block closes the wait form even when the load succeeds, so no wait form opened
    ''' during loading stays on screen.
    ''' </summary>
    Private Sub frmColaboradoresxBrickxSegmento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            cargainicialformulario()
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the form already showing the blocks of the given period; the year is taken as an
    ''' Integer here but is concatenated into the string-based loader.
    ''' </summary>
    Public Overloads Sub Show(ByVal p_anioVersion As Integer, ByVal p_mesVersion As String)
        Try
            cargainicialformulario()
            muestraBloquesTeritorialesxPeriodo(p_anioVersion, p_mesVersion)
            ' MyBase.Show raises Load the first time the form is shown, and that handler runs
            ' cargainicialformulario again.
            MyBase.Show()
            Application.DoEvents()
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Initial setup shared by Load and the Show overload. It logs the entry, loads every lookup
    ''' table the selectors bind to, and fills the version selector from ddd.T_BRICK_REP_SEG.
    ''' </summary>
    Public Sub cargainicialformulario()
        Try
            oRedimensionarP360.FindAllControls(Me)
            registraLogConeccionyAccion(vg_usuario, "Ingresó a interface de: Configuración bloques territoriales x Representante")
            lblAnioMesVigente.Text = ("Versión vigente: " + vg_bricks_version_vigente_por_colaborador)
            ' The navigator starts hidden and the vigente check starts cleared on every setup
            ' call.
            BindingbRICKSXREPXSEGMENTO.Visible = False
            CheckBoxVigente.Checked = False
            ' Saving is enabled only when the permission check for the button's own name returns
            ' True.
            btnGrabarBrickxSegmentoxColaborador.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnGrabarBrickxSegmentoxColaborador.Name)
            V_SEGMENTOSXLINEATableAdapter.Fill(DS_V_SEGMENTOSXLINEA.V_SEGMENTOSXLINEA)
            V_APP_SECTOR_BRICKTableAdapter.Fill(DS_V_APP_SECTOR_BRICK.V_APP_SECTOR_BRICK)
            V_INTERFASE_POBLACION_DDDTableAdapter.Fill(DS_distinctProvinciasDDD.V_INTERFASE_POBLACION_DDD)
            V_APP_BRICKTableAdapter.Fill(DS_V_APP_BRICK.V_APP_BRICK)
            V_INTERFASE_COLABORADORTableAdapter.FillByTipo(Me.DS_V_INTERFASE_COLABORADOR.V_INTERFASE_COLABORADOR, 1)
            LLenaSelector_WinComboBox_FechaCompleta_DesdeObjetoDB(Me.cmbversionAnioMesBricksOrigen, "ddd.T_BRICK_REP_SEG")
            ' Highlights the version selector, because the copy handlers need the origin year and
            ' month parsed from its text.
            cmbversionAnioMesBricksOrigen.BackColor = estableceFocoComponenteCallToActionP360()
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Stores the chosen representative in the shared pivot variable and shows that
    ''' representative's blocks. Any exception here is discarded without an alert.
    ''' </summary>
    Private Sub paramColaborador_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbColaboradorOrigenoPivot.SelectedIndexChanged
        Try
            v_colaboradorOrigenoPivot = cmbColaboradorOrigenoPivot.SelectedValue
            muestraBloquesTeritorialesxColaborador(v_colaboradorOrigenoPivot)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnCopiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopiarBricksDesdeRepoMes.Click
        ' The wait form opens outside the Try. Every Exit Sub below still runs the Finally, which
        ' closes it.
        abrirP360WaitForm("Duplicando versión...")
        Try
            ' Convert.ToString gives an empty string when no representative is selected, so only
            ' the mode that copies one representative's blocks requires both selectors.
            v_colaboradorOrigenoPivot = Convert.ToString(cmbColaboradorOrigenoPivot.SelectedValue)
            v_colaboradorDestino = Convert.ToString(cmbColaboradorDestino.SelectedValue)
            v_anioDestinoBricksxColaborador = cmbAnioDestino.Text
            v_mesDestinoBricksxColaborador = cmbMesDestino.Text
            Select Case rgDuplicacionyCopiadoBricks.SelectedIndex
                Case 0
                    ' Whole-period duplication needs only the origin version, which is set when a
                    ' version is chosen in the selector.
                    If String.IsNullOrEmpty(v_anioOrigenBricksxColaborador) Or String.IsNullOrEmpty(v_mesOrigenBricksxColaborador) Then
                        despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "Debe seleccionar una versión válida de la estructura de los bloques territoriales", String.Empty, "Alerta")
                        Exit Sub
                    End If
                    ' Duplication is refused when the destination year and month equal the origin.
                    ' The origin month is upper-cased before comparing, while the destination
                    ' month is compared as typed.
                    If v_anioOrigenBricksxColaborador.Equals(v_anioDestinoBricksxColaborador) And v_mesOrigenBricksxColaborador.ToUpper.Equals(v_mesDestinoBricksxColaborador) Then
                        despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "Para poder duplicar, seleccione un mes y año distintos al del origen de copia.", String.Empty, "Alerta")
                        Exit Sub
                    End If
                    v_detalleAlertaUsuario = ("Con esta acción va a duplicar la estructura de los bloques territoriales desde el periodo " + cmbversionAnioMesBricksOrigen.Text + ", para el periodo: " + v_mesDestinoBricksxColaborador + "-" + v_anioDestinoBricksxColaborador + ". ¿Desea proceder?")
                    ' Only Yes proceeds; No and Cancel both stop without changes.
                    If MsgBox(v_detalleAlertaUsuario, MsgBoxStyle.YesNoCancel, "Duplicación de todos los bricks del mes seleccionado") <> MsgBoxResult.Yes Then
                        Exit Sub
                    End If
                    DB_DuplicarPlanBricks(v_anioOrigenBricksxColaborador, v_mesOrigenBricksxColaborador, v_anioDestinoBricksxColaborador, v_mesDestinoBricksxColaborador)
                    registraLogConeccionyAccion(vg_usuario, "Duplicó versión información de: bloques territoriales. Desde la versión: " + v_anioOrigenBricksxColaborador + "-" + v_mesOrigenBricksxColaborador + ", hacia la versión: " + v_anioDestinoBricksxColaborador + "-" + v_mesDestinoBricksxColaborador + ". Siendo vigente la versión: " + vg_bricks_version_vigente_por_colaborador)
                    ' After the new period is created, the selector is refilled and its current
                    ' text is parsed again. The origin year and month and the displayed blocks
                    ' then follow whatever version the refill left selected.
                    LLenaSelector_WinComboBox_FechaCompleta_DesdeObjetoDB(Me.cmbversionAnioMesBricksOrigen, "ddd.T_BRICK_REP_SEG")
                    Dim iIndex1 As Integer = cmbversionAnioMesBricksOrigen.Text.IndexOf("-")
                    v_mesOrigenBricksxColaborador = cmbversionAnioMesBricksOrigen.Text.Substring(0, iIndex1)
                    v_anioOrigenBricksxColaborador = cmbversionAnioMesBricksOrigen.Text.Substring(iIndex1 + 1)
                    muestraBloquesTeritorialesxPeriodo(v_anioOrigenBricksxColaborador, v_mesOrigenBricksxColaborador)
                    cmbversionAnioMesBricksOrigen.BackColor = estableceFocoComponenteCallToActionP360()
                Case 1
                    ' Every one of the six values must be non-empty: the origin period, both
                    ' representatives and the destination year and month.
                    If String.IsNullOrEmpty(v_anioOrigenBricksxColaborador) Or String.IsNullOrEmpty(v_mesOrigenBricksxColaborador) Or String.IsNullOrEmpty(v_colaboradorOrigenoPivot) Or String.IsNullOrEmpty(v_colaboradorDestino) Or String.IsNullOrEmpty(v_anioDestinoBricksxColaborador) Or String.IsNullOrEmpty(v_mesDestinoBricksxColaborador) Then
                        despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "Debe seleccionar una version válida de la estructura de los bloques territoriales, un representante de origen de la copia, un representante destino para la copia, y el año/mes destino de la copia", String.Empty, "Alerta")
                        Exit Sub
                    End If
                    v_detalleAlertaUsuario = ("Con esta acción va a duplicar la estructura de los bloques territoriales desde el colaborador: " + cmbColaboradorOrigenoPivot.Text + " del periodo " + v_mesOrigenBricksxColaborador + "-" + v_anioOrigenBricksxColaborador + ", hacia el colaborador: " + cmbColaboradorDestino.Text + " para periodo " + v_mesDestinoBricksxColaborador + "-" + v_anioDestinoBricksxColaborador + ". ¿Desea proceder?")
                    If MsgBox(v_detalleAlertaUsuario, MsgBoxStyle.YesNoCancel, "Copiado de Bricks de un determinado Representante") <> MsgBoxResult.Yes Then
                        Exit Sub
                    End If
                    DB_DuplicarPlanBricksxRepresentante(v_anioOrigenBricksxColaborador, v_mesOrigenBricksxColaborador, v_colaboradorOrigenoPivot, v_anioDestinoBricksxColaborador, v_mesDestinoBricksxColaborador, v_colaboradorDestino)
                    registraLogConeccionyAccion(vg_usuario, "Duplicó versión información de: bloques territoriales. Desde la versión: " + v_anioOrigenBricksxColaborador + "-" + v_mesOrigenBricksxColaborador + " del colaborador: " + v_colaboradorOrigenoPivot + ", hacia la versión: " + v_anioDestinoBricksxColaborador + "-" + v_mesDestinoBricksxColaborador + " para el colaborador: " + v_colaboradorDestino + ". Siendo vigente la versión: " + vg_bricks_version_vigente_por_colaborador)
                    ' Shows the destination representative, so the user sees the copied blocks.
                    muestraBloquesTeritorialesxColaborador(v_colaboradorDestino)
                    cmbColaboradorOrigenoPivot.BackColor = estableceFocoComponenteCallToActionP360()
                Case Else
                    despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "No ha seleccionado la modalidad de copiado en el 'Utilitario copia bloques territoriales’.", String.Empty, "Alerta")
                    Exit Sub
            End Select
            ' Reached only when a mode finished without an early exit, so the success alert never
            ' follows a cancelled or rejected request.
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_procesamientoCorrecto, My.Resources.mensaje_procesamientoCorrectoInformacion, String.Empty, "Informacion")
        Catch oBusinessExc As BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, oBusinessExc.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    Private Sub btnBricksNoAsociados_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBricksNoAsociados.Click
        Try
            registraLogConeccionyAccion(vg_usuario, "Ingresa a opción de bloques territoriales no asociados")
            ' Passes the province and representative codes, their display texts and the current
            ' origin period to the unassociated-blocks form. SelectedValue.ToString needs both
            ' selectors to have a value; otherwise the exception lands in the Catch.
            frmColaboradoresxBrickxSegmentoNoAsociados.Show(cmbTerritoriosNoAsociadosaReps_Provincia.SelectedValue.ToString, cmbColaboradorOrigenoPivot.SelectedValue.ToString, cmbTerritoriosNoAsociadosaReps_Provincia.Text, cmbColaboradorOrigenoPivot.Text, v_anioOrigenBricksxColaborador, v_mesOrigenBricksxColaborador)
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    Private Sub btnAdministrarSectoresLogicos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdministrarSectoresLogicos.Click
        Try
            registraLogConeccionyAccion(vg_usuario, "Ingresa a opción de administración de sectores lógicos")
            ' Opens the logical sectors form; nothing is passed from this form's state.
            frmSectoresLogicosBricks.Show()
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    Private Sub cmbversionBricks_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbversionAnioMesBricksOrigen.SelectedIndexChanged
        abrirP360WaitForm("Cargando la información de los bloques territoriales para la versión seleccionada...")
        Try
            ' The selector text is month-year separated by a hyphen. For "MAYO-2024", IndexOf
            ' returns 4, the month becomes "MAYO" and the year "2024". These shared values feed
            ' the copy handlers and the unassociated-blocks form.
            Dim iIndex1 As Integer = cmbversionAnioMesBricksOrigen.Text.IndexOf("-")
            v_mesOrigenBricksxColaborador = cmbversionAnioMesBricksOrigen.Text.Substring(0, iIndex1)
            v_anioOrigenBricksxColaborador = cmbversionAnioMesBricksOrigen.Text.Substring(iIndex1 + 1)
            muestraBloquesTeritorialesxPeriodo(v_anioOrigenBricksxColaborador, v_mesOrigenBricksxColaborador)
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    Private Sub ComboBoxTipoVisita_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_CopiaSectoresLogicos_TipoVisita.SelectedIndexChanged
        ' Mirrors the chosen visit type in its label.
        lblCopiaSectoresLogicos_Tipovisita.Text = ComboBox_CopiaSectoresLogicos_TipoVisita.Text
    End Sub

    Private Sub paramProvincia_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTerritoriosNoAsociadosaReps_Provincia.SelectedIndexChanged
        ' Mirrors the chosen province in its label.
        lblTerritoriosNoAsociadosaReps_Provincia.Text = cmbTerritoriosNoAsociadosaReps_Provincia.Text
    End Sub

    ''' <summary>
    ''' Generates blocks for the selected representative in the selected version from the checked
    ''' logical sectors, for one competitive segment and one visit type.
    ''' </summary>
    Private Sub btnCopiarBricksDesdeSectoresLogicos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopiarBricksDesdeSectoresLogicos.Click
        abrirP360WaitForm("Duplicando versión bloques territoriales...")
        Try
            Dim v_tipovisita As String = ComboBox_CopiaSectoresLogicos_TipoVisita.Text
            Dim v_cod_segmento As String = ComboBox_CopiaSectoresLogicos_SegmentosCompetitivos.SelectedValue.ToString()
            ' Parsing the version and reading the representative happen before the validation
            ' below. A missing hyphen or a missing selection therefore raises an exception, which
            ' the general Catch reports.
            Dim iIndex1 As Integer = cmbversionAnioMesBricksOrigen.Text.IndexOf("-")
            v_mesOrigenBricksxColaborador = cmbversionAnioMesBricksOrigen.Text.Substring(0, iIndex1)
            v_anioOrigenBricksxColaborador = cmbversionAnioMesBricksOrigen.Text.Substring(iIndex1 + 1)
            v_colaboradorOrigenoPivot = cmbColaboradorOrigenoPivot.SelectedValue.ToString
            ' All of these are required: a version text, a segment, a visit type, a representative
            ' and at least one checked sector.
            If String.IsNullOrEmpty(cmbversionAnioMesBricksOrigen.Text) Or ComboBox_CopiaSectoresLogicos_SegmentosCompetitivos.SelectedItem Is Nothing Or ComboBox_CopiaSectoresLogicos_TipoVisita.SelectedItem Is Nothing Or cmbColaboradorOrigenoPivot.SelectedItem Is Nothing Or Me.ListBox_SectoresBricks.CheckedItems.Count = 0 Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "Debe seleccionar todos los datos para proceder con la copia [Representante, Sectores lógicos, Segmento, visita]", String.Empty, "Alerta")
                Exit Sub
            End If
            Dim v_detalleAlerta As String = ("Con esta acción va generar los bloques territoriales para el representante: " + cmbColaboradorOrigenoPivot.Text + " desde los ‘Sectores Lógicos’ seleccionados, en la versión: " + cmbversionAnioMesBricksOrigen.Text + " y para el Segmento competitivo: " + ComboBox_CopiaSectoresLogicos_SegmentosCompetitivos.Text + " de tipo de visita: " + ComboBox_CopiaSectoresLogicos_TipoVisita.Text + ". ¿Desea proceder?")
            If MsgBox(v_detalleAlerta, MsgBoxStyle.YesNoCancel, "Copiado de bloques territoriales de sectores lógicos") <> MsgBoxResult.Yes Then
                Exit Sub
            End If
            Dim v_listacodigoSectoresLogicos As String = String.Empty
            ' Builds a comma-separated list of cod_sector values. For example, checked sectors 3
            ' and 7 give ",3,7", and the leading comma is removed below to give "3,7".
            For Each row As DataRowView In Me.ListBox_SectoresBricks.CheckedItems
                v_listacodigoSectoresLogicos = v_listacodigoSectoresLogicos + "," + row("cod_sector").ToString()
            Next
            ' A comma is present only if at least one sector was checked. With none checked, the
            ' validation above has already stopped the process.
            If v_listacodigoSectoresLogicos.Contains(",") Then
                v_listacodigoSectoresLogicos = v_listacodigoSectoresLogicos.ToString.Substring(1)
            End If
            ' The log entry is written before the database call, so it is recorded even if the
            ' generation fails.
            registraLogConeccionyAccion(vg_usuario, "Duplicó versión los bloques territoriales desde los sectores lógicos. Desde la versión: " + v_anioOrigenBricksxColaborador + "-" + v_mesOrigenBricksxColaborador + " para el colaborador: " + v_colaboradorOrigenoPivot + ". Siendo vigente la versión: " + vg_bricks_version_vigente_por_colaborador)
            ' The visit type is sent as the selector's display text, and the segment is sent as
            ' its bound value.
            DB_DuplicaPlanBricksDesdeSectoresLogicos(v_listacodigoSectoresLogicos, v_cod_segmento, v_tipovisita, v_anioOrigenBricksxColaborador, v_mesOrigenBricksxColaborador, v_colaboradorOrigenoPivot, vg_usuario)
            ' The selector is refilled because the generation can create a version that did not
            ' exist before. The representative's blocks are then reloaded.
            LLenaSelector_WinComboBox_FechaCompleta_DesdeObjetoDB(Me.cmbversionAnioMesBricksOrigen, "ddd.T_BRICK_REP_SEG")
            muestraBloquesTeritorialesxColaborador(v_colaboradorOrigenoPivot)
            cmbColaboradorOrigenoPivot.BackColor = estableceFocoComponenteCallToActionP360()
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_procesamientoCorrecto, My.Resources.mensaje_procesamientoCorrectoInformacion, String.Empty, "Informacion")
        Catch ex As BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ex.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    Private Sub ComboBoxSegmento_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_CopiaSectoresLogicos_SegmentosCompetitivos.SelectedIndexChanged
        ' Mirrors the chosen segment in its label.
        lblCopiaSectoresLogicos_Segmento.Text = ComboBox_CopiaSectoresLogicos_SegmentosCompetitivos.Text
    End Sub

End Class
