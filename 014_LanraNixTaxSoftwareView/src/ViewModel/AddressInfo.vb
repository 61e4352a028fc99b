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
    End Class

    Public Class PhoneNumberVm
        Public Number As String
    End Class
End Namespace
