' Tests primality by rebuilding a sieve of Eratosthenes over 0 to LimitCount-1 on each call and
' reading the entry at the given number.
Imports Oracle.DataAccess.Types

Public Class PrimeNumber
    Const LimitCount As Integer = 100000000

    Public Shared Function IsPrimeNumber(ByVal checkNumber As OracleDecimal) As OracleDecimal
        Dim sieve(0) As Boolean

        theSieveOfEratosthenes(sieve)

        ' The sieve marks non-primes True, so negating it means prime.
        Dim result As Boolean = Not sieve(CInt(checkNumber))

        ' CInt(True) is -1 in VB, so a prime gives -1 and a composite gives 0.
        Return CInt(result)
    End Function

    Private Shared Sub theSieveOfEratosthenes(ByRef sieve() As Boolean)
        ' エラトステネスの篩によって、0～LimitCount-1の数が素数かどうかを調べる。

        ReDim sieve(LimitCount - 1)
        sieve(0) = True
        sieve(1) = True
        For i = 2 To LimitCount - 1
            If Not sieve(i) Then
                Dim j As Integer
                For j = i * 2 To LimitCount - 1 Step i
                    sieve(j) = True
                Next
            End If
        Next
    End Sub

End Class
