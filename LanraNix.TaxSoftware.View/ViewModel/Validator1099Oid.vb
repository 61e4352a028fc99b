' Checks a 1099-OID return and returns a dictionary of field name to message. Twelve amount fields
' sit in one array of tuples. That array drives both the format check of each box and the rule
' that at least one amount is nonzero. Both state-tax-withheld amounts are in it, so they count
' toward that rule. The two state lines are then checked as (state, state id number, tax withheld,
' key) tuples.
Namespace Global.LanraNix.TaxSoftware.ViewModel
    ''' <summary>
    ''' The checks of a 1099-OID return before it is saved, field to message.
    ''' </summary>
    Public Class Validator1099Oid
        Public Function Valid(vm As IrsForm1099OidVm) As Dictionary(Of String, String)
            Dim errors As New Dictionary(Of String, String)
            ' Item1 is the error key, Item2 the entered text and Item3 the label that opens the
            ' message. A new amount box needs one tuple here to take part in both checks.
            Dim amounts = {("AmtOriginalIssue", vm.AmtOriginalIssue, "Box 1 original issue discount"), ("AmtPeriodicInterest", vm.AmtPeriodicInterest, "Box 2 other periodic interest"),
                ("AmtPenalty", vm.AmtPenalty, "Box 3 early withdrawal penalty"), ("AmtFederalTax", vm.AmtFederalTax, "Box 4 federal income tax withheld"),
                ("AmtMaketDiscount", vm.AmtMaketDiscount, "Box 5 market discount"), ("AmtAcquisition", vm.AmtAcquisition, "Box 6 acquisition premium"),
                ("AmtUsTreasury", vm.AmtUsTreasury, "Box 8 original issue discount on U.S. Treasury obligations"), ("AmtExpenses", vm.AmtExpenses, "Box 9 investment expenses"),
                ("AmtBondPremium", vm.AmtBondPremium, "Box 10 bond premium"), ("AmtExemptOid", vm.AmtExemptOid, "Box 11 tax-exempt OID"),
                ("StateTaxWithheld1", vm.StateTaxWithheld1, "Box 14 state tax withheld, first line"), ("StateTaxWithheld2", vm.StateTaxWithheld2, "Box 14 state tax withheld, second line")}
            For Each amount In amounts.Where(Function(a) Not ValidationList.IsAmount(a.Item2, False))
                errors(amount.Item1) = amount.Item3 & ": enter an amount in dollars and cents, at most 9,999,999,999.99."
            Next
            ' This runs only when every amount is well formed. All twelve empty or zero is then
            ' reported once, under the box 1 key.
            If errors.Count = 0 AndAlso amounts.All(Function(a) Val(a.Item2) = 0) Then
                errors("AmtOriginalIssue") = "Enter at least one amount."
            End If
            For Each line In {(vm.State1, vm.StateIdNo1, vm.StateTaxWithheld1, "State1"), (vm.State2, vm.StateIdNo2, vm.StateTaxWithheld2, "State2")}
                ' A filled state must be exactly two letters: "CA" passes, while "Cal" and "C1"
                ' fail.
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
