' This control moves one 1099-LTC record between its form controls and the view model Vm.
' SetNewViewModel prepares a blank form for a chosen payer and recipient, and SetViewModel reloads
' a stored transaction. Save copies the controls into Vm, validates them and then persists them.
' BChange works as a dirty flag: every load, a successful save and Delete clear it, and Changes
' reports it. Save writes the _payerId kept by the last load call into Vm.CurrFilerId.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Imports LanraNix.Utilities.View.WinForms

Partial Public Class IrsForm1099LtcUc
    Inherits System.Windows.Forms.UserControl

    Public WithEvents Label41 As Label
    Public WithEvents txtRecipientAddressLine1 As TextBox
    Public WithEvents txtRecipientAddressLine2 As TextBox
    Public WithEvents Label56 As Label
    Public WithEvents txtRecipientAddressCityStateZip As TextBox
    Public WithEvents txtCompanyName As TextBox
    Public WithEvents txtRecipientNameSuffix As TextBox
    Public WithEvents Label18 As Label
    Public WithEvents txtRecipientNameFirst As TextBox
    Public WithEvents txtRecipientNameLast As TextBox
    Public WithEvents txtRecipientNameMiddleInitial As TextBox
    Public WithEvents txtInsuredAddress1 As TextBox
    Public WithEvents Label24 As Label
    Public WithEvents txtInsuredCity As TextBox
    Public WithEvents Label7 As Label
    Public WithEvents Label11 As Label
    Public WithEvents Label20 As Label
    Public WithEvents txtInsuredZip As TextBox
    Public WithEvents Label21 As Label
    Public WithEvents Label13 As Label
    Public WithEvents chkIsQualifiedContract As CheckBox
    Public WithEvents Label12 As Label
    Public WithEvents Label17 As Label
    Public WithEvents txtYear As TextBox
    Public WithEvents Label26 As Label
    Public WithEvents Label35 As Label
    Public WithEvents Label37 As Label
    Public WithEvents txtInsuredProvince As TextBox
    Public WithEvents cboInsuredState As ComboBox

    Public Property CurrentMdiHostVm() As MdiHostVm
        Get
            Return _currMdiHostVm
        End Get
        Set(ByVal value As MdiHostVm)
            _currMdiHostVm = value
        End Set
    End Property

    Public Sub New()
        InitializeComponent()
        BChange = False
    End Sub

    ''' <summary>
    ''' Assumes the parent form is a DataList, because myparent is used without a check. Vm.Delete
    ''' runs before CollectingRecipients so that the host's recipient list is rebuilt after the
    ''' removal. Afterwards the form is cleared and both this control and the host's save button are
    ''' disabled.
    ''' </summary>
    Public Sub Delete()
        Dim myparent As DataList = TryCast(Me.ParentForm, DataList)
        Vm.Delete()
        myparent.CollectingRecipients()
        ResetTaxData()
        ResetPayerAndRecipientData()

        BChange = False
        myparent.IrsForm1099LtcUc1.Enabled = False
        myparent.btnSave.Enabled = False
        Enabled = False
        BChange = False

    End Sub
    ''' <summary>
    ''' Reports the dirty flag unchanged.
    ''' </summary>
    Public Function Changes() As Boolean
        If BChange = True Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Returns Nothing, after a message, when both the last name and the company name are empty.
    ''' Otherwise it returns a map of problems, and an empty map means the record was saved.
    ''' </summary>
    Public Function Save() As Dictionary(Of String, String)
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then
            MsgBox("Please select a recipient first.", MsgBoxStyle.Information, "1099-LTC")
            Return Nothing
        End If
        CopyViewToVm()
        Dim validate As Validator1099Ltc = New Validator1099Ltc()
        ' "MM/DD/YYYY" is the gray placeholder that SetNewViewModel puts in the date box. It is
        ' treated as no date, overriding the value CopyViewToVm just copied, so this check must
        ' come after that call.
        If DtpCertified.Text = "MM/DD/YYYY" Then
            Vm.DateCertified = ""
        End If

        Dim result As Dictionary(Of String, String) = validate.Valid(Vm)
        If result.Count > 0 Then
            Return result
        End If
        ' The dirty flag is cleared only when UpdateTaxData reports no entries, so a failed write
        ' keeps the form marked as changed.
        If result.Count = 0 Then
            result = Vm.UpdateTaxData()
            If result.Count = 0 Then BChange = False
        End If
        Return result
    End Function

    ''' <summary>
    ''' Tax fields are cleared before FillData shows the payer and recipient, so nothing from a
    ''' previously shown record remains. The ByRef arguments are only read here.
    ''' </summary>
    Public Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        Vm.RetrieveRecipientData(currentRecipient, filer)
        ResetTaxData()
        FillData()
        _payerId = filer
        Me.DtpCertified.Text = "MM/DD/YYYY"
        Me.DtpCertified.ForeColor = Color.Gray
        BChange = False
        Me.Enabled = True
    End Sub
    ''' <summary>
    ''' Keeps per diem and reimbursed, and chronically ill and terminally ill, mutually exclusive by
    ''' matching control names. Checking one box unchecks its partner. That unchecking raises this
    ''' handler again, and the handler then does nothing because only checked boxes are acted on.
    ''' </summary>
    Private Sub CheckBox3And5_Checked(sender As Object, e As EventArgs)
        Dim cb As CheckBox = DirectCast(sender, CheckBox)
        If cb.Checked Then
            If cb.Name = "chkIsPerDiem" And chkIsReimbursed.Checked Then
                chkIsReimbursed.Checked = False
            End If
            If cb.Name = "chkIsReimbursed" And chkIsPerDiem.Checked Then
                chkIsPerDiem.Checked = False
            End If
            If cb.Name = "chkIsChronically" And chkIsTerminally.Checked Then
                chkIsTerminally.Checked = False
            End If
            If cb.Name = "chkIsTerminally" And chkIsChronically.Checked Then
                chkIsChronically.Checked = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' FillTaxData runs after ResetTaxData, so the stored values of transaction trans replace the
    ''' cleared fields.
    ''' </summary>
    Public Sub SetViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer, ByRef trans As String)

        Vm.RetrievePayerData(filer)
        Vm.RetrieveTaxData(currentRecipient, filer, trans)
        ResetTaxData()
        FillData()
        FillTaxData()
        _payerId = filer
        BChange = False
        Me.Enabled = True

    End Sub

    Public BChange As Boolean = False
    ''' <summary>
    ''' Built by a field initializer, which runs before the constructor body, so it receives
    ''' whatever _currentRecipientVm holds at construction.
    ''' </summary>
    Public Vm As IrsForm1099LtcVm = New IrsForm1099LtcVm(_currentRecipientVm)

    Private Sub IrsForm1099LtcUc_Load(eventSender As Object, eventArgs As EventArgs) Handles MyBase.Load
        Style.ChangeFormColors(Me)
        Style.ChangeControlColors(Me)
        BChange = False
        ' Event handlers are attached only after styling, when the control loads.
        SetEventHandlers()
    End Sub

    ''' <summary>
    ''' Any check state other than Unchecked, including Indeterminate, becomes True. InsuredState
    ''' and InsuredZip are always blanked, and the zip text box feeds InsuredPostal instead.
    ''' </summary>
    Private Sub CopyViewToVm()

        Vm.CurrFilerId = _payerId
        Vm.IsVoid = (chkIsVoid.CheckState <> CheckState.Unchecked)
        Vm.IsCorrected = (chkIsCorrected.CheckState <> CheckState.Unchecked)
        Vm.AccountNumber = txtAccountNumber.Text.Trim().ToUpper()
        Vm.IsQualifiedContract = (chkIsQualifiedContract.CheckState <> CheckState.Unchecked)
        ' Amount text goes through ValidationList.CheckAmtField rather than being copied raw.
        Vm.AmtGrossBenefits = ValidationList.CheckAmtField(txtAmtGrossBenefits.Text)
        Vm.AmtDeathBenefits = ValidationList.CheckAmtField(txtAmtDeathBenefits.Text)
        Vm.IsPerDiem = (chkIsPerDiem.CheckState <> CheckState.Unchecked)
        Vm.IsReimbursed = (chkIsReimbursed.CheckState <> CheckState.Unchecked)
        Vm.InsuredTaxId = txtInsuredTaxId.Text.Trim()
        Vm.InsuredName1 = txtInsuredName1.Text.Trim()
        Vm.InsuredAddress1 = txtInsuredAddress1.Text.Trim()
        Vm.InsuredCity = txtInsuredCity.Text.Trim()
        Vm.InsuredProvince = txtInsuredProvince.Text.Trim()
        Vm.InsuredPostal = txtInsuredZip.Text.Trim()
        Vm.IsChronically = (chkIsChronically.CheckState <> CheckState.Unchecked)
        Vm.IsTerminally = (chkIsTerminally.CheckState <> CheckState.Unchecked)
        Vm.DateCertified = DtpCertified.Text
        Vm.InsuredState = String.Empty
        Vm.InsuredZip = String.Empty
    End Sub
    Private Sub txtInsuredTaxId_Leave(sender As Object, e As EventArgs) Handles txtInsuredTaxId.Leave

        txtInsuredTaxId.Text = StringUtil.GetFormattedTaxId(txtInsuredTaxId.Text, True)
        ' Validation runs only when the formatted text is 11 characters, such as 123-45-6789.
        ' Other lengths get no warning, and an invalid TIN is only warned about, not cleared.
        If txtInsuredTaxId.Text.Length = 11 Then
            If Not ValidationTaxId.IsValidTaxId(txtInsuredTaxId.Text, True, False) Then
                'Show the Validation warning message.
                MsgBox("Please enter a valid TIN." & vbCrLf & _
                       "-TIN could not be:" & vbCrLf & _
                       "*First 3-digit: 666. " & vbCrLf & _
                       "*000-XX-XXXX, XXX-00-XXXX, XXX-XX-0000." & vbCrLf & _
                       "*123-45-6789, 219-09-9999, 078-05-1120." & vbCrLf & _
                       "*111-11-1111, 222-22-2222, 333-33-3333, etc.", MsgBoxStyle.Exclamation, "Error")

            End If
        End If

    End Sub
End Class
