' Plain stand-in for DevExpress (XtraReports.UI): not the vendor's product.
' A report pivot: its data fields summed by its row and column fields (with grand totals),
' raising CustomSummary, CustomCellValue and PrintCell for each cell it prints.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI.PivotGrid

Namespace DevExpress.XtraReports.UI

    Public Class XRPivotGrid
        Inherits XRControl

        Public ReadOnly Property Fields As New XRPivotGridFieldCollection()
        Public Property DataSource As Object
        Public Property DataMember As String
        Public Property DataAdapter As Object
        Public Property OptionsView As Object
        Public Property OptionsPrint As Object
        Public Property OptionsData As Object
        Public Property OptionsDataField As Object
        Public Property Appearance As Object
        ''' <summary>
        ''' The prefilter is only stored. Render summarizes every row of the data view regardless of
        ''' it, whereas the DevExpress prefilter limits the rows the pivot summarizes.
        ''' </summary>
        Public Property Prefilter As Object

        Public Event CustomSummary As PivotGridCustomSummaryEventHandler
        Public Event CustomCellValue As PivotCellValueEventHandler
        Public Event PrintCell As CustomExportCellEventHandler

        Private Shared Function AreaIs(f As XRPivotGridField, name As String) As Boolean
            Return f.Visible AndAlso f.Area.ToString() = name
        End Function

        Private Shared Function Value(r As DataRowView, f As XRPivotGridField) As Object
            Dim col As String = If(String.IsNullOrEmpty(f.FieldName), f.Name, f.FieldName)
            If col IsNot Nothing AndAlso r.Row.Table.Columns.Contains(col) Then
                Dim v = r(col)
                Return If(v Is DBNull.Value, Nothing, v)
            End If
            Return Nothing
        End Function

        Private Shared Function Summary(f As XRPivotGridField, rows As List(Of DataRowView)) As Object
            Dim vals = rows.Select(Function(r) Value(r, f)).Where(Function(v) v IsNot Nothing).ToList()
            Dim kind As String = f.SummaryType.ToString()
            If kind = "Count" Then Return vals.Count
            Dim nums = vals.Where(Function(v) IsNumeric(v)).Select(Function(v) CDec(v)).ToList()
            Select Case kind
                Case "Average" : Return If(nums.Count = 0, CObj(Nothing), nums.Average())
                Case "Max" : Return If(nums.Count = 0, CObj(Nothing), nums.Max())
                Case "Min" : Return If(nums.Count = 0, CObj(Nothing), nums.Min())
                ' Only Count, Average, Max and Min get their own calculation. Any other summary
                ' type, such as the DevExpress standard deviation or variance types, falls through
                ' to a plain sum of the numeric values here.
                Case Else : Return If(nums.Count = 0, CObj(Nothing), nums.Sum())
            End Select
        End Function

        Private Shared Function FormatCell(f As XRPivotGridField, v As Object) As String
            If v Is Nothing OrElse v Is DBNull.Value Then Return ""
            Dim fs As String = Nothing
            Try
                fs = f.CellFormat.FormatString
            Catch
            End Try
            If Not String.IsNullOrEmpty(fs) AndAlso TypeOf v Is IFormattable Then
                Try
                    Return If(fs.Contains("{"), String.Format(fs, v), CType(v, IFormattable).ToString(fs, Nothing))
                Catch
                End Try
            End If
            Return PlainDocument.Format(v)
        End Function

        Private Function Cell(f As XRPivotGridField, rows As List(Of DataRowView), rf As XRPivotGridField(), rv As Object(), cf As XRPivotGridField(), cv As Object()) As Object
            Dim v As Object = Summary(f, rows)
            Dim cs As New PivotGridCustomSummaryEventArgs(f, rows, rf, rv, cf, cv, If(f.SummaryType.ToString() = "Custom", Nothing, v))
            RaiseEvent CustomSummary(Me, cs)
            v = cs.CustomValue
            Dim ce As New PivotCellValueEventArgs(f, rows, rf, rv, cf, cv, v)
            RaiseEvent CustomCellValue(Me, ce)
            v = ce.Value
            Dim text As String = FormatCell(f, v)
            Dim pe As New CustomExportCellEventArgs(f, v, text)
            RaiseEvent PrintCell(Me, pe)
            ' Numbers without a cell format stay numbers (xlsx cells keep their values).
            If pe.Text = text AndAlso String.IsNullOrEmpty(f.CellFormat.FormatString) AndAlso v IsNot Nothing AndAlso IsNumeric(v) AndAlso Not TypeOf v Is String Then Return v
            Return pe.Text
        End Function

        Private Shared Function KeyText(vals As Object()) As String
            Return String.Join(" | ", vals.Select(Function(x) PlainDocument.Format(x)))
        End Function

        Private Shared Function Groups(rows As List(Of DataRowView), fields As XRPivotGridField()) As List(Of Object())
            Dim seen As New Dictionary(Of String, Object())
            For Each r In rows
                Dim vals = fields.Select(Function(f) Value(r, f)).ToArray()
                Dim k = KeyText(vals)
                If Not seen.ContainsKey(k) Then seen.Add(k, vals)
            Next
            Dim list = seen.Values.ToList()
            list.Sort(Function(a, b)
                          For i As Integer = 0 To a.Length - 1
                              Dim c As Integer = Comparer.Default.Compare(If(a(i), ""), If(b(i), ""))
                              If TypeOf a(i) IsNot String AndAlso a(i) IsNot Nothing AndAlso b(i) IsNot Nothing AndAlso a(i).GetType() Is b(i).GetType() Then c = Comparer.Default.Compare(a(i), b(i)) Else c = String.Compare(PlainDocument.Format(a(i)), PlainDocument.Format(b(i)), StringComparison.CurrentCulture)
                              If c <> 0 Then Return c
                          Next
                          Return 0
                      End Function)
            Return list
        End Function

        Private Shared Function Matches(r As DataRowView, fields As XRPivotGridField(), vals As Object()) As Boolean
            For i As Integer = 0 To vals.Length - 1
                If Not Object.Equals(Value(r, fields(i)), vals(i)) Then Return False
            Next
            Return True
        End Function

        ''' <summary>Prints the pivot as a table: row field values, one column per column value and data field, grand totals.</summary>
        Friend Overrides Sub Render(doc As PlainDocument, row As DataRowView)
            ' Unlike the DevExpress pivot grid, which lays out nested field headers and shows
            ' totals for each outer group, this stub prints one flat table. It has a row per
            ' distinct combination of row-field values, and column headers that join column values
            ' with " | ". Besides these it adds only a grand-total row and, when there are column
            ' fields, a grand-total column per data field.
            Dim view As DataView = PlainDocument.ToDataView(DataSource, DataMember)
            If view Is Nothing Then Return
            Dim all As List(Of DataRowView) = view.Cast(Of DataRowView).ToList()
            Dim rf = Fields.Where(Function(f) AreaIs(f, "RowArea")).OrderBy(Function(f) f.AreaIndex).ToArray()
            Dim cf = Fields.Where(Function(f) AreaIs(f, "ColumnArea")).OrderBy(Function(f) f.AreaIndex).ToArray()
            Dim df = Fields.Where(Function(f) AreaIs(f, "DataArea")).OrderBy(Function(f) f.AreaIndex).ToArray()
            Dim caption = Function(f As XRPivotGridField) If(String.IsNullOrEmpty(f.Caption), f.FieldName, f.Caption)
            Dim colKeys = If(cf.Length = 0, New List(Of Object()) From {New Object() {}}, Groups(all, cf))
            Dim headers As New List(Of String)(rf.Select(caption))
            For Each ck In colKeys
                For Each f In df
                    headers.Add(If(ck.Length = 0, caption(f), KeyText(ck) & " " & caption(f)))
                Next
            Next
            If cf.Length > 0 Then headers.AddRange(df.Select(Function(f) "Total " & caption(f)))
            Dim t As PlainBlock = doc.AddTable(headers)
            t.RowHeaders = rf.Length
            Dim addRow = Sub(rk As Object(), label As Object(), rows As List(Of DataRowView))
                             Dim cells As New List(Of Object)(label)
                             For Each ck In colKeys
                                 Dim sub1 = If(ck.Length = 0, rows, rows.Where(Function(r) Matches(r, cf, ck)).ToList())
                                 For Each f In df
                                     cells.Add(Cell(f, sub1, rf, rk, cf, ck))
                                 Next
                             Next
                             If cf.Length > 0 Then
                                 For Each f In df
                                     cells.Add(Cell(f, rows, rf, rk, cf, New Object() {}))
                                 Next
                             End If
                             t.Rows.Add(cells.ToArray())
                         End Sub
            If rf.Length > 0 Then
                For Each rk In Groups(all, rf)
                    addRow(rk, rk, all.Where(Function(r) Matches(r, rf, rk)).ToList())
                Next
            End If
            Dim totalLabel As Object() = rf.Select(Function(f, i) CObj(If(i = 0, "Total general", ""))).ToArray()
            addRow(New Object() {}, totalLabel, all)
        End Sub
    End Class

End Namespace
