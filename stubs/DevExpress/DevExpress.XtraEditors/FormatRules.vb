' Plain stand-in for DevExpress (DevExpress.XtraEditors): conditional format rules kept for grids and pivots, not the vendor's product.
Imports System.Drawing
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors

    Public Enum FormatCondition
        None = 0
        Equal = 1
        NotEqual = 2
        Between = 3
        NotBetween = 4
        Less = 5
        Greater = 6
        GreaterOrEqual = 7
        LessOrEqual = 8
        Expression = 9
    End Enum

    Public Enum FormatConditionValueType
        Automatic = 0
        Number = 1
        Percent = 2
    End Enum

    Public Enum FormatConditionComparisonType
        GreaterOrEqual = 0
        Greater = 1
    End Enum

    Public Class FormatRuleAppearance
        Inherits AppearanceObject
    End Class

    Public MustInherit Class FormatConditionRuleBase
        Public Property AllowAnimation As DefaultBoolean
    End Class

    Public MustInherit Class FormatConditionRuleAppearanceBase
        Inherits FormatConditionRuleBase
        Public ReadOnly Property Appearance As New FormatRuleAppearance()
        Public Property PredefinedName As String
    End Class

    Public Class FormatConditionRuleExpression
        Inherits FormatConditionRuleAppearanceBase
        Public Property Expression As String = ""
    End Class

    ''' <summary>
    ''' This stub stores only Condition and Expression, with no Value1 or Value2, so Between-style
    ''' conditions have no bounds to compare, unlike DevExpress's rule.
    ''' </summary>
    Public Class FormatConditionRuleValue
        Inherits FormatConditionRuleAppearanceBase
        Public Property Condition As FormatCondition
        Public Property Expression As String = ""
    End Class

    ''' <summary>
    ''' This stub keeps only Rank, with no TopBottom or RankType setting like DevExpress's rule has.
    ''' </summary>
    Public Class FormatConditionRuleTopBottom
        Inherits FormatConditionRuleAppearanceBase
        Public Property Rank As Decimal = 10
    End Class

    Public Class FormatConditionIconSetIcon
        Public Property PredefinedName As String
        Public Property Icon As Image
        Public Property Value As Decimal
        Public Property ValueComparison As FormatConditionComparisonType
    End Class

    Public Class FormatConditionIconSet
        Public Property CategoryName As String
        Public Property Name As String
        Public Property ValueType As FormatConditionValueType
        Public ReadOnly Property Icons As New List(Of FormatConditionIconSetIcon)
    End Class

    Public Class FormatConditionRuleIconSet
        Inherits FormatConditionRuleBase
        Public Property IconSet As FormatConditionIconSet
    End Class

End Namespace
