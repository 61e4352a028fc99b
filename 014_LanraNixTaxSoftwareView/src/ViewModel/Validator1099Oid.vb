Namespace Global.LanraNix.TaxSoftware.ViewModel
    ''' <summary>
    ''' The checks of a 1099-OID return before it is saved, field to message.
    ''' </summary>
    Public Class Validator1099Oid
        Public Function Valid(vm As IrsForm1099OidVm) As Dictionary(Of String, String)
            Dim errors As New Dictionary(Of String, String)
            Dim amounts As New Dictionary(Of String, String) From {
                {"AmtOriginalIssue", vm.AmtOriginalIssue}, {"AmtPeriodicInterest", vm.AmtPeriodicInterest}, {"AmtPenalty", vm.AmtPenalty},
                {"AmtFederalTax", vm.AmtFederalTax}, {"AmtMaketDiscount", vm.AmtMaketDiscount}, {"AmtAcquisition", vm.AmtAcquisition},
                {"AmtUsTreasury", vm.AmtUsTreasury}, {"AmtExpenses", vm.AmtExpenses}, {"AmtBondPremium", vm.AmtBondPremium},
                {"AmtExemptOid", vm.AmtExemptOid}, {"StateTaxWithheld1", vm.StateTaxWithheld1}, {"StateTaxWithheld2", vm.StateTaxWithheld2}}
            For Each amount In amounts.Where(Function(a) Not ValidationList.IsAmount(a.Value, False))
                errors(amount.Key) = amount.Key.Replace("Amt", "") & ": enter an amount in dollars and cents, at most 9,999,999,999.99."
            Next
            If errors.Count = 0 AndAlso amounts.Values.All(Function(a) Val(a) = 0) Then
                errors("AmtOriginalIssue") = "Enter at least one amount."
            End If
            For Each line In {(vm.State1, vm.StateIdNo1, vm.StateTaxWithheld1, "State1"), (vm.State2, vm.StateIdNo2, vm.StateTaxWithheld2, "State2")}
                If Not String.IsNullOrEmpty(line.Item1) AndAlso Not (line.Item1.Length = 2 AndAlso line.Item1.All(AddressOf Char.IsLetter)) Then
                    errors(line.Item4) = "Enter the state as its two-letter code."
                ElseIf String.IsNullOrEmpty(line.Item1) AndAlso (Not String.IsNullOrEmpty(line.Item2) OrElse Val(line.Item3) <> 0) Then
                    errors(line.Item4) = "Enter the state of the state identification number and the state tax withheld."
                End If
            Next
            Return errors
        End Function
    End Class
End Namespace
