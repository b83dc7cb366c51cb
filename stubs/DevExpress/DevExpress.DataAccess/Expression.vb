' Plain stand-in for DevExpress (DataAccess): not the vendor's product.

Namespace DevExpress.DataAccess

    ''' <summary>An expression text such as "?name" (a parameter reference) with its result type.</summary>
    Public Class Expression
        Public Sub New(expressionString As String)
            Me.New(expressionString, GetType(Object))
        End Sub
        Public Sub New(expressionString As String, resultType As Type)
            Me.ExpressionString = expressionString
            Me.ResultType = resultType
        End Sub
        Public Property ExpressionString As String
        Public Property ResultType As Type
        Public Overrides Function ToString() As String
            Return ExpressionString
        End Function
    End Class

End Namespace
