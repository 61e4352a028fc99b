''' <summary>
''' Shows the messages of a field-to-message dictionary, one a line.
''' </summary>
Public Class MessagePresenter
    Sub New(messages As Dictionary(Of String, String))
        InitializeComponent()
        lblMessages.Text = String.Join(vbNewLine, messages.Values)
    End Sub
End Class
