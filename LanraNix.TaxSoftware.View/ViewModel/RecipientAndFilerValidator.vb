Imports System.Text.RegularExpressions

Namespace Global.LanraNix.TaxSoftware.ViewModel
    ''' <summary>
    ''' Checks entered values. Each check adds its failures to Errors, field to message, and
    ''' returns Errors, so it holds every failure found so far.
    ''' </summary>
    Public Class RecipientAndFilerValidator
        Public ReadOnly Errors As New Dictionary(Of String, String)

        Public Function EmailValid(email As String) As Dictionary(Of String, String)
            If Not Regex.IsMatch(If(email, ""), "^[^@\s]+@[a-zA-Z0-9-]+\.[a-zA-Z0-9-.]+$") Then
                Errors("Email") = "Please enter a valid e-mail address."
            End If
            Return Errors
        End Function

        ''' <summary>
        ''' At least 8 characters, with a letter and a digit.
        ''' </summary>
        Public Function PasswordValid(password As String) As Dictionary(Of String, String)
            If Not Regex.IsMatch(If(password, ""), "^(?=.*[A-Za-z])(?=.*\d).{8,}$") Then
                Errors("Password") = "The password needs at least 8 characters, with a letter and a digit."
            End If
            Return Errors
        End Function
    End Class
End Namespace
