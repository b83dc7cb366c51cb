' Plain stand-in for DevExpress (DevExpress.Data.PivotGrid): pivot summary kinds, not the vendor's product.
Namespace DevExpress.Data.PivotGrid
    Public Enum PivotSummaryType
        Sum = 0
        Count = 1
        Min = 2
        Max = 3
        Average = 4
        Custom = 5
    End Enum
End Namespace
