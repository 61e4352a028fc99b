Imports System.Reflection

''' <summary>
''' Closes every modal dialog that opens while it runs (the message boxes, MessagePresenter,
''' LoginIn) and keeps what each one said: its caption, and its text for a message box. Answer,
''' when set, may first fill a dialog and click one of its buttons.
''' </summary>
Public Class Dialogs
    Implements IDisposable

    Public ReadOnly Seen As New List(Of String)
    Public Answer As Action(Of Form)
    Private ReadOnly _timer As New Timer With {.Interval = 100}
    Private ReadOnly _keep As Form()

    Sub New(ParamArray keepOpen As Form())
        _keep = keepOpen
        AddHandler _timer.Tick, AddressOf CloseDialogs
        _timer.Start()
    End Sub

    Private Sub CloseDialogs(sender As Object, e As EventArgs)
        For Each dialog As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal AndAlso Not _keep.Contains(f)).ToList()
            Dim text As FieldInfo = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            Seen.Add(dialog.Text & ": " & If(text?.GetValue(dialog), dialog.GetType().Name))
            Answer?.Invoke(dialog)
            If dialog.Visible AndAlso dialog.DialogResult = DialogResult.None Then dialog.Close()
        Next
    End Sub

    ''' <summary>
    ''' Clicks the dialog's button that reads text.
    ''' </summary>
    Public Shared Sub Press(dialog As Form, text As String)
        dialog.Controls.OfType(Of Button)().Single(Function(b) b.Text = text).PerformClick()
    End Sub

    ''' <summary>
    ''' Raises a control's event as a user's action would (OnClick, OnKeyPress ...).
    ''' </summary>
    Public Shared Sub Raise(control As Control, onEvent As String, e As EventArgs)
        control.GetType().GetMethod(onEvent, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(control, {e})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _timer.Dispose()
    End Sub
End Class
