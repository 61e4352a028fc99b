Imports LanraNix.TaxSoftware.ViewModel

''' <summary>
''' The e-file login dialog, opened for e-filing ("ElectronicFiling") or for exporting the payer
''' list ("ExportPayerList").
''' </summary>
Public Class LoginIn
    Private ReadOnly _mdiHostVm As MdiHostVm
    Private ReadOnly _mdiHost As MdiHost
    Private ReadOnly _purpose As String

    Sub New(currentMdiHostVm As MdiHostVm, host As MdiHost, purpose As String)
        InitializeComponent()
        _mdiHostVm = currentMdiHostVm
        _mdiHost = host
        _purpose = purpose
    End Sub
End Class
