' Carries one 1099-LTC return between its data-entry panel and its row in IrsFormData1099Ltc. The
' panel fills the public fields as text and flags. BaseIrsFormVm.UpdateTaxData calls TaxValues to
' turn them into column values, adds the account number and the void and corrected flags, and
' writes them to the row whose ClientId is TransId. RetrieveTaxData reads the row back as stored.
Imports System.Globalization

Namespace Global.LanraNix.TaxSoftware.ViewModel
    ''' <summary>
    ''' A 1099-LTC return: long-term care and accelerated death benefits, and the insured.
    ''' </summary>
    Public Class IrsForm1099LtcVm
        Inherits BaseIrsFormVm

        Public IsQualifiedContract As Boolean
        Public IsPerDiem As Boolean
        Public IsReimbursed As Boolean
        Public IsChronically As Boolean
        Public IsTerminally As Boolean
        ''' <summary>
        ''' Amounts stay as typed until a save, when Amount turns an empty box into DBNull and
        ''' anything else into a Decimal; text that is not a number makes the save throw.
        ''' </summary>
        Public AmtGrossBenefits As String
        Public AmtDeathBenefits As String
        Public InsuredTaxId As String
        Public InsuredName1 As String
        Public InsuredAddress1 As String
        Public InsuredCity As String
        Public InsuredState As String
        Public InsuredProvince As String
        Public InsuredZip As String
        Public InsuredPostal As String
        ''' <summary>
        ''' MM/DD/YYYY, or empty.
        ''' </summary>
        Public DateCertified As String

        ''' <summary>
        ''' The folder of the instruction files, in the program's folder, and the form's file.
        ''' </summary>
        Public ReadOnly StrFolder As String = "Instructions"
        Public ReadOnly F1099LtcInstruction As String = "i1099ltc.pdf"

        Sub New(recipient As RecipientVm)
            MyBase.New(recipient)
        End Sub

        Public Overrides ReadOnly Property TableName As String = "IrsFormData1099Ltc"

        ''' <summary>
        ''' The date is parsed with the exact MM/dd/yyyy pattern and the invariant culture, then
        ''' stored as yyyy-MM-dd text. Any other shape throws FormatException, so UpdateTaxData
        ''' stops before its UPDATE.
        ''' </summary>
        Protected Overrides Function TaxValues() As Dictionary(Of String, Object)
            Return New Dictionary(Of String, Object) From {
                {"IsQualifiedContract", IsQualifiedContract}, {"IsPerDiem", IsPerDiem}, {"IsReimbursed", IsReimbursed},
                {"IsChronically", IsChronically}, {"IsTerminally", IsTerminally},
                {"AmtGrossBenefits", Amount(AmtGrossBenefits)}, {"AmtDeathBenefits", Amount(AmtDeathBenefits)},
                {"InsuredTaxId", InsuredTaxId}, {"InsuredName1", InsuredName1}, {"InsuredAddress1", InsuredAddress1},
                {"InsuredCity", InsuredCity}, {"InsuredState", InsuredState}, {"InsuredProvince", InsuredProvince},
                {"InsuredZip", InsuredZip}, {"InsuredPostal", InsuredPostal},
                {"DateCertified", If(String.IsNullOrEmpty(DateCertified), DBNull.Value,
                    CObj(Date.ParseExact(DateCertified, "MM/dd/yyyy", CultureInfo.InvariantCulture).ToString("yyyy-MM-dd")))}}
        End Function

        ''' <summary>
        ''' Whether this return was printed, as text.
        ''' </summary>
        Public Function IsPrinted1099Ltc(form As String) As String
            ' IsPrinted drops the hyphen from form to name the table, so "1099-LTC" reads
            ' IrsFormData1099LTC. An unknown ClientId gives "False".
            Return IsPrinted(form)
        End Function
    End Class
End Namespace
