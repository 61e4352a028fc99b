''' <summary>
''' Step 3 of the e-file account wizard: the account to create, then its outcome.
''' </summary>
Public Class CreateAccountStep3
End Class
