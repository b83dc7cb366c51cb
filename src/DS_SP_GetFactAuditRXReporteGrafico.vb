' Extends the typed dataset's table with a ColumnChanging handler that checks whether the column
' being changed is participacion_q0.
Partial Class DS_SP_GetFactAuditRXReporteGrafico
    Partial Public Class SP_GetFactAuditRXReporteGraficoDataTable

        ''' <summary>
        ''' Raised for every column of every row before the new value is stored.
        ''' </summary>
        Private Sub SP_GetFactAuditRXReporteGraficoDataTable_ColumnChanging(sender As Object, e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.participacion_q0Column.ColumnName) Then
            End If

        End Sub

    End Class


End Class
