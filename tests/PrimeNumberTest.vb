Public Class PrimeNumberTest
    <Fact>
    Public Sub IsPrimeNumberReturnsMinusOneForPrimeAndZeroForComposite()
        Assert.Equal(-1, CInt(PrimeNumber.IsPrimeNumber(7)))
        Assert.Equal(0, CInt(PrimeNumber.IsPrimeNumber(91)))
    End Sub
End Class
