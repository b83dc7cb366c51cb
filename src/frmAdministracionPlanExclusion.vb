Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views

Partial Public Class frmAdministracionPlanExclusion
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmAdministracionPlanExclusion_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            oRedimensionarP360.FindAllControls(Me)
            ' The access is logged before any data loads, so it is recorded even when loading
            ' fails.
            registraLogConeccionyAccion(vg_usuario, "Configuración Planes de exclusión")
            ' Mono empties these DataMembers in InitializeComponent, where their parent BindingSources
            ' are not bound yet; set again here, the items grid shows the items of the chosen plan and
            ' the look-up of its item column lists the items.
            FKTPLANEXCCODE5555A4F4BindingSource.DataMember = "FK__T_PLANEXC__COD_E__5555A4F4"
            TITEMSBindingSource1.DataMember = "T_ITEMS"
            PopulateFiltrosSimulacion()
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Shows the form; its first Show raises Load, which loads it, and a later Show loads it the same way.
    ''' DoEvents lets it paint before the Finally closes any open wait form.
    ''' </summary>
    Public Overloads Sub Show(p_planExclusion As String)
        Try
            If Me.Created Then
                oRedimensionarP360.FindAllControls(Me)
                registraLogConeccionyAccion(vg_usuario, "Configuración Planes de exclusión")
                PopulateFiltrosSimulacion()
            End If
            MyBase.Show()
            System.Windows.Forms.Application.DoEvents()
        Catch ex As Exception
            cerrarP360WaitForm()
            ' The wait form is closed before the alert so the alert is not hidden behind it.
            ' Finally closes it again on every path.
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub
    Private Sub btnCopiar_Click(sender As Object, e As EventArgs) Handles btnCopiar.Click
        Try
            'validamos que se haya ingresado un valor en el textbox del plan exclusion origen, y controlamos el nombre del nuevo plan de exclusion a duplicar
            If String.IsNullOrEmpty(txb_copiaplanExclusionOrigen.Text) Or String.IsNullOrEmpty(txb_copiaplanExclusionDestino.Text) Then
                Call despliegaAlertaP360yMessageBox(Me.Container, My.Resources.mensaje_alertaEjecucionProceso, "Debe escribir un 'Código plan exclusión' existente, y escribir el nuevo 'Código plan exclusión' para duplicarlo.", String.Empty, "Informacion")
                Exit Sub
            End If
            If String.IsNullOrEmpty(txb_copiaplanExclusionDestino.Text) Then
                Call despliegaAlertaP360yMessageBox(Me.Container, My.Resources.mensaje_alertaEjecucionProceso, "Debe ingresar una breve descripción para el Nuevo Plan de Exclusión.", String.Empty, "Informacion")
                Exit Sub
            End If
            ' Any answer other than Yes, including Cancel or closing the box, stops here before
            ' the wait form opens or the database is touched.
            If MsgBox("Con esta acción va a duplicar el contenido del Plan de Exclusión: " & " <" & txb_copiaplanExclusionOrigen.Text & ">, como : <" & txb_copiaplanExclusionDestino.Text & ">. ¿Desea proceder?", MsgBoxStyle.YesNoCancel, "Duplicación Plan Exclusión.") <> MsgBoxResult.Yes Then Exit Sub
            abrirP360WaitForm("Duplicando Plan Exclusión...")
            'activamos el modo BULK-INSERT para las carga de datos, para mejorar la performance del sp
            DB_HabilitamodoCopiaBulk_PobRep()
            DB_DuplicarPlanExclusion(txb_copiaplanExclusionOrigen.Text, txb_copiaplanExclusionDestino.Text)
            ' The grids are reloaded so the new plan appears without reopening the form.
            PopulateFiltrosSimulacion()
            ' The destination code is cleared only after a successful copy. On failure both codes
            ' stay in place so the user can retry.
            desHabilitamodoCopiaPlanExclusion()
            Call despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_procesamientoCorrecto, My.Resources.mensaje_procesamientoCorrectoInformacion, String.Empty, "Informacion")
        Catch ex As BusinessP360Exception
            cerrarP360WaitForm()
            Call despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ex.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            cerrarP360WaitForm()
            Call despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally : cerrarP360WaitForm()
        End Try
    End Sub
    Private Sub desHabilitamodoCopiaPlanExclusion()
        txb_copiaplanExclusionDestino.Text = String.Empty
        DB_DesHabilitamodoCopiaBulk_PobRep()
    End Sub
    ''' <summary>
    ''' Reloads items, plan details and plans from the database. This runs on load, on Show and
    ''' after every copy.
    ''' </summary>
    Private Sub PopulateFiltrosSimulacion()
        T_ITEMSTableAdapter.Fill(Me.ItemsDataSet.T_ITEMS)
        T_PLANEXCLUSION_ITEMS_DETTableAdapter.Fill(Me.MasterDetailExclusionesDataSet.T_PLANEXCLUSION_ITEMS_DET)
        T_PLANEXCLUSION_ITEMSTableAdapter.Fill(Me.MasterDetailExclusionesDataSet.T_PLANEXCLUSION_ITEMS)
    End Sub

End Class
