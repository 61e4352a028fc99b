' Holds the address of a payer or recipient, read from the address columns that both
' BaseIrsFormVm.PayerSql and RecipientSql select, together with the phone-number holder that
' FilerVm fills from the Phone column.
Namespace Global.LanraNix.TaxSoftware.ViewModel
    ''' <summary>
    ''' A payer's or recipient's address.
    ''' </summary>
    Public Class AddressInfo
        Public AddressLine1 As String
        Public AddressLine2 As String
        Public City As String
        Public StateOrProvince As String
        Public CountryCode As String
        Public PostalCode As String

        ''' <summary>
        ''' The address columns of a payer's or recipient's row.
        ''' </summary>
        Friend Shared Function FromRow(row As DataRow) As AddressInfo
            ' ToString turns a DBNull column into an empty string, so no field is Nothing after
            ' this. A row without one of these six columns throws instead.
            Return New AddressInfo With {.AddressLine1 = row("AddressStreetLine1").ToString, .AddressLine2 = row("AddressStreetLine2").ToString,
                .City = row("AddressCity").ToString, .StateOrProvince = row("AddressStateOrProvince").ToString,
                .CountryCode = row("AddressCountryCode").ToString, .PostalCode = row("AddressPostalCode").ToString}
        End Function
    End Class

    Public Class PhoneNumberVm
        Public Number As String
    End Class
End Namespace
