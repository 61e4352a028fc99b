' Checks a 1099-Q return and returns field name to message. The format checks come first. When any
' of them fails, the method returns early, so the sum rule and the box 5 rule run only on
' well-formed amounts.
Namespace Global.LanraNix.TaxSoftware.ViewModel
    ''' <summary>
    ''' The checks of a 1099-Q return before it is saved, field to message.
    ''' </summary>
    Public Class Validator1099Q
        Public Function Valid(vm As IrsForm1099Qvm) As Dictionary(Of String, String)
            Dim errors As New Dictionary(Of String, String)
            For Each amount In {("AmtGrossDistribution", vm.AmtGrossDistribution, "Box 1 gross distribution"), ("AmtBasis", vm.AmtBasis, "Box 3 basis"),
                                ("AmtFair", vm.AmtFair, "The fair market value")}
                If Not ValidationList.IsAmount(amount.Item2, False) Then
                    errors(amount.Item1) = amount.Item3 & ": enter an amount in dollars and cents, at most 9,999,999,999.99."
                End If
            Next
            ' Earnings is the only amount allowed to be negative.
            If Not ValidationList.IsAmount(vm.AmtEarnings, True) Then
                errors("AmtEarnings") = "Box 2 earnings: enter an amount in dollars and cents (a loss with a minus sign)."
            End If
            ' Returning here also skips the box 5 check, so a box 5 conflict shows only once the
            ' amounts are right.
            If errors.Count > 0 Then Return errors
            If Val(vm.AmtGrossDistribution) = 0 Then
                errors("AmtGrossDistribution") = "Enter the gross distribution (box 1)."
            ElseIf (Not String.IsNullOrEmpty(vm.AmtEarnings) OrElse Not String.IsNullOrEmpty(vm.AmtBasis)) AndAlso
                    CDec(Val(vm.AmtEarnings)) + CDec(Val(vm.AmtBasis)) <> CDec(vm.AmtGrossDistribution) Then
                errors("AmtEarnings") = "The earnings (box 2) and the basis (box 3) must add up to the gross distribution (box 1)."
            End If
            ' At most one of the three boxes may be checked; none checked passes.
            If {vm.IsPrivate, vm.IsState, vm.IsCoverdell}.Count(Function(checked) checked) > 1 Then
                errors("IsPrivate") = "Box 5: check one of private, state and Coverdell ESA."
            End If
            Return errors
        End Function
    End Class
End Namespace
