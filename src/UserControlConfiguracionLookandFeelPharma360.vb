' Lets the user pick the application skin and fourteen named colors for buttons and dashboard
' chart series, and makes those choices take effect now and in later sessions. On load, the skin
' combo is filled from the skins registered with SkinManager, and every control is set from the
' current vg_ values. Choosing a skin applies it at once through UserLookAndFeel.Default and
' records its name in a field. Each color picker writes its color name back into its own vg_
' variable. Nothing reaches disk until one of the two buttons is confirmed: one writes the
' recorded skin, and the other copies the fourteen vg_ color names into appSettings through the
' shared config object.
Imports DevExpress.DashboardCommon
Imports DevExpress.DashboardWin
Imports DevExpress.LookAndFeel
Imports DevExpress.Skins
Imports DevExpress.Utils
Imports DevExpress.Utils.Extensions
Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.ButtonsPanelControl
Imports DevExpress.XtraEditors.Repository
Imports System.Configuration
''' <summary>
''' State shared between handlers is the config object and the provisional skin name. The color
''' choices live in the vg_ variables, not in fields of this file, so any reader of those variables
''' sees a new color as soon as a picker changes, before anything is saved.
''' </summary>
Public Class UserControlConfiguracionLookandFeelPharma360


    ''' <summary>
    ''' Set by the combo's SelectedIndexChanged handler. If it is still empty when the theme button
    ''' is used, it takes the name of the skin in use.
    ''' </summary>
    Dim v_plantillaLookAndFeelVigenteP360_Provisional As String = ""
    ''' <summary>
    ''' Opened once when the control is created and reused by both button handlers. Settings
    ''' assigned in one handler stay in this in-memory object even when a later step fails, and
    ''' Save(Modified) writes them with the next successful save. Settings(key) returns Nothing for
    ''' a key that is not in the file, which makes the .Value assignments below throw.
    ''' </summary>
    Dim config As Configuration = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)
    Dim v_dashboard As DevExpress.DashboardCommon.Dashboard
    Dim v_URIDashboardaEjecutar As String
    ''' <summary>
    ''' Fills the controls from current state in three steps: the skin names, the selected skin, and
    ''' then the fourteen pickers, each set from a stored color name with Color.FromName. Any
    ''' exception ends the method with no message, so controls after the failing step keep their
    ''' designer values.
    ''' </summary>
    Private Sub UserControlConfiguracionLookandFeelPharma360_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            Dim v_skinConteiner As SkinContainerCollection
            Dim v_skinContein As SkinContainer
            Dim v_nombreSkin As String = ""

            ' SkinManager.Default.Skins holds every skin registered in the process, and the combo
            ' lists their names in collection order.
            v_skinConteiner = SkinManager.Default.Skins

            ' Clearing first keeps the list free of duplicates if the items were filled before.
            ComboBoxEditTemasSkinsP360.Properties.Items.Clear()

            For i As Integer = 0 To v_skinConteiner.Count - 1
                v_skinContein = v_skinConteiner.Item(i)
                v_nombreSkin = v_skinContein.SkinName
                ComboBoxEditTemasSkinsP360.Properties.Items.Add(v_nombreSkin)

            Next

            ' The current theme is shown without the handler, which applies, logs and announces a new choice.
            RemoveHandler ComboBoxEditTemasSkinsP360.SelectedIndexChanged, AddressOf ComboBoxEditTemasSkinsP360_SelectedIndexChanged
            ComboBoxEditTemasSkinsP360.SelectedItem = vg_plantillaLookAndFeelVigenteP360
            AddHandler ComboBoxEditTemasSkinsP360.SelectedIndexChanged, AddressOf ComboBoxEditTemasSkinsP360_SelectedIndexChanged

            ' Unlike the combo, the pickers keep their EditValueChanged handlers attached while
            ' they are set here. If an assignment raises the event, the handler only stores names
            ' of named colors, so a value built from a known name such as "Red" is written back
            ' unchanged.
            Dim firstColor = Color.FromName(vg_colorTextoBotonSinFocoP360)
            ColorPickEditColorTextoBotonSinFocoP360.Color = firstColor

            Dim secondColor = Color.FromName(vg_colorTextoBotonCallToActionP360)
            ColorPickEditColorTextoBotonCallToActionP360.Color = secondColor

            Dim thirdColor = Color.FromName(vg_colorFondoOpcionSugeridaaSeleccionarCallToActionP360)
            ColorPickEditColorFondoOpcionSugeridaaSeleccionarCallToActionP360.Color = thirdColor

            Dim fourthColor = Color.FromName(vg_colorFondoBotonSinFocoP360)
            ColorPickEditColorFondoBotonSinFocoP360.Color = fourthColor

            Dim fivethColor = Color.FromName(vg_colorFondoBotonCallToActionP360)
            ColorPickEditColorFondoBotonCallToActionP360.Color = fivethColor

            ' The remaining nine pickers hold chart series colors. Their vg_ variables pair one to
            ' one with the Color_Chart... keys that SimpleButtonAplicarAparienciaComponentes_Click
            ' writes.
            Dim sixthColor = Color.FromName(vg_color_ChartSELLIN_SeriePlan_DashboardsandReportsP360)
            ColorPickEditColorSeriePlanVentasP360.Color = sixthColor

            Dim seventhColor = Color.FromName(vg_color_ChartSELLIN_SerieVentaActual_DashboardsandReportsP360)
            ColorPickEditColorSerieVentasP360.Color = seventhColor

            Dim eighthColor = Color.FromName(vg_color_ChartSELLIN_SerieVentaAnterior_DashboardsandReportsP360)
            ColorPickEditColorSerieVentasAnteriorP360.Color = eighthColor

            Dim ninthColor = Color.FromName(vg_color_ChartSELLINandSELLOUT_SerieCumplimiento_DashboardsandReportsP360)
            ColorPickEditColorSerieCumplimientoP360.Color = ninthColor

            Dim tenthColor = Color.FromName(vg_color_ChartSELLOUT_SeriePlan_DashboardsandReportsP360)
            ColorPickEditColorSeriePlanRotacionP360.Color = tenthColor

            Dim eleventhColor = Color.FromName(vg_color_ChartSELLOUT_SerieVentaActual_DashboardsandReportsP360)
            ColorPickEditColorSerieRotacionP360.Color = eleventhColor

            Dim twelvethColor = Color.FromName(vg_color_ChartSELLOUT_SerieVentaAnterior_DashboardsandReportsP360)
            ColorPickEditColorSerieRotacionAnteriorP360.Color = twelvethColor

            Dim thirdTeenColor = Color.FromName(vg_color_ChartAUDITS_SerieDataMercado_DashboardsandReportsP360)
            ColorPickEditColorSerieDataMercadoP360.Color = thirdTeenColor

            Dim fourthTeenColor = Color.FromName(vg_color_ChartAUDITS_SerieDataLaboratorio_DashboardsandReportsP360)
            ColorPickEditColorSerieDataLaboratorioP360.Color = fourthTeenColor

        Catch ex As Exception


        End Try
    End Sub

    ''' <summary>
    ''' Applies the chosen skin to the whole application through the default look and feel, logs it
    ''' and shows an alert. The choice is kept only in v_plantillaLookAndFeelVigenteP360_Provisional
    ''' until the theme button saves it. If the selection is Nothing, ToString throws, and the catch
    ''' just closes the wait form without an alert.
    ''' </summary>
    Private Sub ComboBoxEditTemasSkinsP360_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEditTemasSkinsP360.SelectedIndexChanged

        Dim v_mensajeLogaEjecutar As String = ""

        Try
            With Me

                abrirP360WaitForm($"Aplicando plantillas look and feel Plataforma P360°")

                ' The name is stored before SetSkinStyle, so the theme button offers this name
                ' even if applying the skin throws.
                v_plantillaLookAndFeelVigenteP360_Provisional = ComboBoxEditTemasSkinsP360.SelectedItem.ToString

                UserLookAndFeel.Default.SetSkinStyle(v_plantillaLookAndFeelVigenteP360_Provisional)

                v_mensajeLogaEjecutar = $"Se aplicó satisfactoriamente la plantilla Look and feel: " &
                                    v_plantillaLookAndFeelVigenteP360_Provisional &
                                    " en Plataforma P360°"

                ' GetCurrentMethod().Name appends this handler's own name to the log text, giving
                ' "...en Plataforma P360°- ComboBoxEditTemasSkinsP360_SelectedIndexChanged".
                registraLogConeccionyAccion(vg_usuario, $"{v_mensajeLogaEjecutar}- {System.Reflection.MethodInfo.GetCurrentMethod().Name}")

                despliegaAlertaP360(Me.Container,
                                    "Plantilla aplicada correctamente en P360°",
                                    v_mensajeLogaEjecutar,
                                    String.Empty,
                                    My.Resources.appearance_icon_32)

            End With

        Catch ex As Exception

            cerrarP360WaitForm()

        Finally

            ' Finally closes the wait form on every path. On an error, the catch has already
            ' closed it once before this call.
            cerrarP360WaitForm()

        End Try
    End Sub

    ''' <summary>
    ''' Stores the picked text color for unfocused buttons in vg_colorTextoBotonSinFocoP360 as a
    ''' known-color name, the same form Color.FromName reads back in Load. The value reaches key
    ''' ColorTextoBotonSinFocoP360 only through the colors button.
    ''' </summary>
    Private Sub ColorPickEditColorTextoBotonSinFocoP360_EditValueChanged(sender As Object, e As EventArgs) Handles ColorPickEditColorTextoBotonSinFocoP360.EditValueChanged
        Dim v_color As New Color
        Dim v_ColorToString As String = ""

        Try
            With Me
                abrirP360WaitForm($"{My.Resources.mensaje_procesandoInformacion}")

                v_color = CType(Me.ColorPickEditColorTextoBotonSinFocoP360, DevExpress.XtraEditors.ColorEdit).Color

                ' Only named colors are kept. Picking Red from a named palette gives IsNamedColor
                ' True and the stored name "Red". A custom color such as FromArgb(255, 0, 0) has
                ' IsNamedColor False even though it looks the same, so the vg_ value keeps its
                ' previous name and the picker and the stored value then differ.
                If v_color.IsNamedColor Then
                    v_ColorToString = v_color.ToKnownColor.ToString
                    vg_colorTextoBotonSinFocoP360 = v_ColorToString
                End If

            End With
        Catch ex As Exception

            cerrarP360WaitForm()

            ' Any exception from reading the picker or storing the name is shown through
            ' despliegaAlertaP360yMessageBox, with LeeExcepcion(ex) as the detail text.
            despliegaAlertaP360yMessageBox(Me.Container,
                            $"{My.Resources.mensaje_errorEjecucionProceso}",
                            LeeExcepcion(ex),
                            String.Empty,
                            "Error")
        Finally

            cerrarP360WaitForm()

        End Try

    End Sub

    ''' <summary>
    ''' Same flow as the handler above. It feeds vg_colorTextoBotonCallToActionP360 and, on save,
    ''' key ColorTextoBotonCallToActionP360.
    ''' </summary>
    Private Sub ColorPickEditColorTextoBotonCallToActionP360_EditValueChanged(sender As Object, e As EventArgs) Handles ColorPickEditColorTextoBotonCallToActionP360.EditValueChanged
        Dim v_color As New Color
        Dim v_ColorToString As String = ""

        Try
            With Me
                abrirP360WaitForm($"{My.Resources.mensaje_procesandoInformacion}")

                v_color = CType(Me.ColorPickEditColorTextoBotonCallToActionP360, DevExpress.XtraEditors.ColorEdit).Color

                ' A picker value without a name is dropped here, so the last named color chosen
                ' stays in effect for this button text.
                If v_color.IsNamedColor Then
                    v_ColorToString = v_color.ToKnownColor.ToString
                    vg_colorTextoBotonCallToActionP360 = v_ColorToString
                End If

            End With
        Catch ex As Exception

            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me.Container,
                            $"{My.Resources.mensaje_errorEjecucionProceso}",
                            LeeExcepcion(ex),
                            String.Empty,
                            "Error")
        Finally

            cerrarP360WaitForm()

        End Try
    End Sub

    ''' <summary>
    ''' Feeds vg_colorFondoOpcionSugeridaaSeleccionarCallToActionP360, saved under key
    ''' ColorFondoOpcionSugeridaaSeleccionarCallToActionP360 by the colors button.
    ''' </summary>
    Private Sub ColorPickEditColorFondoOpcionSugeridaaSeleccionarCallToActionP360_EditValueChanged(sender As Object, e As EventArgs) Handles ColorPickEditColorFondoOpcionSugeridaaSeleccionarCallToActionP360.EditValueChanged
        Dim v_color As New Color
        Dim v_ColorToString As String = ""

        Try
            With Me
                abrirP360WaitForm($"{My.Resources.mensaje_procesandoInformacion}")

                v_color = CType(Me.ColorPickEditColorFondoOpcionSugeridaaSeleccionarCallToActionP360, DevExpress.XtraEditors.ColorEdit).Color

                If v_color.IsNamedColor Then
                    ' ToKnownColor on a named color gives its KnownColor member, and ToString
                    ' gives that member's name. For example, a picked Gold becomes the string
                    ' "Gold", which Color.FromName turns back into the same color in Load.
                    v_ColorToString = v_color.ToKnownColor.ToString
                    vg_colorFondoOpcionSugeridaaSeleccionarCallToActionP360 = v_ColorToString
                End If

            End With
        Catch ex As Exception

            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me.Container,
                            $"{My.Resources.mensaje_errorEjecucionProceso}",
                            LeeExcepcion(ex),
                            String.Empty,
                            "Error")
        Finally

            cerrarP360WaitForm()

        End Try
    End Sub

    ''' <summary>
    ''' Feeds vg_colorFondoBotonSinFocoP360, the unfocused button background, which is saved under
    ''' key ColorFondoBotonSinFocoP360.
    ''' </summary>
    Private Sub ColorPickEditColorFondoBotonSinFocoP360_EditValueChanged(sender As Object, e As EventArgs) Handles ColorPickEditColorFondoBotonSinFocoP360.EditValueChanged

        Dim v_color As New Color
        Dim v_ColorToString As String = ""

        Try
            With Me
                ' A wait form is opened for each change of this picker and closed in Finally, even
                ' when the color is unnamed and nothing is stored.
                abrirP360WaitForm($"{My.Resources.mensaje_procesandoInformacion}")

                v_color = CType(Me.ColorPickEditColorFondoBotonSinFocoP360, DevExpress.XtraEditors.ColorEdit).Color

                If v_color.IsNamedColor Then
                    v_ColorToString = v_color.ToKnownColor.ToString
                    vg_colorFondoBotonSinFocoP360 = v_ColorToString
                End If

            End With
        Catch ex As Exception

            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me.Container,
                            $"{My.Resources.mensaje_errorEjecucionProceso}",
                            LeeExcepcion(ex),
                            String.Empty,
                            "Error")
        Finally

            cerrarP360WaitForm()

        End Try

    End Sub

    ''' <summary>
    ''' Feeds vg_colorFondoBotonCallToActionP360, the call-to-action button background, which is
    ''' saved under key ColorFondoBotonCallToActionP360.
    ''' </summary>
    Private Sub ColorPickEditColorFondoBotonCallToActionP360_EditValueChanged(sender As Object, e As EventArgs) Handles ColorPickEditColorFondoBotonCallToActionP360.EditValueChanged
        Dim v_color As New Color
        Dim v_ColorToString As String = ""

        Try
            With Me
                abrirP360WaitForm($"{My.Resources.mensaje_procesandoInformacion}")

                v_color = CType(Me.ColorPickEditColorFondoBotonCallToActionP360, DevExpress.XtraEditors.ColorEdit).Color

                If v_color.IsNamedColor Then
                    v_ColorToString = v_color.ToKnownColor.ToString
                    vg_colorFondoBotonCallToActionP360 = v_ColorToString
                End If

            End With
        Catch ex As Exception

            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me.Container,
                            $"{My.Resources.mensaje_errorEjecucionProceso}",
                            LeeExcepcion(ex),
                            String.Empty,
                            "Error")
        Finally

            cerrarP360WaitForm()

        End Try
    End Sub

    ''' <summary>
    ''' Persists the skin chosen in this session as PlantillaLookandFeelP360 after a Yes/No
    ''' confirmation. The combo handler has already applied the skin, so this method changes only
    ''' the configuration file, the log and the alert. Its effect is on later sessions.
    ''' </summary>
    Private Sub SimpleButtonAplicarTemaP360_Click(sender As Object, e As EventArgs) Handles SimpleButtonAplicarTemaP360.Click

        Dim v_operadorDialogResult As Int16
        Dim v_mensajeLogaEjecutar As String = ""

        Try
            With Me

                ' With no pick in this session, the field is still empty. The current skin name is
                ' used instead, so the prompt and the saved value name a skin that is in use. For
                ' example, opening the control under skin X and pressing the button offers X.
                If v_plantillaLookAndFeelVigenteP360_Provisional = "" Then
                    v_plantillaLookAndFeelVigenteP360_Provisional = UserLookAndFeel.Default.SkinName
                End If

                v_operadorDialogResult = MsgBox($"¿Desea establecer a la plantilla {v_plantillaLookAndFeelVigenteP360_Provisional} como el Look and Feel de la plataforma P360° para futuras sesiones?", MsgBoxStyle.YesNo, $"{My.Resources.mensaje_grabarInformacion}")
                ' With MsgBoxStyle.YesNo, Yes and No are the only two results, and No does nothing.
                If v_operadorDialogResult = MsgBoxResult.Yes Then

                    abrirP360WaitForm($"{My.Resources.mensaje_procesandoInformacion}")

                    With Me


                        ' A missing PlantillaLookandFeelP360 key makes Settings return Nothing and
                        ' this line throw. The error is reported by the catch, and nothing is
                        ' saved.
                        config.AppSettings.Settings("PlantillaLookandFeelP360").Value = v_plantillaLookAndFeelVigenteP360_Provisional

                        ' Guardar los cambios en el archivo de configuración
                        config.Save(ConfigurationSaveMode.Modified)

                        ' The message is built only after Save returns, so the log entry and the
                        ' alert report a completed write.
                        v_mensajeLogaEjecutar = $"Se aplicó y se grabó satisfactoriamente la plantilla Look and feel : " &
                                    v_plantillaLookAndFeelVigenteP360_Provisional &
                                    $". Además se la estableció como plantilla vigente en la Plataforma P360°"


                        registraLogConeccionyAccion(vg_usuario, $"{v_mensajeLogaEjecutar}- {System.Reflection.MethodInfo.GetCurrentMethod().Name}")

                        despliegaAlertaP360(Me.Container,
                                    "Plantilla aplicada y guardada correctamente en P360°",
                                    v_mensajeLogaEjecutar,
                                    String.Empty,
                                    My.Resources.appearance_icon_32)

                    End With
                ElseIf v_operadorDialogResult = MsgBoxResult.No Then


                End If

            End With

        Catch ex As Exception

            ' Errors from the settings lookup or from Save end here. A value assigned before the
            ' failure stays in config and is written by any later successful Save from either
            ' button.
            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me.Container,
                            $"{My.Resources.mensaje_errorEjecucionProceso}",
                            LeeExcepcion(ex),
                            String.Empty,
                            "Error")

        Finally

            cerrarP360WaitForm()

        End Try
    End Sub

    ''' <summary>
    ''' Copies the fourteen vg_ color names into their appSettings keys and writes them with a
    ''' single Save after confirmation. Values come from the vg_ variables, not from the pickers. A
    ''' picker showing an unnamed color therefore saves the last named color stored for it.
    ''' </summary>
    Private Sub SimpleButtonAplicarAparienciaComponentes_Click(sender As Object, e As EventArgs) Handles SimpleButtonAplicarAparienciaComponentes.Click

        Dim v_operadorDialogResult As Int16
        Dim v_mensajeLogaEjecutar As String = ""

        Try
            With Me

                v_operadorDialogResult = MsgBox($"¿Desea establecer esta configuración de colores para la generación de los dashboards?, esta configuración se establecerá como vigente en la plataforma P360°", MsgBoxStyle.YesNo, $"{My.Resources.mensaje_grabarInformacion}")

                If v_operadorDialogResult = MsgBoxResult.Yes Then

                    abrirP360WaitForm($"{My.Resources.mensaje_procesandoInformacion}")
                    '' Cambiar el valor de la clave en la sección appSettings
                    config.AppSettings.Settings("ColorTextoBotonSinFocoP360").Value = vg_colorTextoBotonSinFocoP360

                    ' The keys are assigned one after another. If any key is missing, the lookup
                    ' returns Nothing and the assignment throws, so Save is skipped and none of
                    ' the fourteen reaches disk from this call. Assignments made before the
                    ' missing key remain in config.
                    config.AppSettings.Settings("ColorTextoBotonCallToActionP360").Value = vg_colorTextoBotonCallToActionP360
                    config.AppSettings.Settings("ColorFondoOpcionSugeridaaSeleccionarCallToActionP360").Value = vg_colorFondoOpcionSugeridaaSeleccionarCallToActionP360
                    config.AppSettings.Settings("ColorFondoBotonSinFocoP360").Value = vg_colorFondoBotonSinFocoP360
                    config.AppSettings.Settings("ColorFondoBotonCallToActionP360").Value = vg_colorFondoBotonCallToActionP360
                    config.AppSettings.Settings("Color_ChartSELLIN_SeriePlan_DashboardsandReportsP360").Value = vg_color_ChartSELLIN_SeriePlan_DashboardsandReportsP360
                    config.AppSettings.Settings("Color_ChartSELLIN_SerieVentaActual_DashboardsandReportsP360").Value = vg_color_ChartSELLIN_SerieVentaActual_DashboardsandReportsP360
                    config.AppSettings.Settings("Color_ChartSELLIN_SerieVentaAnterior_DashboardsandReportsP360").Value = vg_color_ChartSELLIN_SerieVentaAnterior_DashboardsandReportsP360
                    config.AppSettings.Settings("Color_ChartSELLINandSELLOUT_SerieCumplimiento_DashboardsandReportsP360").Value = vg_color_ChartSELLINandSELLOUT_SerieCumplimiento_DashboardsandReportsP360
                    config.AppSettings.Settings("Color_ChartSELLOUT_SeriePlan_DashboardsandReportsP360").Value = vg_color_ChartSELLOUT_SeriePlan_DashboardsandReportsP360
                    config.AppSettings.Settings("Color_ChartSELLOUT_SerieVentaActual_DashboardsandReportsP360").Value = vg_color_ChartSELLOUT_SerieVentaActual_DashboardsandReportsP360
                    config.AppSettings.Settings("Color_ChartSELLOUT_SerieVentaAnterior_DashboardsandReportsP360").Value = vg_color_ChartSELLOUT_SerieVentaAnterior_DashboardsandReportsP360
                    config.AppSettings.Settings("Color_ChartAUDITS_SerieDataMercado_DashboardsandReportsP360").Value = vg_color_ChartAUDITS_SerieDataMercado_DashboardsandReportsP360
                    config.AppSettings.Settings("Color_ChartAUDITS_SerieDataLaboratorio_DashboardsandReportsP360").Value = vg_color_ChartAUDITS_SerieDataLaboratorio_DashboardsandReportsP360


                    ' Guardar los cambios
                    config.Save(ConfigurationSaveMode.Modified)

                    ' This fixed text, together with the method name, is what the log records for
                    ' every successful color save; it does not list the colors.
                    v_mensajeLogaEjecutar = $"Se aplicó y se grabó satisfactoriamente la configuración de colores para la generación de los dashboards. Además, se la establecieron a estos como colores vigentes en la Plataforma P360°"


                    registraLogConeccionyAccion(vg_usuario, $"{v_mensajeLogaEjecutar}- {System.Reflection.MethodInfo.GetCurrentMethod().Name}")

                    ' The alert appears only after Save has returned, so it confirms a completed
                    ' write.
                    despliegaAlertaP360(Me.Container,
                                "Colores de botones de acción aplicados y guardados correctamente en P360°",
                                v_mensajeLogaEjecutar,
                                String.Empty,
                                My.Resources.appearance_icon_32)


                ElseIf v_operadorDialogResult = MsgBoxResult.No Then


                End If

            End With

        Catch ex As Exception

            ' Errors from any key lookup or from Save are reported here. The vg_ variables keep
            ' the picked colors, so pressing the button again retries the same values.
            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me.Container,
                            $"{My.Resources.mensaje_errorEjecucionProceso}",
                            LeeExcepcion(ex),
                            String.Empty,
                            "Error")

        Finally

            cerrarP360WaitForm()

        End Try
    End Sub

    ''' <summary>
    ''' The "Ventas" pickers map to the SELLIN chart series. This one feeds
    ''' vg_color_ChartSELLIN_SeriePlan_DashboardsandReportsP360 and key
    ''' Color_ChartSELLIN_SeriePlan_DashboardsandReportsP360.
    ''' </summary>
    Private Sub ColorPickEditColorSeriePlanVentasP360_EditValueChanged(sender As Object, e As EventArgs) Handles ColorPickEditColorSeriePlanVentasP360.EditValueChanged
        Dim v_color As New Color
        Dim v_ColorToString As String = ""

        Try
            With Me
                abrirP360WaitForm($"{My.Resources.mensaje_procesandoInformacion}")

                v_color = CType(Me.ColorPickEditColorSeriePlanVentasP360, DevExpress.XtraEditors.ColorEdit).Color

                ' The named-color filter applies to every series picker, so a custom ARGB choice
                ' leaves this series color as it was.
                If v_color.IsNamedColor Then
                    v_ColorToString = v_color.ToKnownColor.ToString
                    vg_color_ChartSELLIN_SeriePlan_DashboardsandReportsP360 = v_ColorToString
                End If

            End With
        Catch ex As Exception

            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me.Container,
                                $"{My.Resources.mensaje_errorEjecucionProceso}",
                                LeeExcepcion(ex),
                                String.Empty,
                                "Error")
        Finally

            cerrarP360WaitForm()

        End Try
    End Sub

    ''' <summary>
    ''' Feeds vg_color_ChartSELLIN_SerieVentaActual_DashboardsandReportsP360, the current sales
    ''' series of the SELLIN chart.
    ''' </summary>
    Private Sub ColorPickEditColorSerieVentasP360_EditValueChanged(sender As Object, e As EventArgs) Handles ColorPickEditColorSerieVentasP360.EditValueChanged
        Dim v_color As New Color
        Dim v_ColorToString As String = ""

        Try
            With Me
                abrirP360WaitForm($"{My.Resources.mensaje_procesandoInformacion}")

                v_color = CType(Me.ColorPickEditColorSerieVentasP360, DevExpress.XtraEditors.ColorEdit).Color

                If v_color.IsNamedColor Then
                    v_ColorToString = v_color.ToKnownColor.ToString
                    vg_color_ChartSELLIN_SerieVentaActual_DashboardsandReportsP360 = v_ColorToString
                End If

            End With
        Catch ex As Exception

            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me.Container,
                                $"{My.Resources.mensaje_errorEjecucionProceso}",
                                LeeExcepcion(ex),
                                String.Empty,
                                "Error")
        Finally

            cerrarP360WaitForm()

        End Try
    End Sub

    ''' <summary>
    ''' Feeds vg_color_ChartSELLIN_SerieVentaAnterior_DashboardsandReportsP360, the previous sales
    ''' series of the SELLIN chart.
    ''' </summary>
    Private Sub ColorPickEditColorSerieVentasAnteriorP360_EditValueChanged(sender As Object, e As EventArgs) Handles ColorPickEditColorSerieVentasAnteriorP360.EditValueChanged
        Dim v_color As New Color
        Dim v_ColorToString As String = ""

        Try
            With Me
                abrirP360WaitForm($"{My.Resources.mensaje_procesandoInformacion}")

                v_color = CType(Me.ColorPickEditColorSerieVentasAnteriorP360, DevExpress.XtraEditors.ColorEdit).Color

                If v_color.IsNamedColor Then
                    v_ColorToString = v_color.ToKnownColor.ToString
                    vg_color_ChartSELLIN_SerieVentaAnterior_DashboardsandReportsP360 = v_ColorToString
                End If

            End With
        Catch ex As Exception

            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me.Container,
                                $"{My.Resources.mensaje_errorEjecucionProceso}",
                                LeeExcepcion(ex),
                                String.Empty,
                                "Error")
        Finally

            cerrarP360WaitForm()

        End Try
    End Sub

    ''' <summary>
    ''' A single color serves the compliance series of both charts. It is stored in
    ''' vg_color_ChartSELLINandSELLOUT_SerieCumplimiento_DashboardsandReportsP360.
    ''' </summary>
    Private Sub ColorPickEditColorSerieCumplimientoP360_EditValueChanged(sender As Object, e As EventArgs) Handles ColorPickEditColorSerieCumplimientoP360.EditValueChanged
        Dim v_color As New Color
        Dim v_ColorToString As String = ""

        Try
            With Me
                abrirP360WaitForm($"{My.Resources.mensaje_procesandoInformacion}")

                v_color = CType(Me.ColorPickEditColorSerieCumplimientoP360, DevExpress.XtraEditors.ColorEdit).Color

                If v_color.IsNamedColor Then
                    v_ColorToString = v_color.ToKnownColor.ToString
                    vg_color_ChartSELLINandSELLOUT_SerieCumplimiento_DashboardsandReportsP360 = v_ColorToString
                End If

            End With
        Catch ex As Exception

            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me.Container,
                                $"{My.Resources.mensaje_errorEjecucionProceso}",
                                LeeExcepcion(ex),
                                String.Empty,
                                "Error")
        Finally

            cerrarP360WaitForm()

        End Try
    End Sub

    ''' <summary>
    ''' The "Rotacion" pickers map to the SELLOUT chart series. This one feeds
    ''' vg_color_ChartSELLOUT_SeriePlan_DashboardsandReportsP360.
    ''' </summary>
    Private Sub ColorPickEditColorSeriePlanRotacionP360_EditValueChanged(sender As Object, e As EventArgs) Handles ColorPickEditColorSeriePlanRotacionP360.EditValueChanged
        Dim v_color As New Color
        Dim v_ColorToString As String = ""

        Try
            With Me
                abrirP360WaitForm($"{My.Resources.mensaje_procesandoInformacion}")

                v_color = CType(Me.ColorPickEditColorSeriePlanRotacionP360, DevExpress.XtraEditors.ColorEdit).Color

                If v_color.IsNamedColor Then
                    v_ColorToString = v_color.ToKnownColor.ToString
                    vg_color_ChartSELLOUT_SeriePlan_DashboardsandReportsP360 = v_ColorToString
                End If

            End With
        Catch ex As Exception

            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me.Container,
                                $"{My.Resources.mensaje_errorEjecucionProceso}",
                                LeeExcepcion(ex),
                                String.Empty,
                                "Error")
        Finally

            cerrarP360WaitForm()

        End Try
    End Sub

    ''' <summary>
    ''' Feeds vg_color_ChartSELLOUT_SerieVentaActual_DashboardsandReportsP360, even though the
    ''' picker name says Rotacion rather than VentaActual.
    ''' </summary>
    Private Sub ColorPickEditColorSerieRotacionP360_EditValueChanged(sender As Object, e As EventArgs) Handles ColorPickEditColorSerieRotacionP360.EditValueChanged
        Dim v_color As New Color
        Dim v_ColorToString As String = ""

        Try
            With Me
                abrirP360WaitForm($"{My.Resources.mensaje_procesandoInformacion}")

                v_color = CType(Me.ColorPickEditColorSerieRotacionP360, DevExpress.XtraEditors.ColorEdit).Color

                If v_color.IsNamedColor Then
                    v_ColorToString = v_color.ToKnownColor.ToString
                    vg_color_ChartSELLOUT_SerieVentaActual_DashboardsandReportsP360 = v_ColorToString
                End If

            End With
        Catch ex As Exception

            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me.Container,
                                $"{My.Resources.mensaje_errorEjecucionProceso}",
                                LeeExcepcion(ex),
                                String.Empty,
                                "Error")
        Finally

            cerrarP360WaitForm()

        End Try
    End Sub

    ''' <summary>
    ''' Feeds vg_color_ChartSELLOUT_SerieVentaAnterior_DashboardsandReportsP360, the previous period
    ''' series of the SELLOUT chart.
    ''' </summary>
    Private Sub ColorPickEditColorSerieRotacionAnteriorP360_EditValueChanged(sender As Object, e As EventArgs) Handles ColorPickEditColorSerieRotacionAnteriorP360.EditValueChanged
        Dim v_color As New Color
        Dim v_ColorToString As String = ""

        Try
            With Me
                abrirP360WaitForm($"{My.Resources.mensaje_procesandoInformacion}")

                v_color = CType(Me.ColorPickEditColorSerieRotacionAnteriorP360, DevExpress.XtraEditors.ColorEdit).Color

                If v_color.IsNamedColor Then
                    v_ColorToString = v_color.ToKnownColor.ToString
                    vg_color_ChartSELLOUT_SerieVentaAnterior_DashboardsandReportsP360 = v_ColorToString
                End If

            End With
        Catch ex As Exception

            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me.Container,
                                $"{My.Resources.mensaje_errorEjecucionProceso}",
                                LeeExcepcion(ex),
                                String.Empty,
                                "Error")
        Finally

            cerrarP360WaitForm()

        End Try
    End Sub

    ''' <summary>
    ''' Feeds vg_color_ChartAUDITS_SerieDataMercado_DashboardsandReportsP360, one of the two AUDITS
    ''' chart series.
    ''' </summary>
    Private Sub ColorPickEditColorSerieDataMercadoP360_EditValueChanged(sender As Object, e As EventArgs) Handles ColorPickEditColorSerieDataMercadoP360.EditValueChanged
        Dim v_color As New Color
        Dim v_ColorToString As String = ""

        Try
            With Me
                abrirP360WaitForm($"{My.Resources.mensaje_procesandoInformacion}")

                v_color = CType(Me.ColorPickEditColorSerieDataMercadoP360, DevExpress.XtraEditors.ColorEdit).Color

                If v_color.IsNamedColor Then
                    v_ColorToString = v_color.ToKnownColor.ToString
                    vg_color_ChartAUDITS_SerieDataMercado_DashboardsandReportsP360 = v_ColorToString
                End If

            End With
        Catch ex As Exception

            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me.Container,
                                $"{My.Resources.mensaje_errorEjecucionProceso}",
                                LeeExcepcion(ex),
                                String.Empty,
                                "Error")
        Finally

            cerrarP360WaitForm()

        End Try
    End Sub

    ''' <summary>
    ''' Feeds vg_color_ChartAUDITS_SerieDataLaboratorio_DashboardsandReportsP360, the second AUDITS
    ''' series. It is saved with the rest only when the colors button is confirmed.
    ''' </summary>
    Private Sub ColorPickEditColorSerieDataLaboratorioP360_EditValueChanged(sender As Object, e As EventArgs) Handles ColorPickEditColorSerieDataLaboratorioP360.EditValueChanged
        Dim v_color As New Color
        Dim v_ColorToString As String = ""

        Try
            With Me
                abrirP360WaitForm($"{My.Resources.mensaje_procesandoInformacion}")

                v_color = CType(Me.ColorPickEditColorSerieDataLaboratorioP360, DevExpress.XtraEditors.ColorEdit).Color

                If v_color.IsNamedColor Then
                    v_ColorToString = v_color.ToKnownColor.ToString
                    vg_color_ChartAUDITS_SerieDataLaboratorio_DashboardsandReportsP360 = v_ColorToString
                End If

            End With
        Catch ex As Exception

            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me.Container,
                                $"{My.Resources.mensaje_errorEjecucionProceso}",
                                LeeExcepcion(ex),
                                String.Empty,
                                "Error")
        Finally

            ' The wait form opened for this picker change is closed here on every path.
            cerrarP360WaitForm()

        End Try
    End Sub

End Class
