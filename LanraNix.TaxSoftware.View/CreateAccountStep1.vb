''' <summary>
''' Step 1 of the e-file account wizard: e-mail and password.
''' </summary>
Public Class CreateAccountStep1
End Class
