' Handles Ctrl+V on the territorial sales-force assignment grid by mapping six pasted column
' positions to field names and handing them to PasteDataFromClipboard. SQL errors,
' duplicate-constraint errors and other errors each get their own P360 alert, and the wait form is
' closed at the end.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmColaboradoresxBrickxSegmento
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub GridControlAsignacionBloquesTerritorialesFuerzaVentas_ProcessGridKey(sender As Object, e As KeyEventArgs) Handles GridControlAsignacionBloquesTerritorialesFuerzaVentas.ProcessGridKey
        Try
            ' Acts only when no cell editor is open, so Ctrl+V inside an editor keeps its normal
            ' text paste.
            If GridViewAsignacionBloquesTerritorialesFuerzaVentas.ActiveEditor Is Nothing AndAlso e.Control AndAlso e.KeyCode = Keys.V Then
                ' Positions 0 to 5 map to field names, so position 2 pairs with COD_SEG.
                Dim columnMap = New Dictionary(Of Integer, String) From {
                {0, "COD_COLAB"},
                {1, "COD_BRICK"},
                {2, "COD_SEG"},
                {3, "TIPOVISITA"},
                {4, "ANIO"},
                {5, "MES"}
            }
                PasteDataFromClipboard(Me, GridViewAsignacionBloquesTerritorialesFuerzaVentas, columnMap)
                ' Marks the key as handled so the grid does not also run its own paste.
                e.Handled = True
            End If
        Catch ex As SqlException
            cerrarP360WaitForm()
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, CStr(ex.Number), ex.Message, ex.Procedure)
        Catch ex As Exception
            ' A ConstraintException is reported as a duplicate-record alert instead of a generic
            ' error.
            If TypeOf ex Is System.Data.ConstraintException Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "Registro duplicado, el representante seleccionado está ya asociado con la información", String.Empty, "Alerta")
            Else
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
            End If
        Finally
            ' Runs on every exit path, including a successful paste.
            cerrarP360WaitForm()
        End Try
    End Sub
End Class
