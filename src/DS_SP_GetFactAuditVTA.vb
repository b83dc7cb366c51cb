' Hooks the typed data table's row-changing and column-changing events, and neither handler
' changes the proposed value or rejects the edit.
Partial Class DS_SP_GetFactAuditVTA
    Partial Public Class SP_GetFactAuditVTADataTable
        Private Sub SP_GetFactAuditVTADataTable_SP_GetFactAuditVTARowChanging(ByVal sender As Object, ByVal e As SP_GetFactAuditVTARowChangeEvent) Handles Me.SP_GetFactAuditVTARowChanging

        End Sub

        Private Sub SP_GetFactAuditVTADataTable_ColumnChanging(ByVal sender As Object, ByVal e As Global.System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            ' The match is by column name, so only edits to the ventas_mdo_ant column enter this
            ' branch.
            If (e.Column.ColumnName = Me.ventas_mdo_antColumn.ColumnName) Then
            End If
        End Sub
    End Class
End Class
