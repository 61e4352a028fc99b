''' <summary>
''' Tells the user how to correct a printed form, after a void was turned into a correction.
''' </summary>
Public Class CorrectMessage
End Class
