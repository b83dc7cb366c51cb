Imports System.Windows.Forms

' Las pruebas que cambian las variables globales del programa corren en una sola colección, una tras otra.
' Al terminarla se liberan las ventanas que quedaron abiertas, para que sus controles no se finalicen
' después, al descargar el dominio de las pruebas.
<CollectionDefinition("VariablesGlobalesP360")>
Public Class ColeccionVariablesGlobales
    Implements ICollectionFixture(Of CierreDeVentanas)
End Class

Public Class CierreDeVentanas
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each ventana In System.Windows.Forms.Application.OpenForms.Cast(Of System.Windows.Forms.Form)().ToList()
            Try
                ventana.Dispose()
            Catch
            End Try
        Next
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub
End Class

' Lo que comparten las clases de pruebas: la entrada del administrador sembrado, el SQL de sus filas propias y las
' respuestas a los cuadros modales que abre el programa mientras el usuario actúa.
Friend Module AyudasComunes

    ' La grilla que el usuario ve dentro del control de DevExpress.
    Friend Function Celdas(g As DevExpress.XtraGrid.GridControl) As DataGridView
        Return g.Controls.OfType(Of DataGridView)().Single()
    End Function

    ' El usuario se pone en la celda de la fila enfocada, abre su editor y escribe el texto.
    Friend Sub Escribir(v As DevExpress.XtraGrid.Views.Grid.GridView, campo As String, texto As String)
        v.FocusedColumn = v.Columns(campo)
        v.ShowEditor()
        Assert.True(v.ActiveEditor IsNot Nothing, "la celda " & campo & " no se deja editar")
        v.ActiveEditor.Text = texto
    End Sub

    ' Presupuesto: el plan de trabajo ROTACION 2027, elegido en sus selectores.
    Friend Sub ElegirPlan(f As Pharma360.frmPharma360)
        Responder(Sub()
                      f.cmb_versionPLANBaseSP_DistribuirPresupuesto.SelectedIndex = -1
                      f.cmb_versionPLANBaseSP_DistribuirPresupuesto.SelectedItem = "ROTACION"
                      f.ChkcmbBoxEdit_AniosDestinoSP_DistribuirPresupuesto.EditValue = "2026"
                      f.ChkcmbBoxEdit_AniosDestinoSP_DistribuirPresupuesto.EditValue = "2027"
                  End Sub)
    End Sub

    ' Un número propio de cada prueba, para sus códigos y nombres únicos: distinto en cada llamada de la corrida, con n + 1 y
    ' n + 2 libres para la misma prueba, y con un punto de partida al azar por si la base de una corrida anterior sigue en uso.
    Private siguienteNumero As Integer = 100000 + New Random().Next(70000) * 10

    Friend Function NumeroUnico() As Integer
        Return Threading.Interlocked.Add(siguienteNumero, 10)
    End Function

    ' El administrador entra por frmLogin al ambiente indicado (productivo si no se dice), como el usuario.
    Friend Sub EntrarComoAdministrador(Optional produccion As Boolean = True)
        Pharma360.My.MySettings.Default("Pharma360SeguridadConnectionString") = "Data Source=127.0.0.1,14330;Initial Catalog=Pharma360Seguridad;User ID=sa;Password=P360Local;Encrypt=False"
        Using login As New Pharma360.frmLogin()
            login.ToggleSwitchAmbienteProduccion.IsOn = produccion
            login.TextEditUsuario.Text = "admin"
            login.TextEditClave.Text = "Pharma360!"
            Dim conectado = EsperarTarea(login.conectarseaP360Async())
            Pharma360.cerrarP360WaitForm()
            Assert.True(conectado, "el administrador no pudo conectarse")
        End Using
    End Sub

    ' El login espera la carga de las variables globales en el hilo de la interfaz, como en la aplicación.
    Friend Function EsperarTarea(tarea As Task(Of Boolean)) As Boolean
        While Not tarea.IsCompleted
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Return tarea.Result
    End Function

    ' El administrador entra una vez por clase ("conectado" es de la clase) y cada prueba trabaja en el ambiente productivo.
    Friend Sub ConectarAdministrador(ByRef conectado As Boolean)
        If Not conectado Then
            EntrarComoAdministrador()
            conectado = True
        End If
        Pharma360.vg_connectionStringP360 = Pharma360.GetConnectionStringySeteaAmbienteP360(True)
    End Sub

    ' Las pruebas de procedimientos y dashboards trabajan en el catálogo productivo de My.Settings como el usuario dado.
    Friend Sub TrabajarComo(usuario As String)
        Pharma360.vg_connectionStringP360 = Pharma360.My.MySettings.Default.Pharma360ConnectionStringProduccion
        Pharma360.vg_usuario = usuario
    End Sub

    ' Ejecuta el SQL con los valores como parámetros @p0, @p1... en el catálogo de My.Settings y devuelve el primer valor.
    Friend Function Ejecutar(sql As String, ParamArray valores As Object()) As Object
        Return EjecutarEn(Pharma360.My.MySettings.Default.Pharma360ConnectionStringProduccion, sql, valores)
    End Function

    Friend Function EjecutarEn(cadena As String, sql As String, ParamArray valores As Object()) As Object
        Using cn As New SqlClient.SqlConnection(cadena), cmd As New SqlClient.SqlCommand(sql, cn)
            For i = 0 To valores.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, valores(i))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ' Ejecuta una acción del usuario respondiendo a cada cuadro de mensaje con la respuesta dada; un diálogo propio
    ' del programa lo llena "preparar" como el usuario y se acepta (OK), y con "aceptarDialogos" se acepta aunque no haya
    ' nada que llenar (si no, recibe la respuesta dada); devuelve los títulos y textos de los cuadros mostrados.
    Friend Function Responder(accion As Action, Optional respuesta As DialogResult = DialogResult.Yes, Optional preparar As Action(Of Form) = Nothing, Optional aceptarDialogos As Boolean = False) As List(Of String)
        Dim vistos As New List(Of String)
        ConReloj(200, Sub()
                          For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                              If Not f.Modal Then Continue For
                              Dim campo = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                              vistos.Add(f.Text & ": " & If(campo Is Nothing, "", CStr(campo.GetValue(f))))
                              If campo Is Nothing AndAlso (preparar IsNot Nothing OrElse aceptarDialogos) Then
                                  If preparar IsNot Nothing Then preparar(f)
                                  f.DialogResult = DialogResult.OK
                              Else
                                  f.DialogResult = respuesta
                              End If
                              f.Close()
                          Next
                      End Sub, accion)
        Return vistos
    End Function

    ' Ejecuta la acción cerrando cada ventana abierta (un cuadro modal que la detendría); devuelve cuántas cerró.
    Friend Function CerrarVentanasDurante(accion As Action) As Integer
        Dim cerrados As Integer = 0
        ConReloj(300, Sub()
                          For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                              f.Close()
                              cerrados += 1
                          Next
                      End Sub, accion)
        Return cerrados
    End Function

    ' Ejecuta la acción con un reloj que llama a "tick" cada "intervalo" ms (atiende los cuadros modales que la detienen).
    Friend Sub ConReloj(intervalo As Integer, tick As Action, accion As Action)
        Using reloj As New Timer() With {.Interval = intervalo}
            AddHandler reloj.Tick, Sub() tick()
            reloj.Start()
            accion()
            reloj.Stop()
        End Using
    End Sub

    ' Abre la pantalla como el programa (Show); los cuadros que muestre al cargar se responden (Responder).
    Friend Function Abrir(Of T As Form)(f As T, Optional aceptarDialogos As Boolean = False) As T
        Responder(Sub()
                      f.Show()
                      Application.DoEvents()
                  End Sub, aceptarDialogos:=aceptarDialogos)
        Return f
    End Function

    ' El usuario abre las pestañas que contienen el control.
    Friend Sub MostrarPagina(c As Control)
        Dim x = c
        While x.Parent IsNot Nothing
            If TypeOf x Is TabPage AndAlso TypeOf x.Parent Is TabControl Then CType(x.Parent, TabControl).SelectedTab = CType(x, TabPage)
            x = x.Parent
        End While
        Application.DoEvents()
    End Sub

    ' Llama al método (también privado) del objeto, como lo haría su evento.
    Friend Sub Llamar(objeto As Object, nombre As String, ParamArray args As Object())
        objeto.GetType().GetMethod(nombre, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).Invoke(objeto, args)
    End Sub

    ' Los controles dentro del control, a cualquier profundidad.
    Friend Iterator Function TodosLosControles(c As Control) As IEnumerable(Of Control)
        For Each h As Control In c.Controls
            Yield h
            For Each x In TodosLosControles(h)
                Yield x
            Next
        Next
    End Function

End Module
