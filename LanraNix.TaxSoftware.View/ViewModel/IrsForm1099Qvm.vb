' Carries one 1099-Q return between its data-entry panel and its row in IrsFormData1099Q. The
' panel sets the code, the flags and the amounts. BaseIrsFormVm.UpdateTaxData saves the values
' from TaxValues to the row found by TransId, and RetrieveTaxData reads them back.
Namespace Global.LanraNix.TaxSoftware.ViewModel
    ''' <summary>
    ''' A 1099-Q return: payments from qualified education programs.
    ''' </summary>
    Public Class IrsForm1099Qvm
        Inherits BaseIrsFormVm

        ''' <summary>
        ''' Saved as given. TaxValues does not check it against DistrCodeList.
        ''' </summary>
        Public DistributionCode As String
        Public IsTrustee As Boolean
        Public IsPrivate As Boolean
        Public IsState As Boolean
        Public IsCoverdell As Boolean
        Public IsBeneficiary As Boolean
        Public AmtGrossDistribution As String
        Public AmtEarnings As String
        Public AmtBasis As String
        Public AmtFair As String

        ''' <summary>
        ''' What each distribution code (1 to 6) stands for; entry 0 is no code.
        ''' </summary>
        Public ReadOnly DistrCodeList As String() = {"", "Distributions", "Excess contributions plus earnings taxable in 2022",
            "Excess contributions plus earnings taxable in 2021", "Disability", "Death", "Prohibited transaction"}

        Public ReadOnly StrFolder As String = "Instructions"
        Public ReadOnly F1099QInstruction As String = "i1099q.pdf"

        Sub New(recipient As RecipientVm)
            MyBase.New(recipient)
        End Sub

        Public Overrides ReadOnly Property TableName As String
            Get
                Return "IrsFormData1099Q"
            End Get
        End Property

        ''' <summary>
        ''' Flags go in as Booleans and amounts through Amount. For example, "250.00" becomes the
        ''' Decimal 250.00, and an empty box becomes DBNull.
        ''' </summary>
        Protected Overrides Function TaxValues() As Dictionary(Of String, Object)
            Return New Dictionary(Of String, Object) From {
                {"DistributionCode", DistributionCode}, {"IsTrustee", IsTrustee}, {"IsPrivate", IsPrivate}, {"IsState", IsState},
                {"IsCoverdell", IsCoverdell}, {"IsBeneficiary", IsBeneficiary}, {"AmtGrossDistribution", Amount(AmtGrossDistribution)},
                {"AmtEarnings", Amount(AmtEarnings)}, {"AmtBasis", Amount(AmtBasis)}, {"AmtFair", Amount(AmtFair)}}
        End Function

        ''' <summary>
        ''' Whether this return was printed, as text.
        ''' </summary>
        Public Function IsPrinted1099Q(form As String) As String
            ' The table name comes from form with its hyphen removed; a return with no row gives
            ' "False".
            Return IsPrinted(form)
        End Function
    End Class
End Namespace
