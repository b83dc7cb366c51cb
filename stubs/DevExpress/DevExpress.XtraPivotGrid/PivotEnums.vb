' Plain stand-in for DevExpress (DevExpress.XtraPivotGrid): sort and grouping kinds, not the vendor's product.
Namespace DevExpress.XtraPivotGrid
    Public Enum PivotSortOrder
        Ascending = 0
        Descending = 1
    End Enum

    Public Enum PivotGroupInterval
        [Default] = 0
        [Date] = 1
        DateYear = 2
        DateQuarter = 3
        DateMonth = 4
    End Enum
End Namespace
