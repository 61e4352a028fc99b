' Connects the 1099-OID entry control to its view model: it loads payer and recipient data into
' both the view model and the text boxes, copies edited fields back for validation and update, and
' clears or disables the control. The two setup methods call the Retrieve methods first, then
' ResetTaxData, then FillData, so FillData's defaults land on blank fields. FillData reads the
' first rows of the shared BaseIrsFormVm.DtFiler and DtTax tables. The BChange flag is cleared at
' the end of every load, delete, reset and successful save, and Changes reports it. Save needs a
' loaded recipient, because its guard tests a box that only FillData fills.
Imports LanraNix.Utilities
Imports LanraNix.Utilities.View.WinForms
Imports LanraNix.TaxSoftware.ViewModel
Partial Public Class IrsForm1099OidUc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' The control must sit on a DataList form. After the view model deletes the record, the
    ''' parent's recipient list is rebuilt, every field is cleared, and the parent's save button is
    ''' disabled along with this control, so a recipient must be selected again before more editing.
    ''' </summary>
    Public Sub Delete()
        Dim f As DataList = TryCast(Me.ParentForm, DataList)
        Vm.Delete()
        f.CollectingRecipients()
        ResetTaxData()
        ResetPayerAndRecipientData()
        BChange = False
        f.IrsForm1099OidUc1.Enabled = False
        f.btnSave.Enabled = False
        Me.Enabled = False
        BChange = False
    End Sub
    ''' <summary>
    ''' Reports the unsaved-edit flag, which every load, save, delete and reset path in this class
    ''' leaves False.
    ''' </summary>
    Public Function Changes() As Boolean
        If Me.BChange Then
            Return True
        Else : Return False
        End If
    End Function
    ''' <summary>
    ''' Has three outcomes. It returns Nothing when no recipient is shown, the validator's
    ''' dictionary when that has any entries, and otherwise the dictionary from UpdateTaxData, where
    ''' an empty result means the save succeeded. Callers must tell Nothing apart from an empty
    ''' dictionary. Example: one validation error returns early, so UpdateTaxData is never called
    ''' and BChange stays True.
    ''' </summary>
    Public Function Save() As Dictionary(Of String, String)
        ' txtFederalNum is filled only by FillData from the DtTax row, so a blank value means no
        ' recipient has been loaded.
        If String.IsNullOrEmpty(txtFederalNum.Text) Then
            MsgBox("Please select a recipient first.", MsgBoxStyle.Information, "1099-OID")
            Return Nothing
        End If
        ' Copying first makes the validator check what is on screen now, not the values from the
        ' last load.
        CopyViewToVm()

        Dim errList As Dictionary(Of String, String) = New Validator1099Oid().Valid(Vm)

        If errList.Count > 0 Then
            Return errList
        End If
        If errList.Count = 0 Then
            ' The update result becomes the return value. BChange is cleared only when the update
            ' returns no errors.
            errList = Vm.UpdateTaxData()
            If errList.Count = 0 Then BChange = False
        End If
        Return errList
    End Function
    ''' <summary>
    ''' Used for a recipient with no tax record yet, so no tax data is retrieved. The tax fields are
    ''' blanked before FillData because FillData fills State1, StateIDNo1 and the account number
    ''' only when they are empty. The ByRef arguments are only read.
    ''' </summary>
    Public Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        Vm.RetrieveRecipientData(currentRecipient, filer)
        ResetTaxData()
        FillData()
        ' Kept so that CopyViewToVm can write it into Vm.CurrFilerId when saving.
        _payerId = filer
        BChange = False
        Me.Enabled = True
    End Sub

    ''' <summary>
    ''' Loads an existing tax record for the recipient, filer and trans, then fills the payer and
    ''' recipient boxes before the tax boxes.
    ''' </summary>
    Public Sub SetViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer, ByRef trans As String)
        Vm.RetrievePayerData(filer)
        Vm.RetrieveTaxData(currentRecipient, filer, trans)
        ResetTaxData()
        FillData()
        FillTaxData()


        _payerId = filer
        ' Cleared after every field is filled, so a freshly loaded record is not reported as
        ' changed.
        BChange = False
        Me.Enabled = True
    End Sub

    ''' <summary>
    ''' Applies the colour styling and clears the flag, and only then calls SetEventHandlers.
    ''' </summary>
    Private Sub IrsFor1099OIDUC_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Style.ChangeFormColors(Me)
        Style.ChangeControlColors(Me)
        BChange = False
        SetEventHandlers()
    End Sub


    ''' <summary>
    ''' Amounts pass through ValidationList.CheckAmtField. The account number, state codes and state
    ''' IDs are trimmed and upper-cased, while the descriptions are only trimmed. Checkbox
    ''' CheckState values are assigned directly.
    ''' </summary>
    Private Sub CopyViewToVm()
        Vm.CurrFilerId = _payerId
        Vm.IsVoid = chkIsVoid.CheckState
        Vm.IsCorrected = chkIsCorrected.CheckState
        Vm.AccountNumber = txtAccountNumber.Text.Trim().ToUpper()
        Vm.AmtOriginalIssue = ValidationList.CheckAmtField(txtAmtOriginalIssue.Text)
        Vm.AmtPeriodicInterest = ValidationList.CheckAmtField(txtAmtPeriodicInterest.Text)
        Vm.AmtPenalty = ValidationList.CheckAmtField(txtAmtPenalty.Text)
        Vm.AmtFederalTax = ValidationList.CheckAmtField(txtAmtFederalTax.Text)
        Vm.AmtMaketDiscount = ValidationList.CheckAmtField(txtAmtMaketDiscount.Text)
        Vm.AmtAcquisition = ValidationList.CheckAmtField(txtAmtAcquisition.Text)
        Vm.Description1 = txtDescription1.Text.Trim()
        Vm.Description2 = txtDescription2.Text.Trim()
        Vm.AmtUsTreasury = ValidationList.CheckAmtField(txtAmtUsTreasury.Text)
        Vm.AmtExpenses = ValidationList.CheckAmtField(txtAmtExpenses.Text)
        Vm.AmtBondPremium = ValidationList.CheckAmtField(txtAmtBondPremium.Text)
        Vm.AmtExemptOid = ValidationList.CheckAmtField(txtAmtExemptOID.Text)
        Vm.State1 = txtState1.Text.Trim.ToUpper
        Vm.State2 = txtState2.Text.Trim.ToUpper
        Vm.StateIdNo1 = txtStateIDNo1.Text.Trim.ToUpper
        Vm.StateIdNo2 = txtStateIDNo2.Text.Trim.ToUpper
        Vm.StateTaxWithheld1 = ValidationList.CheckAmtField(txtStateTaxWithheld1.Text)
        Vm.StateTaxWithheld2 = ValidationList.CheckAmtField(txtStateTaxWithheld2.Text)
        Vm.IsFatca = chkIsFATCA.CheckState
        Vm.IsSecondTaxIdNoticed = chkIsSecondTaxIdNoticed.CheckState

    End Sub
    ''' <summary>
    ''' Creates any missing recipient, filer, address and phone objects, then copies the first row
    ''' of each table into the view model and the matching boxes. A table with no rows is skipped
    ''' entirely, but txtYear is always set.
    ''' </summary>
    Private Sub FillData()
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New RecipientVm
        End If
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            If (Vm.CurrRecipientVm.ParentFilerVm) Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm
            End If
            ' The TaxId column is read through DataEncryption.Decrypt before it is stored and
            ' shown.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0).Item("TaxId").ToString)
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0).Item("EntityName1").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0).Item("EntityName2").ToString
            txtTaxpayerNo.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 & " " & Vm.CurrRecipientVm.ParentFilerVm.EntityName2
            If (Vm.CurrRecipientVm.ParentFilerVm.EntityAddress Is Nothing) Then
                Vm.CurrRecipientVm.ParentFilerVm.EntityAddress = New AddressInfo
            End If
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressStreetLine1").ToString
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressStreetLine2").ToString
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2

            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressCity").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressStateOrProvince").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressCountryCode").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressPostalCode").ToString

            Dim CountryPayer As String
            ' Compared after UCase, so "us" also counts as US and gives "City, ST Zip". Any other
            ' code inserts ", <country name>, " between the state and the postal code.
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) <> "US" Then
                CountryPayer = ", " & Vm.GetCountry(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) & ", "
            Else
                CountryPayer = " "
            End If
            txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince & CountryPayer & Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode

            If (Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing) Then
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm
            End If
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0).Item("Phone").ToString
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number
            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = BaseIrsFormVm.DtFiler.Rows(0).Item("CompContactName").ToString
            ' The id is converted through its string form, so a non-numeric value throws
            ' InvalidCastException.
            Vm.CurrRecipientVm.ParentFilerVm.Id = CType(BaseIrsFormVm.DtFiler.Rows(0).Item("filerId").ToString, Integer)
        End If
        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            ' ParentCompany and EntityName2 both take the tax row's EntityName2 column.
            Vm.CurrRecipientVm.ParentCompany = BaseIrsFormVm.DtTax.Rows(0).Item("EntityName2").ToString
            Vm.CurrRecipientVm.EntityName2 = BaseIrsFormVm.DtTax.Rows(0).Item("EntityName2").ToString
            txtCompanyName.Text = Vm.CurrRecipientVm.ParentCompany
            Vm.CurrRecipientVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtTax.Rows(0).Item("TaxId").ToString)
            txtFederalNum.Text = Vm.CurrRecipientVm.TaxId

            Vm.CurrRecipientVm.PersonNameFirst = BaseIrsFormVm.DtTax.Rows(0).Item("PersNameFirst").ToString
            txtRecipientNameFirst.Text = Vm.CurrRecipientVm.PersonNameFirst.ToString
            Vm.CurrRecipientVm.PersonNameMiddle = BaseIrsFormVm.DtTax.Rows(0).Item("PersNameMiddle").ToString
            txtRecipientNameMiddleInitial.Text = Vm.CurrRecipientVm.PersonNameMiddle.ToString
            Vm.CurrRecipientVm.PersonNameLast = BaseIrsFormVm.DtTax.Rows(0).Item("PersNameLast").ToString
            txtRecipientNameLast.Text = Vm.CurrRecipientVm.PersonNameLast.ToString
            Vm.CurrRecipientVm.PersonNameSuffix = BaseIrsFormVm.DtTax.Rows(0).Item("PersNameSuffix").ToString
            txtRecipientNameSuffix.Text = Vm.CurrRecipientVm.PersonNameSuffix.ToString

            If (Vm.CurrRecipientVm.EntityAddress Is Nothing) Then
                Vm.CurrRecipientVm.EntityAddress = New AddressInfo
            End If
            Vm.CurrRecipientVm.EntityAddress.AddressLine1 = BaseIrsFormVm.DtTax.Rows(0).Item("AddressStreetLine1").ToString
            txtRecipientAddressLine1.Text = Vm.CurrRecipientVm.EntityAddress.AddressLine1.ToString
            Vm.CurrRecipientVm.EntityAddress.AddressLine2 = BaseIrsFormVm.DtTax.Rows(0).Item("AddressStreetLine2").ToString
            txtRecipientAddressLine2.Text = Vm.CurrRecipientVm.EntityAddress.AddressLine2.ToString

            Vm.CurrRecipientVm.EntityAddress.City = BaseIrsFormVm.DtTax.Rows(0).Item("AddressCity").ToString
            Vm.CurrRecipientVm.EntityAddress.CountryCode = BaseIrsFormVm.DtTax.Rows(0).Item("AddressCountryCode").ToString
            Vm.CurrRecipientVm.EntityAddress.StateOrProvince = BaseIrsFormVm.DtTax.Rows(0).Item("AddressStateOrProvince").ToString
            Vm.CurrRecipientVm.EntityAddress.PostalCode = BaseIrsFormVm.DtTax.Rows(0).Item("AddressPostalCode").ToString

            Vm.CurrRecipientVm.EntityAddress.CountryCode = BaseIrsFormVm.DtTax.Rows(0).Item("AddressCountryCode").ToString
            Dim CountryRecipient As String
            ' Unlike the payer line, the recipient's country name is appended after the postal
            ' code.
            If UCase(BaseIrsFormVm.DtTax.Rows(0).Item("AddressCountryCode").ToString) <> "US" Then
                CountryRecipient = ", " & Vm.GetCountry(Vm.CurrRecipientVm.EntityAddress.CountryCode)
                txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0).Item("AddressCity").ToString & ", " & BaseIrsFormVm.DtTax.Rows(0).Item("AddressStateOrProvince").ToString & ", " & BaseIrsFormVm.DtTax.Rows(0).Item("AddressPostalCode").ToString & CountryRecipient
            Else
                txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0).Item("AddressCity").ToString & ", " & BaseIrsFormVm.DtTax.Rows(0).Item("AddressStateOrProvince").ToString & " " & BaseIrsFormVm.DtTax.Rows(0).Item("AddressPostalCode").ToString
            End If
            ' Removes empty slots. Example: city "City", empty state and postal code 12345 first
            ' build "City, , 12345", and removing " ," leaves "City, 12345".
            txtRecipientAddressCityStateZip.Text = Replace(txtRecipientAddressCityStateZip.Text, " ,", "")

            '== Filling the vm field of tax data (Recipient data) for using it to update record of the recipient
            Vm.RecipientId = CType(BaseIrsFormVm.DtTax.Rows(0).Item("RecipientId").ToString, Integer)
            Vm.CurrRecipientVm.Id = CType(BaseIrsFormVm.DtTax.Rows(0).Item("Id").ToString, Integer)
            Vm.CurrRecipientVm.Phone.Number = BaseIrsFormVm.DtTax.Rows(0).Item("Phone").ToString
            ' Looks up the recipient's state code for the current filer; the result feeds the
            ' default for the first state slot.
            Dim dtt As DataTable = New StateCodeVm().GetStateByStateCode(BaseIrsFormVm.DtTax.Rows(0).Item("AddressStateOrProvince").ToString.Trim, CType(BaseIrsFormVm.DtFiler.Rows(0).Item("filerId").ToString, Integer))
            ' The default applies only when State1 is blank, a match exists and the country is US.
            ' Example: a US recipient with "ny" gets "NY" and the matching StateID.
            If txtState1.Text = "" AndAlso dtt.Rows.Count > 0 AndAlso BaseIrsFormVm.DtTax.Rows(0).Item("AddressCountryCode").ToString.ToUpper.Trim = "US" Then
                txtState1.Text = BaseIrsFormVm.DtTax.Rows(0).Item("AddressStateOrProvince").ToString.ToUpper.Trim
                txtStateIDNo1.Text = dtt.Rows(0).Item("StateID").ToString.Trim
            End If
            ' The ControlId default applies only to a blank account number; both setup paths blank
            ' it through ResetTaxData beforehand.
            If String.IsNullOrEmpty(txtAccountNumber.Text) Then
                txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0).Item("ControlId").ToString

            End If
        End If

        ' Takes the third and fourth characters of the tax year string, which are the last two
        ' digits of a four-digit year.
        txtYear.Text = BaseVm.SoftwareTaxYear.ToString.Substring(2, 2)
    End Sub
    ''' <summary>
    ''' A blank or whitespace string returns "". Otherwise commas are stripped, the text is
    ''' converted to Decimal and formatted with grouping and two decimals: "1234.5" gives
    ''' "1,234.50", "1,234,567" gives "1,234,567.00" and "0" gives "0.00". Non-numeric text throws
    ''' on conversion.
    ''' </summary>
    Public Function GetNumEmpty(dbDataNum As String) As String
        If (String.IsNullOrEmpty(dbDataNum.Trim())) Then
            Return ""
        Else
            dbDataNum = Replace(dbDataNum, ",", String.Empty)
            Return CType(dbDataNum, Decimal).ToString("#,###,###,##0.00")
        End If
    End Function
    ''' <summary>
    ''' Clears and disables the control without touching the view model or the parent form, unlike
    ''' Delete.
    ''' </summary>
    Public Sub ResetWithoutRecipient()
        Me.Enabled = False
        ResetPayerAndRecipientData()
        ResetTaxData()
        BChange = False
        txtYear.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Clears only the displayed payer and recipient boxes, plus the year; the view model's
    ''' recipient and filer objects keep their values.
    ''' </summary>
    Private Sub ResetPayerAndRecipientData()
        txtFilerName.Text = String.Empty
        txtFilerAddressLine1.Text = String.Empty
        txtFilerAddressLine2.Text = String.Empty
        txtFilerAddressCityStateZip.Text = String.Empty
        txtFilerPhone.Text = String.Empty

        txtCompanyName.Text = String.Empty
        txtTaxpayerNo.Text = String.Empty
        txtRecipientNameFirst.Text = String.Empty
        txtRecipientNameMiddleInitial.Text = String.Empty
        txtRecipientNameLast.Text = String.Empty
        txtRecipientNameSuffix.Text = String.Empty
        txtFederalNum.Text = String.Empty

        txtRecipientAddressLine1.Text = String.Empty
        txtRecipientAddressLine2.Text = String.Empty
        txtRecipientAddressCityStateZip.Text = String.Empty
        txtYear.Text = String.Empty
    End Sub
    ''' <summary>
    ''' The void box is disabled as well as unchecked. TransId is blanked so the view model no
    ''' longer points at the previously loaded transaction.
    ''' </summary>
    Private Sub ResetTaxData()
        chkIsCorrected.CheckState = CheckState.Unchecked

        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked

        txtAccountNumber.Text = String.Empty
        txtAmtOriginalIssue.Text = String.Empty
        txtAmtPeriodicInterest.Text = String.Empty
        txtAmtPenalty.Text = String.Empty
        txtAmtFederalTax.Text = String.Empty
        txtAmtMaketDiscount.Text = String.Empty
        txtAmtAcquisition.Text = String.Empty
        txtDescription1.Text = String.Empty
        txtDescription2.Text = String.Empty
        txtAmtUsTreasury.Text = String.Empty
        txtAmtExpenses.Text = String.Empty
        txtAmtBondPremium.Text = String.Empty

        txtAmtExemptOID.Text = String.Empty
        txtState1.Text = String.Empty
        txtState2.Text = String.Empty
        txtStateIDNo1.Text = String.Empty
        txtStateIDNo2.Text = String.Empty
        txtStateTaxWithheld1.Text = String.Empty
        txtStateTaxWithheld2.Text = String.Empty
        chkIsFATCA.CheckState = CheckState.Unchecked
        chkIsSecondTaxIdNoticed.CheckState = CheckState.Unchecked
        Vm.TransId = String.Empty
    End Sub

End Class
