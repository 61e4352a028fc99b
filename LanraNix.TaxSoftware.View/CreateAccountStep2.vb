''' <summary>
''' Step 2 of the e-file account wizard: name and company.
''' </summary>
Public Class CreateAccountStep2
End Class
