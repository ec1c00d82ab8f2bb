' Checks that Calculator.Evaluate accepts an expression in X and puts 2·3+1 = 7 in total.
Imports WindowsApplication4

Public Class EvaluateTests

    <Fact>
    Public Sub EvaluatesAnExpressionInX()
        Dim total As Double
        Assert.True(Calculator.Evaluate("2*X+1", total, 0, Nothing, Nothing, 3))
        Assert.Equal(7.0, total, 6)
    End Sub

End Class
