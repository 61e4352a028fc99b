' Designer half of a user control that disposes the designer's component container before the base
' control, and declares two panels plus private state: host and recipient view models, three
' integers and two flags.
Imports LanraNix.TaxSoftware.ViewModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class IrsForm1099Quc
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components is Nothing when the designer created none, so the check avoids a null
            ' call.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so base disposal happens even if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel22 As Panel
    Friend WithEvents pnDivider As Panel

    Private _currMdiHostVm As MdiHostVm
    Private _currentRecipientVm As RecipientVm
    Private _readyFillNum As Integer
    Private _fillNum As Integer
    Private _payerId As Integer
    Private _dataListRaiseCollectData As Boolean
    Private _dataListRaiseCollectDataReadyForFiling As Boolean
End Class
