' Provides a chart form's clear action, its default combo selections, and two helpers for reading
' chart XML. The first helper finds the RowData node and the i-th Row among a ChartData node's
' children. The second takes that pair and returns the Value under the Row's Cell named "Y". So
' the helpers are meant to be called in that order, with the first one's tuple passed to the
' second.
Imports DevExpress.Utils.Serialization

Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraCharts
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports DevExpress.XtraPrinting
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Spreadsheet
Imports System.Data.SqlClient
Imports System.Xml
Imports DevExpress.XtraBars

Public Class frmAnalisisGrafico

    Private Sub BarButtonItemLimpiar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItemLimpiar.ItemClick
        ' Any exception during clearing is swallowed without a message.
        Try


            PictureBoxGrafico2.Image = Nothing
            ChartControl1.Series.Clear()


        Catch ex As Exception

        End Try
    End Sub

    ' Reutilizable para buscar el <RowData> y Row en el nodo <ChartData>
    Private Function ObtenerRowDataYRowDesdeChartData(chartData As XmlNode, ByVal i As Integer) As (RowData As XmlNode, Row As XmlNode)
        Dim rowData As XmlNode = Nothing
        Dim row As XmlNode = Nothing

        ' Buscar <RowData> en <ChartData>
        For Each nodoHijo As XmlNode In chartData.ChildNodes
            If nodoHijo.Name = "RowData" Then
                rowData = nodoHijo
                Exit For
            End If
        Next

        ' Without a RowData child, no Row is searched for, even if Row nodes exist.
        If rowData Is Nothing Then
            Return (Nothing, Nothing)
        End If

        ' Buscar el i-ésimo <Row> en <ChartData>
        Dim contadorRows As Integer = -1
        For Each nodo As XmlNode In chartData.ChildNodes
            If nodo.Name = "Row" Then
                contadorRows += 1
                If contadorRows = i Then
                    row = nodo
                    Exit For
                End If
            End If
        Next

        Return (rowData, row)
    End Function

    ' Reutilizable para obtener el <Value> interno del <Cell "Y">
    Private Function ObtenerRowValueDeCella_y(rowData As XmlNode, row As XmlNode) As XmlNode
        If rowData Is Nothing OrElse row Is Nothing Then Return Nothing

        For Each nodoFilaHijo As XmlNode In row.ChildNodes
            ' The null-conditional makes a Cell with no Name attribute fail the match instead of
            ' throwing.
            If nodoFilaHijo.Name = "Cell" AndAlso nodoFilaHijo.Attributes("Name")?.Value = "Y" Then
                Dim nodoValue = nodoFilaHijo.SelectSingleNode("Value")
                If nodoValue IsNot Nothing Then
                    Return nodoValue
                End If
            End If
        Next

        Return Nothing
    End Function

    Private Sub frmReporteGrafico_Load(sender As Object, e As EventArgs)
        Try

            ' Picks the first entry of each combo box. An empty list throws here, and the
            ' exception is swallowed below.
            ComboBoxGraficoTipo.SelectedIndex = 0

            ComboBoxTipoBarra.SelectedIndex = 0

        Catch ex As Exception

        End Try

    End Sub

End Class
