' Checks a 1099-LTC return and returns a new dictionary of field name to message, empty when the
' return passes. Amounts go through ValidationList.IsAmount with negatives refused, the insured's
' TIN through ValidationTaxId.IsValidTaxId, and the certified date through an exact MM/dd/yyyy
' parse. Each message uses its own key, so no check overwrites another.
Imports System.Globalization
Imports LanraNix.Utilities

Namespace Global.LanraNix.TaxSoftware.ViewModel
    ''' <summary>
    ''' The checks of a 1099-LTC return before it is saved, field to message.
    ''' </summary>
    Public Class Validator1099Ltc
        Public Function Valid(vm As IrsForm1099LtcVm) As Dictionary(Of String, String)
            Dim errors As New Dictionary(Of String, String)
            If Not ValidationList.IsAmount(vm.AmtGrossBenefits, False) Then
                errors("AmtGrossBenefits") = "Box 1: enter the gross benefits in dollars and cents, at most 9,999,999,999.99."
            End If
            If Not ValidationList.IsAmount(vm.AmtDeathBenefits, False) Then
                errors("AmtDeathBenefits") = "Box 2: enter the accelerated death benefits in dollars and cents, at most 9,999,999,999.99."
            End If
            ' This runs only when both amounts are well formed, so Val can read them as numbers.
            ' An empty box reads as 0, so box 1 "" with box 2 "0.00" fails here under the box 1
            ' key.
            If errors.Count = 0 AndAlso Val(vm.AmtGrossBenefits) = 0 AndAlso Val(vm.AmtDeathBenefits) = 0 Then
                errors("AmtGrossBenefits") = "Enter the gross benefits paid (box 1) or the accelerated death benefits paid (box 2)."
            End If
            ' Both boxes checked is an error; neither checked passes.
            If vm.IsPerDiem AndAlso vm.IsReimbursed Then
                errors("IsPerDiem") = "Box 3: check per diem or reimbursed amount, not both."
            End If
            ' As with box 3, the two boxes exclude each other, and leaving both unchecked is
            ' allowed.
            If vm.IsChronically AndAlso vm.IsTerminally Then
                errors("IsChronically") = "Box 5: check chronically ill or terminally ill, not both."
            End If
            If Not ValidationTaxId.IsValidTaxId(vm.InsuredTaxId, True, False) Then
                errors("InsuredTaxId") = "Enter the insured's valid social security number."
            End If
            If String.IsNullOrWhiteSpace(vm.InsuredName1) Then
                errors("InsuredName1") = "Enter the insured's name."
            End If
            Dim certified As Date
            ' An empty date is allowed. A filled date must match the exact pattern, so
            ' "2020-03-05" fails.
            If Not String.IsNullOrEmpty(vm.DateCertified) AndAlso Not Date.TryParseExact(vm.DateCertified, "MM/dd/yyyy", CultureInfo.InvariantCulture, DateTimeStyles.None, certified) Then
                errors("DateCertified") = "Enter the date certified as MM/DD/YYYY."
            End If
            Return errors
        End Function
    End Class
End Namespace
