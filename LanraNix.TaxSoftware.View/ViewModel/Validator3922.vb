' Checks a Form 3922 return and returns field name to message. Each of the three dates must match
' MM/dd/yyyy. The dates that parse are kept by field name, and the order rule runs only when all
' three did. The amounts may not be negative, and the share count must be a positive whole number.
Imports System.Globalization

Namespace Global.LanraNix.TaxSoftware.ViewModel
    ''' <summary>
    ''' The checks of a 3922 return before it is saved, field to message.
    ''' </summary>
    Public Class Validator3922
        Public Function Valid(vm As IrsForm3922Vm) As Dictionary(Of String, String)
            Dim errors As New Dictionary(Of String, String)
            ' Holds only the dates that parsed, so its count shows whether the order rule can run.
            Dim dates As New Dictionary(Of String, Date)
            For Each field In {("Dategranted", vm.Dategranted, "Box 1 date option granted"), ("DateExercised", vm.DateExercised, "Box 2 date option exercised"),
                               ("DateTransferred", vm.DateTransferred, "Box 7 date legal title transferred")}
                Dim value As Date
                If Date.TryParseExact(field.Item2, "MM/dd/yyyy", CultureInfo.InvariantCulture, DateTimeStyles.None, value) Then
                    dates(field.Item1) = value
                Else
                    errors(field.Item1) = field.Item3 & ": enter a date as MM/DD/YYYY."
                End If
            Next
            ' Equal dates pass. Granted 01/15/2020, exercised 01/15/2020 and transferred
            ' 02/01/2020 pass. An exercise date of 01/10/2020 fails, reported under DateExercised.
            If dates.Count = 3 AndAlso Not (dates("Dategranted") <= dates("DateExercised") AndAlso dates("DateExercised") <= dates("DateTransferred")) Then
                errors("DateExercised") = "The option is exercised after it is granted, and the title transferred after that."
            End If
            For Each amount In {("AmtFmvGrant", vm.AmtFmvGrant, "Box 3"), ("AmtFmvExercise", vm.AmtFmvExercise, "Box 4"),
                                ("AmtExercisePrice", vm.AmtExercisePrice, "Box 5"), ("AmtDeterminedOption", vm.AmtDeterminedOption, "Box 8")}
                If Not ValidationList.IsAmount(amount.Item2, False) Then
                    errors(amount.Item1) = amount.Item3 & ": enter an amount in dollars and cents, at most 9,999,999,999.99."
                End If
            Next
            ' Val catches empty and "0". The digit check rejects "1,000", "10.5" and "-3", which
            ' Val alone would read as 1, 10.5 and -3.
            If Val(vm.NumberOfShares) = 0 OrElse Not vm.NumberOfShares.All(AddressOf Char.IsDigit) Then
                errors("NumberOfShares") = "Box 6: enter the number of shares transferred."
            End If
            Return errors
        End Function
    End Class
End Namespace
