' Plain stand-in for DevExpress (XtraReports.UI.PivotGrid): not the vendor's product.
' Report pivot fields and the events a report pivot raises while it sums its cells.
Imports DevExpress.Utils
Imports DevExpress.XtraPivotGrid

Namespace DevExpress.XtraReports.UI.PivotGrid

    Public Class XRPivotGridField
        Inherits PivotGridField
        Public Sub New()
        End Sub
        Public Sub New(fieldName As String, area As PivotArea)
            MyBase.New(fieldName, area)
        End Sub
        Public Overrides Function ToString() As String
            Return FieldName
        End Function
    End Class

    Public Class XRPivotGridFieldCollection
        Inherits System.Collections.ObjectModel.Collection(Of XRPivotGridField)
        Public Sub AddRange(items As XRPivotGridField())
            For Each f As XRPivotGridField In items
                Add(f)
            Next
        End Sub
        Default Public Overloads ReadOnly Property Item(name As String) As XRPivotGridField
            Get
                Return Me.FirstOrDefault(Function(f) f.Name = name OrElse f.FieldName = name)
            End Get
        End Property
    End Class

    ''' <summary>What a cell of a report pivot is computed from.</summary>
    Public Class PivotCellBaseEventArgs
        Inherits EventArgs
        Friend Sub New(dataField As XRPivotGridField, rows As List(Of DataRowView), rowFields As XRPivotGridField(), rowValues As Object(), colFields As XRPivotGridField(), colValues As Object())
            Me.DataField = dataField
            _rows = rows
            _rowFields = rowFields
            _rowValues = rowValues
            _colFields = colFields
            _colValues = colValues
        End Sub
        Private ReadOnly _rows As List(Of DataRowView)
        Private ReadOnly _rowFields, _colFields As XRPivotGridField()
        Private ReadOnly _rowValues, _colValues As Object()
        Public ReadOnly Property DataField As XRPivotGridField
        Public Function CreateDrillDownDataSource() As PivotDrillDownDataSource
            Return New PivotDrillDownDataSource(_rows)
        End Function
        Public Function GetRowFields() As XRPivotGridField()
            Return _rowFields.Take(_rowValues.Length).ToArray()
        End Function
        Public Function GetColumnFields() As XRPivotGridField()
            Return _colFields.Take(_colValues.Length).ToArray()
        End Function
        Public Function GetFieldValue(field As XRPivotGridField) As Object
            Dim i As Integer = Array.IndexOf(_rowFields, field)
            If i >= 0 AndAlso i < _rowValues.Length Then Return _rowValues(i)
            i = Array.IndexOf(_colFields, field)
            If i >= 0 AndAlso i < _colValues.Length Then Return _colValues(i)
            Return Nothing
        End Function
        Public ReadOnly Property RowField As XRPivotGridField
            Get
                Return If(_rowValues.Length > 0, _rowFields(_rowValues.Length - 1), Nothing)
            End Get
        End Property
        Public ReadOnly Property ColumnField As XRPivotGridField
            Get
                Return If(_colValues.Length > 0, _colFields(_colValues.Length - 1), Nothing)
            End Get
        End Property
    End Class

    Public Class PivotGridCustomSummaryEventArgs
        Inherits PivotCellBaseEventArgs
        Friend Sub New(dataField As XRPivotGridField, rows As List(Of DataRowView), rowFields As XRPivotGridField(), rowValues As Object(), colFields As XRPivotGridField(), colValues As Object(), value As Object)
            MyBase.New(dataField, rows, rowFields, rowValues, colFields, colValues)
            CustomValue = value
        End Sub
        Public Property CustomValue As Object
        Public ReadOnly Property FieldName As String
            Get
                Return DataField.FieldName
            End Get
        End Property
    End Class

    Public Class PivotCellValueEventArgs
        Inherits PivotCellBaseEventArgs
        Friend Sub New(dataField As XRPivotGridField, rows As List(Of DataRowView), rowFields As XRPivotGridField(), rowValues As Object(), colFields As XRPivotGridField(), colValues As Object(), value As Object)
            MyBase.New(dataField, rows, rowFields, rowValues, colFields, colValues)
            Me.Value = value
        End Sub
        Public Property Value As Object
    End Class

    Public Class CustomExportCellEventArgs
        Inherits EventArgs
        Friend Sub New(dataField As XRPivotGridField, value As Object, text As String)
            Me.DataField = dataField
            Me.Value = value
            Me.Text = text
        End Sub
        Public ReadOnly Property DataField As XRPivotGridField
        Public ReadOnly Property Value As Object
        Public Property Text As String
        Public ReadOnly Property Appearance As New AppearanceObject()
    End Class

    Public Delegate Sub PivotGridCustomSummaryEventHandler(sender As Object, e As PivotGridCustomSummaryEventArgs)
    Public Delegate Sub PivotCellValueEventHandler(sender As Object, e As PivotCellValueEventArgs)
    Public Delegate Sub CustomExportCellEventHandler(sender As Object, e As CustomExportCellEventArgs)

End Namespace
