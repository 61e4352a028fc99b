''' <summary>
''' Shows the messages of a field-to-message dictionary, one a line, all of them.
''' </summary>
Public Class MessagePresenter
    Sub New(messages As Dictionary(Of String, String))
        InitializeComponent()
        lblMessages.Text = String.Join(vbNewLine, messages.Values)
        ' The dialog grows with the lines (the label and the button are anchored to its bottom).
        Height += Math.Max(0, TextRenderer.MeasureText(lblMessages.Text, lblMessages.Font, New Size(lblMessages.Width, 0), TextFormatFlags.WordBreak).Height - lblMessages.Height)
    End Sub
End Class
