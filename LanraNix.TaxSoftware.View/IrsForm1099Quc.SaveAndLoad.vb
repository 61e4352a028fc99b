' Provides the view for a 1099-Q entry form. It fills a distribution-code combo box from an enum,
' loads payer, recipient and tax data into the view model Vm and from there into the controls, and
' copies the controls back into Vm to validate and save. BChange tracks unsaved edits: loading,
' Delete and an error-free Save clear it, and Changes reports it. Save needs a recipient name or
' company name. It then runs CopyViewToVm, the validator and Vm.UpdateTaxData in that order and
' returns the first non-empty message dictionary.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.Utilities

Partial Public Class IrsForm1099Quc
    Inherits System.Windows.Forms.UserControl

    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Label36 As System.Windows.Forms.Label
    Public WithEvents chkIsTrustee As System.Windows.Forms.CheckBox
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents chkIsCoverdell As System.Windows.Forms.CheckBox
    Public WithEvents chkIsState As System.Windows.Forms.CheckBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents chkIsPrivate As System.Windows.Forms.CheckBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents chkIsBeneficiary As System.Windows.Forms.CheckBox
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents cbbDistributionCode As System.Windows.Forms.ComboBox
    Public WithEvents txtDistrubution As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents txtYear As System.Windows.Forms.TextBox
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents Label35 As System.Windows.Forms.Label
    Public WithEvents Label37 As System.Windows.Forms.Label

    Public Property CurrentMdiHostVm As MdiHostVm
        Get
            Return _currMdiHostVm
        End Get
        Set(value As MdiHostVm)
            _currMdiHostVm = value
        End Set
    End Property

    ''' <summary>
    ''' Unsaved-edit flag read by Changes; reset after each load, delete and error-free save.
    ''' </summary>
    Public BChange As Boolean = False
    Public Vm As IrsForm1099Qvm = New IrsForm1099Qvm(_currentRecipientVm)

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        BChange = False

        ' Load Data View
        LoadCbbData()
    End Sub

    Private Sub LoadCbbData()
        ' Each item exposes Key and Value. The box shows Value, and SelectedValue returns Key,
        ' which CopyViewToVm reads with its underscores removed.
        cbbDistributionCode.DataSource = EnumUtil.GetListEnumDescriptions(Of _99QCodesEnum)()
        cbbDistributionCode.DisplayMember = "Value"
        cbbDistributionCode.ValueMember = "Key"
    End Sub

    Public Sub Delete()

        ' Delete relies on the control being hosted in a DataList form, whose recipient list and
        ' save button it updates.
        Dim lst1099 As DataList = TryCast(Me.ParentForm, DataList)

        ''delete review
        Vm.Delete()

        ' Runs after Vm.Delete, so CollectingRecipients sees the record already deleted.
        lst1099.CollectingRecipients()

        ' force empty page view to avoid blink
        ResetTaxData()
        ResetPayerAndRecipientData()

        ' The control and save button stay disabled until a load method sets Me.Enabled again.
        lst1099.IrsForm1099Quc1.Enabled = False
        lst1099.btnSave.Enabled = False
        Me.Enabled = False
        BChange = False

    End Sub

    Public Function Changes() As Boolean
        If BChange Then
            Return True
        Else
            Return False
        End If
    End Function

    Public Function Save() As Dictionary(Of String, String)
        ' An empty last name and an empty company name together mean no recipient is loaded. In
        ' that case Nothing is returned, so callers must handle Nothing as well as a dictionary.
        If (String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text)) Then
            MsgBox("Please select a recipient first.", MsgBoxStyle.Information, "1099-Q")
            Return Nothing
        End If
        CopyViewToVm()

        ' Validation messages; an empty dictionary means Vm passed.
        Dim dict As Dictionary(Of String, String) = New Validator1099Q().Valid(Vm)

        If (dict.Count > 0) Then
            Return dict
        Else
            If dict.Count = 0 Then
                ' Only a valid Vm reaches UpdateTaxData. Its dictionary also reports errors, and
                ' only an empty one clears BChange, so a failed write still counts as unsaved.
                dict = Vm.UpdateTaxData()
                If dict.Count = 0 Then BChange = False
            End If
            Return dict
        End If
    End Function

    ''' <summary>
    ''' Used for a recipient with no tax record yet. Only payer and recipient data are loaded and
    ''' FillTaxData is not called, so the tax fields stay as ResetTaxData left them.
    ''' </summary>
    Public Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)
        '"1. Retrieve Payer information set to view
        Vm.RetrievePayerData(filer)
        '"2. Retrieve Recipient information set to view
        Vm.RetrieveRecipientData(currentRecipient, filer)

        ' force empty page view to avoid blink
        ResetTaxData()

        FillData()
        ' CopyViewToVm later writes _payerId to Vm.CurrFilerId.
        _payerId = filer
        BChange = False
        Me.Enabled = True
    End Sub

    ''' <summary>
    ''' Loads an existing record; RetrieveTaxData receives recipient, filer and trans together.
    ''' </summary>
    Public Sub SetViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer, ByRef trans As String)
        '"1. Retrieve Payer information set to view
        Vm.RetrievePayerData(filer)
        '"2. Retrieve Tax information set to view
        Vm.RetrieveTaxData(currentRecipient, filer, trans)
        ' force empty page view to avoid blink
        ResetTaxData()

        FillData()
        FillTaxData()
        _payerId = filer
        ' Runs after FillTaxData, so it is passed the code just loaded into the combo box.
        GetDistribution(cbbDistributionCode.Text)
        BChange = False
        Me.Enabled = True
    End Sub

    Private Sub IrsFor1099QUC_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        LanraNix.Utilities.View.WinForms.Style.ChangeFormColors(Me)
        LanraNix.Utilities.View.WinForms.Style.ChangeControlColors(Me)
        BChange = False
        SetEventHandlers()
        lbNotice.Text = BaseIrsFormVm.NoticeGeneral
    End Sub

    Private Sub CopyViewToVm()
        Vm.CurrFilerId = _payerId

        ' Index 0 counts as no code, so any index below 1, including -1 for no selection, stores
        ' an empty string. Otherwise the Key has its underscores stripped, for example a Key whose
        ' text is _A becomes A.
        If cbbDistributionCode.SelectedIndex < 1 Then : Vm.DistributionCode = String.Empty : Else : Vm.DistributionCode = Replace(cbbDistributionCode.SelectedValue.ToString, "_", "") : End If
        Vm.IsVoid = chkIsVoid.CheckState
        Vm.IsCorrected = chkIsCorrected.CheckState
        Vm.AccountNumber = txtAccountNumber.Text.ToUpper.Trim
        ' Amount text goes through ValidationList.CheckAmtField before the validator runs in Save.
        Vm.AmtGrossDistribution = ValidationList.CheckAmtField(txtAmtGrossDistribution.Text)
        Vm.AmtEarnings = ValidationList.CheckAmtField(txtAmtEarnings.Text)
        Vm.AmtBasis = ValidationList.CheckAmtField(txtAmtBasis.Text)
        Vm.AmtFair = ValidationList.CheckAmtField(txtAmtFair.Text)
        Vm.IsTrustee = chkIsTrustee.CheckState
        Vm.IsPrivate = chkIsPrivate.CheckState
        Vm.IsState = chkIsState.CheckState
        Vm.IsCoverdell = chkIsCoverdell.CheckState
        Vm.IsBeneficiary = chkIsBeneficiary.CheckState
    End Sub

    ''' <summary>
    ''' Keeps the Private, State and Coverdell boxes mutually exclusive: checking one unchecks the
    ''' other two, while unchecking changes nothing, so all three may be clear. It has no Handles
    ''' clause, so it runs only for controls it is attached to at run time.
    ''' </summary>
    Private Sub CheckBox5_Checked(sender As System.Object, e As System.EventArgs)
        Dim chkBox As CheckBox = DirectCast(sender, CheckBox)
        ' The inner unchecks re-enter this handler with Checked false and stop here, so they do
        ' not cascade.
        If chkBox.Checked Then
            If chkBox.Name = "chkIsPrivate" And chkIsPrivate.Checked Then
                chkIsState.Checked = False
                chkIsCoverdell.Checked = False
            End If

            If chkBox.Name = "chkIsState" And chkIsState.Checked Then
                chkIsPrivate.Checked = False
                chkIsCoverdell.Checked = False
            End If

            If chkBox.Name = "chkIsCoverdell" And chkIsCoverdell.Checked Then
                chkIsState.Checked = False
                chkIsPrivate.Checked = False

            End If
        End If
    End Sub

End Class
