' Plays Oracle Database's part, which calls the stored function from SQL: hands each number
' on the command line to PrimeNumber.IsPrimeNumber and prints it with what comes back.
Module Program
    Sub Main(ByVal args() As String)
        For Each arg In args
            Console.WriteLine(arg & " " & CInt(PrimeNumber.IsPrimeNumber(CInt(arg))))
        Next
    End Sub
End Module
