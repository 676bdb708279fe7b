' Stand-in for OracleDecimal of Oracle.DataAccess.dll, the Oracle provider that Oracle Database's
' .NET stored functions use and that can't be had here: it holds the number, with only the
' conversions that PrimeNumber uses.
Namespace Global.Oracle.DataAccess.Types
    Public Structure OracleDecimal
        Private value As Decimal

        Public Shared Widening Operator CType(ByVal value As Integer) As OracleDecimal
            Dim result As OracleDecimal
            result.value = value
            Return result
        End Operator

        Public Shared Narrowing Operator CType(ByVal value As OracleDecimal) As Integer
            Return CInt(value.value)
        End Operator
    End Structure
End Namespace
