Imports RationalExceptions
Imports Xunit

Public Class RationalTests

    <Theory>
    <InlineData(6, 4, 3, 2)>
    <InlineData(-6, 4, -3, 2)>
    <InlineData(6, -4, -3, 2)>
    <InlineData(-6, -4, 3, 2)>
    <InlineData(0, 5, 0, 1)>
    Public Sub ReducesToLowestTermsWithTheSignOnTheNumerator(ByVal num As Integer, ByVal denom As Integer, ByVal expectedNum As Integer, ByVal expectedDenom As Integer)
        ' The sign ends up on the numerator whichever input carried it: 6/-4 becomes -3/2, -6/-4
        ' becomes 3/2, and zero over five becomes 0/1.
        Dim r As New Rational(num, denom)
        Assert.Equal({expectedNum, expectedDenom}, {r.num, r.denom})
    End Sub

    <Fact>
    Public Sub ZeroOverZeroRaisesDivideByZeroError()
        Dim r As New Rational()
        ' Assert.Throws matches the exact type, so the error must be a plain Exception, and only
        ' the start of its message is checked.
        Dim ex As Exception = Assert.Throws(Of Exception)(Sub() r.SetRational(0, 0))
        Assert.StartsWith("Divide by Zero Error", ex.Message)
    End Sub

    <Fact>
    Public Sub IntegerOverflowRaisesOverflowException()
        Dim big As New Rational(100000, 1)
        Dim r As New Rational()
        ' 100000 × 100000 = 10,000,000,000, which is beyond Integer's maximum of 2,147,483,647.
        Assert.Throws(Of OverflowException)(Sub() r.MulRational(big, big))
    End Sub

End Class
