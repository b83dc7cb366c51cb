Imports System.Windows.Forms

' Una fila que la tabla de la grilla rechaza (columna NOT NULL en blanco) no cierra el programa al dejarla: se muestra el
' error como lo hace DevExpress, la fila queda para corregirla y no se escribe.
<Collection("VariablesGlobalesP360")>
Public Class JobsGrillasFilaInvalidaTests
    Implements IClassFixture(Of JobsVentanaPrincipal2Tests.VentanaPrincipal)

    Private ReadOnly P As Pharma360.frmPharma360

    Private Shared conectado As Boolean

    Sub New(principal As JobsVentanaPrincipal2Tests.VentanaPrincipal)
        ConectarAdministrador(conectado)
        P = principal.Ventana
    End Sub

    ' Líneas de negocio (Settings): la línea nueva con sólo su nombre escrito (sin código) y dejada con un clic en otra fila.
    <Fact>
    Public Sub Lineas_LaLineaSinCodigoMuestraElErrorYNoSeEscribe()
        Dim n = NumeroUnico()
        Dim v = P.GridView_Lineas, t = P.DS_lineas_ADM.T_LINEAS
        Dim grilla = P.GridControl_Lineas.Controls.OfType(Of DataGridView)().Single()
        MostrarPagina(P.GridControl_Lineas)
        Try
            For Each fila In {({"COD_LINEA", "Z" & n Mod 10000}), ({"NOMBRE", "Sin codigo " & n})}
                Responder(Sub() P.BindingNavigato_lineas.AddNewItem.PerformClick())
                v.FocusedColumn = v.Columns(fila(0))
                v.ShowEditor()
                v.ActiveEditor.Text = fila(1)
                v.CloseEditor()
            Next
            Dim actual = grilla.CurrentCell.RowIndex
            Dim vistos = Responder(Sub() grilla.CurrentCell = grilla.Rows(actual - 1).Cells(0))
            Assert.True(P.Visible AndAlso vistos.Count = 1 AndAlso vistos(0).Contains("COD_LINEA"), String.Join(" | ", vistos))
            Assert.Equal(actual, grilla.CurrentCell.RowIndex)
            Assert.Equal("Sin codigo " & n, CStr(v.GetFocusedRowCellValue("NOMBRE")))
            Assert.Empty(t.Select("NOMBRE = 'Sin codigo " & n & "'"))
        Finally
            P.TLINEASBindingSource3.CancelEdit()
            t.RejectChanges()
        End Try
    End Sub
End Class
