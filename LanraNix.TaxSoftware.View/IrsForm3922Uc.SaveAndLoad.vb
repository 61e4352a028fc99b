' Edits one Form 3922 record for a payer and recipient, holding its values in an IrsForm3922Vm.
' SetNewViewModel or SetViewModel loads data into Vm and fills the text boxes; Save copies the
' boxes back through CopyViewToVm, validates with Validator3922 and asks Vm to update. BChange is
' the shared change flag: both load methods, Delete and a save with no errors clear it, and
' Changes reports it. The payer id kept by the load methods is what CopyViewToVm writes to
' Vm.CurrFilerId.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.Utilities.View.WinForms

Partial Public Class IrsForm3922Uc
    Inherits System.Windows.Forms.UserControl

#Region "Fields"
    Public BChange  As Boolean =  false
    ''' <summary>
    ''' One view model instance lives for the control's lifetime; the load methods refill it rather
    ''' than replace it.
    ''' </summary>
    Public Vm  As IrsForm3922Vm =  new IrsForm3922Vm(_currentRecipientVm) 


    Public WithEvents Label23 As Label
    Public WithEvents Label24 As Label
    Public WithEvents txtRecipientAddressCityStateZip As TextBox
    Public WithEvents txtNumberOfShares As TextBox
    Public WithEvents Label26 As Label
    Public WithEvents Label27 As Label
    Public WithEvents Label28 As Label
    Public WithEvents txtDateTransferred As TextBox
    Public WithEvents Label29 As Label
    Public WithEvents Label30 As Label
    Public WithEvents Label31 As Label
    Public WithEvents txtRecipientNameFirst As TextBox
    Public WithEvents txtRecipientNameSuffix As TextBox
    Public WithEvents txtRecipientNameLast As TextBox
    Public WithEvents txtRecipientNameMiddleInitial As TextBox

#End Region

#Region "Properties"
    Public Property CurrentMdiHostVm As MdiHostVm
        Get
            Return _currMdiHostVm
        End Get
        Set(value As MdiHostVm)
            _currMdiHostVm = value
        End Set
    End Property
#End Region

#Region "Constructor"
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        BChange =  false
    End Sub

#End Region

    ''' <summary>
    ''' Expects the control to sit on a DataList form, because after deleting it refreshes that
    ''' form's recipient list, disables its Save button and disables this control until a recipient
    ''' is loaded again.
    ''' </summary>
    Public Sub Delete()
        Dim myform As DataList = TryCast(ParentForm, DataList)
        Vm.Delete()
        myform.CollectingRecipients()

        ResetTaxData()
        ResetPayerAndRecipientData()

        BChange =  false
        myForm.IrsForm3922Uc1.Enabled = False
        myForm.btnSave.Enabled = False
        Me.Enabled = False
        BChange =  false
    End Sub

    Public Function Changes() As Boolean
        If (BChange =  true) Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Returns validation or update errors; an empty dictionary means the record was saved and the
    ''' change flag was cleared.
    ''' </summary>
    Public Function Save() As Dictionary(Of String, String)

        ' Nothing, not an empty dictionary, tells the caller that no save was tried because no
        ' recipient is loaded: no last name and no TIN (a company has no last name).
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtFederalNum.Text) Then
            MsgBox("Please select a recipient first.",MsgBoxStyle.Information, "Form 3922")
            Return Nothing
        End If

        'Get the user entered values and copy them to the ViewModel
        CopyViewToVm()
        Dim validator = new Validator3922()
        
        
        ' These checks must follow CopyViewToVm, which copies the raw text. For example, an
        ' untouched box still reading MM/DD/YYYY is stored as an empty date instead of the
        ' placeholder.
        If txtDategranted.Text =  "MM/DD/YYYY" Then
            Vm.Dategranted = ""
        End if

        If txtDateExercised.Text =  "MM/DD/YYYY" Then
            Vm.DateExercised = ""
        End if

        If txtDateTransferred.Text =  "MM/DD/YYYY" Then
            Vm.DateTransferred = ""
        End if

        ' Tax data is written only when validation finds no errors, so a failed validation leaves
        ' BChange set.
        Dim errs = validator.Valid(Vm)
        If (errs.Count > 0)  Then
            Return errs
        Else
            If (errs.Count =  0) Then errs = Vm.UpdateTaxData()
            If (errs.Count =  0) Then BChange =  false
        End If
        Return errs
    End Function

    ''' <summary>
    ''' Starts a blank record for the recipient: tax fields are cleared and not loaded. The date
    ''' boxes get the gray placeholder that Save treats as empty.
    ''' </summary>
    Public Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)
        ' Here, we just want to establish a fresh recipient with data from the payer
        Vm.RetrievePayerData(filer)
        Vm.RetrieveRecipientData(currentRecipient,filer)
        
        ResetTaxData()

        ' Set data for Payer & Recipient
        FillData()


        ' Kept for CopyViewToVm, which copies it into Vm.CurrFilerId on save.
        _payerId = filer

        txtDategranted.Text = "MM/DD/YYYY"
        txtDategranted.ForeColor = Color.Gray
        txtDateExercised.Text = "MM/DD/YYYY"
        txtDateExercised.ForeColor = Color.Gray
        txtDateTransferred.Text = "MM/DD/YYYY"
        txtDateTransferred.ForeColor = Color.Gray
        BChange =  false
        Me.Enabled = True
    End Sub


    ''' <summary>
    ''' Loads an existing record chosen by recipient, filer and trans. The tax fields are cleared
    ''' first, then refilled by FillTaxData after the payer and recipient data.
    ''' </summary>
    Public Sub SetViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer, ByRef trans As String)
        Vm.RetrievePayerData(filer)
        Vm.RetrieveTaxData(currentRecipient, filer,trans)
        ResetTaxData()

        ' Set data for Payer & Recipient
        FillData()
        FillTaxData()


        _payerId = filer
        BChange =  false
        Me.Enabled = True
    End Sub

    Private Sub IrsFor3922UC_Load(eventSender As System.Object, eventArgs As System.EventArgs) Handles MyBase.Load
        Style.ChangeFormColors(Me)
        Style.ChangeControlColors(Me)

        ' Assign variables to initial state
        BChange =  false
        ' set up events
        SetEventHandlers()
        
    End Sub

    ''' <summary>
    ''' Dates are copied as typed, so Save must blank any placeholder afterwards.
    ''' </summary>
    Private Sub CopyViewToVm()
        ' copy form values to the VM
        Vm.CurrFilerId = _payerId
        Vm.IsVoid = Cstr(chkIsVoid.CheckState)
        Vm.Dategranted = txtDategranted.Text
        ' CBool of the check state turns both Checked and Indeterminate into True.
        Vm.IsCorrected = CBool(chkIsCorrected.CheckState)
        Vm.AccountNumber = txtAccountNumber.Text.ToUpper().Trim()
        Vm.DateExercised = txtDateExercised.Text
        ' Each amount box goes through ValidationList.CheckAmtField before it reaches the view
        ' model.
        Vm.AmtFmvGrant = ValidationList.CheckAmtField(txtAmtFMVGrant.Text)
        Vm.AmtFmvExercise = ValidationList.CheckAmtField(txtAmtFMVExercise.Text)
        Vm.AmtExercisePrice = ValidationList.CheckAmtField(txtAmtExercisePrice.Text)
        Vm.NumberOfShares = txtNumberOfShares.Text.Trim()
        Vm.DateTransferred = txtDateTransferred.Text
        Vm.AmtDeterminedOption = ValidationList.CheckAmtField(txtAmtDeterminedOption.Text)
    End Sub

End Class 
