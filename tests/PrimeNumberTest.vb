''' <summary>
''' Checks with xUnit that IsPrimeNumber gives -1 for primes and 0 for other inputs, including 0 and
''' 1, up to 99999989.
''' </summary>
Public Class PrimeNumberTest
    <Fact>
    Public Sub IsPrimeNumberReturnsMinusOneForPrimeAndZeroForComposite()
        Assert.Equal(-1, CInt(PrimeNumber.IsPrimeNumber(7)))
        Assert.Equal(0, CInt(PrimeNumber.IsPrimeNumber(91)))
    End Sub

    <Fact>
    Public Sub IsPrimeNumberAtTheEndsOfTheRange()
        Assert.Equal(0, CInt(PrimeNumber.IsPrimeNumber(0)))
        Assert.Equal(0, CInt(PrimeNumber.IsPrimeNumber(1)))
        Assert.Equal(-1, CInt(PrimeNumber.IsPrimeNumber(99999989)))
        ' At 100000000 the test expects an exception instead of an answer, which marks where the
        ' accepted inputs end.
        Assert.Throws(Of IndexOutOfRangeException)(Function() PrimeNumber.IsPrimeNumber(100000000))
    End Sub
End Class
