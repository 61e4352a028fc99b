' Carries one 1099-OID return between its data-entry panel and its row in IrsFormData1099Oid. The
' panel fills the flags and the text fields. On a save, BaseIrsFormVm.UpdateTaxData takes the
' column values from TaxValues, adds the shared columns, and updates the row found by TransId. The
' same table name drives the base class's reads, deletes and printed check.
Namespace Global.LanraNix.TaxSoftware.ViewModel
    ''' <summary>
    ''' A 1099-OID return: original issue discount, with up to two state lines.
    ''' </summary>
    Public Class IrsForm1099OidVm
        Inherits BaseIrsFormVm

        Public IsFatca As Boolean
        Public IsSecondTaxIdNoticed As Boolean
        Public AmtOriginalIssue As String
        Public AmtPeriodicInterest As String
        Public AmtPenalty As String
        Public AmtFederalTax As String
        Public AmtMaketDiscount As String
        Public AmtAcquisition As String
        Public AmtUsTreasury As String
        Public AmtExpenses As String
        Public AmtBondPremium As String
        Public AmtExemptOid As String
        ''' <summary>
        ''' The fields ending in 1 and in 2 are the two state lines, each saved to its own columns.
        ''' Either line may stay empty; its withheld amount then goes in as DBNull.
        ''' </summary>
        Public StateTaxWithheld1 As String
        Public StateTaxWithheld2 As String
        Public Description1 As String
        Public Description2 As String
        Public State1 As String
        Public State2 As String
        Public StateIdNo1 As String
        Public StateIdNo2 As String

        Public ReadOnly StrFolder As String = "Instructions"
        Public ReadOnly F1099OidInstruction As String = "i1099oid.pdf"

        Sub New(recipient As RecipientVm)
            MyBase.New(recipient)
        End Sub

        Public Overrides ReadOnly Property TableName As String
            Get
                Return "IrsFormData1099Oid"
            End Get
        End Property

        ''' <summary>
        ''' Each key is used both as a column name and, with @ in front, as a parameter name, so it
        ''' must match a column of IrsFormData1099Oid. The base class adds AccountNumber, IsVoid and
        ''' IsCorrected after this list.
        ''' </summary>
        Protected Overrides Function TaxValues() As Dictionary(Of String, Object)
            Return New Dictionary(Of String, Object) From {
                {"IsFatca", IsFatca}, {"IsSecondTaxIdNoticed", IsSecondTaxIdNoticed},
                {"AmtOriginalIssue", Amount(AmtOriginalIssue)}, {"AmtPeriodicInterest", Amount(AmtPeriodicInterest)}, {"AmtPenalty", Amount(AmtPenalty)},
                {"AmtFederalTax", Amount(AmtFederalTax)}, {"AmtMaketDiscount", Amount(AmtMaketDiscount)}, {"AmtAcquisition", Amount(AmtAcquisition)},
                {"AmtUsTreasury", Amount(AmtUsTreasury)}, {"AmtExpenses", Amount(AmtExpenses)}, {"AmtBondPremium", Amount(AmtBondPremium)},
                {"AmtExemptOid", Amount(AmtExemptOid)}, {"StateTaxWithheld1", Amount(StateTaxWithheld1)}, {"StateTaxWithheld2", Amount(StateTaxWithheld2)},
                {"Description1", Description1}, {"Description2", Description2}, {"State1", State1}, {"State2", State2},
                {"StateIdNo1", StateIdNo1}, {"StateIdNo2", StateIdNo2}}
        End Function

        ''' <summary>
        ''' Whether this return was printed, as text.
        ''' </summary>
        Public Function IsPrinted1099Oid(form As String) As String
            ' The table name comes from form with its hyphen removed; a return with no row gives
            ' "False".
            Return IsPrinted(form)
        End Function
    End Class
End Namespace
