' Lays out a WinForms user control for entering an IRS 1099-OID form, declaring its labels,
' panels, text boxes and check boxes. It holds a form view model built at field initialization, a
' host view model reference that callers supply through a property, and a public change flag.
Imports LanraNix.Utilities.View.WinForms
Imports LanraNix.TaxSoftware.ViewModel

Partial Public Class IrsForm1099OidUc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Every control is declared WithEvents, so handlers can attach to it with Handles clauses; the
    ''' Public ones are reachable by any caller holding this control, the Friend ones only inside
    ''' this assembly.
    ''' </summary>
    Public WithEvents Label56 As Label
    Public WithEvents txtRecipientAddressCityStateZip As TextBox
    Friend WithEvents Panel9 As Panel
    Friend WithEvents Panel10 As Panel
    Public WithEvents txtFederalNum As TextBox
    Public WithEvents Label33 As Label
    Public WithEvents txtAmtPeriodicInterest As TextBox
    Public WithEvents txtFilerName As TextBox
    Public WithEvents txtFilerAddressLine1 As TextBox
    Public WithEvents txtFilerAddressLine2 As TextBox
    Public WithEvents txtFilerAddressCityStateZip As TextBox
    Public WithEvents txtFilerPhone As TextBox
    Friend WithEvents Panel1 As Panel
    Public WithEvents Label30 As Label
    Public WithEvents Label14 As Label
    Public WithEvents Label27 As Label
    Friend WithEvents Panel2 As Panel
    Public WithEvents Label6 As Label
    Public WithEvents Label16 As Label
    Public WithEvents Label13 As Label
    Friend WithEvents Panel12 As Panel
    Public WithEvents Label24_17 As Label
    Public WithEvents Label20 As Label
    Public WithEvents Label57 As Label
    Public WithEvents txtAmtMaketDiscount As TextBox
    Friend WithEvents chkIsCorrected As CheckBox
    Friend WithEvents chkIsVoid As CheckBox
    Public WithEvents lblInstruction As Label
    Public WithEvents Label15 As Label
    Public WithEvents Label36 As Label
    Public WithEvents Label2 As Label
    Public WithEvents Label3 As Label
    Public WithEvents Label4 As Label
    Public WithEvents Label8 As Label
    Public WithEvents Label17 As Label
    Friend WithEvents Panel11 As Panel
    Public WithEvents txtAmtPenalty As TextBox
    Friend WithEvents Panel15 As Panel
    Public WithEvents Label10 As Label
    Public WithEvents Label11 As Label
    Public WithEvents Label12 As Label
    Public WithEvents txtAmtFederalTax As TextBox
    Public WithEvents txtDescription2 As TextBox
    Public WithEvents lblTaxCount As Label
    Public WithEvents Label45 As Label
    Public WithEvents Label67 As Label
    Public WithEvents Label68 As Label
    Public WithEvents Label37 As Label
    Public WithEvents txtState2 As TextBox
    Public WithEvents txtState1 As TextBox
    Public WithEvents txtStateIDNo2 As TextBox
    Public WithEvents txtStateIDNo1 As TextBox
    Public WithEvents txtStateTaxWithheld1 As TextBox
    Public WithEvents txtStateTaxWithheld2 As TextBox
    Friend WithEvents Panel21 As Panel
    Friend WithEvents Panel13 As Panel
    Friend WithEvents Panel22 As Panel
    Public WithEvents Label5 As Label
    Public WithEvents Label35 As Label
    Public WithEvents Label7 As Label
    Public WithEvents txtYear As TextBox

    ''' <summary>
    ''' Plain pass-through to _currMdiHostVm with no checks, so it stays Nothing until a caller
    ''' assigns it.
    ''' </summary>
    Public Property CurrentMdiHostVm() As MdiHostVm
        Get
            Return _currMdiHostVm
        End Get
        Set(value As MdiHostVm)
            _currMdiHostVm = value
        End Set
    End Property

    Private _currMdiHostVm As MdiHostVm
    Private _currentRecipientVm As RecipientVm
    ''' <summary>
    ''' Public, so any holder of the control can read or set it; the code shown here only ever
    ''' assigns False.
    ''' </summary>
    Public BChange As Boolean = False
    ''' <summary>
    ''' Field initializers run in declaration order before the constructor body, and
    ''' _currentRecipientVm has no initializer, so the view model is handed Nothing here.
    ''' </summary>
    Public Vm As IrsForm1099OidVm = New IrsForm1099OidVm(_currentRecipientVm)

     ''' <summary>
     ''' Runs InitializeComponent first and only then sets BChange to False, so the flag reads False
     ''' when construction ends whatever happened during InitializeComponent.
     ''' </summary>
     Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        BChange = False
    End Sub


End Class
