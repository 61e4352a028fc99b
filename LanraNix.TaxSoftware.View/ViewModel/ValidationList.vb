Imports System.Globalization

Namespace Global.LanraNix.TaxSoftware.ViewModel
    ''' <summary>
    ''' The amount boxes' rules: what an amount box holds, how it shows and what it may be.
    ''' </summary>
    Public Class ValidationList
        Private Const MaxAmount As Decimal = 9999999999.99D

        ''' <summary>
        ''' The amount as typed, without thousands separators, dollar signs and spaces.
        ''' </summary>
        Public Shared Function CheckAmtField(text As String) As String
            Return If(text, "").Replace(",", "").Replace("$", "").Trim()
        End Function

        ''' <summary>
        ''' An amount with thousands separators and two decimals; zero shows as 0.00 only where
        ''' showZero, else as an empty box. Text that is no number stays as typed.
        ''' </summary>
        Public Shared Function FormatNumber(text As String, showZero As Boolean) As String
            Dim value As Decimal
            If Not Decimal.TryParse(text, NumberStyles.Number, CultureInfo.InvariantCulture, value) Then Return text
            If value = 0 AndAlso Not showZero Then Return String.Empty
            Return value.ToString("#,##0.00", CultureInfo.InvariantCulture)
        End Function

        ''' <summary>
        ''' True for an empty box or an amount in dollars and cents up to 9,999,999,999.99, negative
        ''' only where allowNegative.
        ''' </summary>
        Public Shared Function IsAmount(text As String, allowNegative As Boolean) As Boolean
            Dim value As Decimal
            If String.IsNullOrEmpty(text) Then Return True
            Return Decimal.TryParse(text, NumberStyles.Number, CultureInfo.InvariantCulture, value) AndAlso
                Math.Abs(value) <= MaxAmount AndAlso Decimal.Round(value, 2) = value AndAlso (allowNegative OrElse value >= 0)
        End Function
    End Class
End Namespace
