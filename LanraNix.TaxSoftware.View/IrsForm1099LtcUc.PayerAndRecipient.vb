' Shows one long-term care 1099 form's payer, recipient and tax data, and reopens the payer or
' recipient editor when the user clicks those fields. FillTaxData and FillPayerData copy row 0 of
' the shared BaseIrsFormVm tables into the controls and the view model. Recipient_Click and
' Payer_Click run a modal Filer dialog, reload data through Vm and then repaint the form.
' Recipient_Click also keeps the host DataList's grid selection in step with Vm.RecipientId.
' DtpCertified_KeyDown stores the last key in _changeCode, and DtpCertified_KeyUp reads it to
' decide whether to insert date slashes.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.Utilities

Partial Public Class IrsForm1099LtcUc
    Inherits UserControl

    ''' <summary>
    ''' Only row 0 of DtTax is read. When the table is empty, the controls keep their current
    ''' values, but the year box is still set.
    ''' </summary>
    Private Sub FillTaxData()
        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            ' The void box can only be used once a saved tax row exists.
            chkIsVoid.Enabled = True
            ' CBool throws if the column holds DBNull, so these flag columns must always be filled.
            chkIsCorrected.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0).Item("IsCorrected")), CheckState.Checked, CheckState.Unchecked)
            ' CInt on the text of RecipientId throws if the column is empty or not numeric.
            Vm.RecipientId = CInt(BaseIrsFormVm.DtTax.Rows(0).Item("RecipientId").ToString())
            ' The ClientId column feeds Vm.TransId, which Recipient_Click tests to choose the
            ' ready-for-filing grid over the not-ready one.
            Vm.TransId = BaseIrsFormVm.DtTax.Rows(0).Item("ClientId").ToString()
            txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0).Item("AccountNumber").ToString().Trim()
            chkIsVoid.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0).Item("IsVoid")), CheckState.Checked, CheckState.Unchecked)
            chkIsQualifiedContract.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0).Item("IsQualifiedContract")), CheckState.Checked, CheckState.Unchecked)
            chkIsPerDiem.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0).Item("IsPerDiem")), CheckState.Checked, CheckState.Unchecked)
            chkIsReimbursed.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0).Item("IsReimbursed")), CheckState.Checked, CheckState.Unchecked)
            chkIsChronically.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0).Item("IsChronically")), CheckState.Checked, CheckState.Unchecked)
            chkIsTerminally.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0).Item("IsTerminally")), CheckState.Checked, CheckState.Unchecked)
            ' Amounts go through GetNumEmpty before display, and AmtBox_Leave and AmtBox_KeyPress
            ' later handle edits in the same boxes.
            txtAmtGrossBenefits.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtGrossBenefits").ToString().Trim())
            txtAmtDeathBenefits.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtDeathBenefits").ToString().Trim())
            txtInsuredTaxId.Text = BaseIrsFormVm.DtTax.Rows(0).Item("InsuredTaxId").ToString().Trim()
            txtInsuredName1.Text = BaseIrsFormVm.DtTax.Rows(0).Item("InsuredName1").ToString().Trim()
            txtInsuredAddress1.Text = BaseIrsFormVm.DtTax.Rows(0).Item("InsuredAddress1").ToString().Trim()
            txtInsuredCity.Text = BaseIrsFormVm.DtTax.Rows(0).Item("InsuredCity").ToString().Trim()
            txtInsuredProvince.Text = BaseIrsFormVm.DtTax.Rows(0).Item("InsuredProvince").ToString().Trim()
            ' Only the postal code is upper-cased; the other insured fields are just trimmed.
            txtInsuredZip.Text = BaseIrsFormVm.DtTax.Rows(0).Item("InsuredPostal").ToString().Trim().ToUpper()

            ' An empty DateCertified leaves whatever text the date box already holds. A non-empty
            ' value that CDate cannot parse throws.
            If Not String.IsNullOrEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("DateCertified").ToString()) Then

                ' The date is reshaped to MM/dd/yyyy, the same pattern the auto-slash typing in
                ' DtpCertified_KeyUp produces.
                DtpCertified.Text = CDate(BaseIrsFormVm.DtTax.Rows(0).Item("DateCertified").ToString()).ToString("MM/dd/yyyy")

            End If
            ' Black is the colour DtpCertified_Click and DtpCertified_KeyUp also use for entered
            ' text, as opposed to the placeholder.
            DtpCertified.ForeColor = Color.Black
        End If
        ' Takes the last two digits of a four-digit tax year, so 2023 shows as "23". A year string
        ' shorter than four characters would throw.
        txtYear.Text = TaxSoftware.ViewModel.BaseVm.SoftwareTaxYear.ToString.Substring(2, 2)
    End Sub

    ''' <summary>
    ''' Each AddHandler adds another subscription, so this must run only once per control instance,
    ''' or every shared handler fires several times per event.
    ''' </summary>
    Private Sub SetEventHandlers()
        ' Use the same checkbox checked_changed handler for all check boxes
        AddHandler chkIsCorrected.CheckedChanged, AddressOf CheckBox_CheckedChanged
        ' Per diem, reimbursed, chronically ill and terminally ill boxes get two CheckedChanged
        ' handlers here. CheckBox_CheckedChanged runs first, then CheckBox3And5_Checked, in the
        ' order they are added.
        AddHandler chkIsQualifiedContract.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsPerDiem.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsReimbursed.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsChronically.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsTerminally.CheckedChanged, AddressOf CheckBox_CheckedChanged

        ' Use the same textchanged handler for all text boxes
        AddHandler DtpCertified.TextChanged, AddressOf TextBox_TextChanged
        ' DtpCertified's TextChanged also reaches DtpCertified_KeyUp through its Handles clause,
        ' so each date edit runs both that handler and TextBox_TextChanged.
        AddHandler txtAccountNumber.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtGrossBenefits.TextChanged, AddressOf TextBox_TextChanged

        AddHandler txtAmtDeathBenefits.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtInsuredTaxId.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtInsuredName1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtInsuredAddress1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtInsuredCity.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtInsuredProvince.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtInsuredZip.TextChanged, AddressOf TextBox_TextChanged

        ' Use the same KeyPress event handler for all amount textboxes
        AddHandler txtAmtGrossBenefits.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtDeathBenefits.KeyPress, AddressOf AmtBox_KeyPress

        ' Use the same check/uncheck handler for these check boxes
        AddHandler chkIsPerDiem.CheckedChanged, AddressOf CheckBox3And5_Checked
        AddHandler chkIsChronically.CheckedChanged, AddressOf CheckBox3And5_Checked
        AddHandler chkIsReimbursed.CheckedChanged, AddressOf CheckBox3And5_Checked
        AddHandler chkIsTerminally.CheckedChanged, AddressOf CheckBox3And5_Checked

        ' Use the same leave handler for all amount textboxes
        AddHandler txtAmtGrossBenefits.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtDeathBenefits.Leave, AddressOf AmtBox_Leave
    End Sub


    ''' <summary>
    ''' Handles clicks on the recipient fields. It opens a new-recipient Filer dialog when the
    ''' recipient's last name and city line are empty, and the edit dialog otherwise.
    ''' </summary>
    Private Sub Recipient_Click(sender As Object, e As EventArgs) Handles txtFederalNum.Click, txtCompanyName.Click, txtRecipientNameFirst.Click, txtRecipientNameLast.Click, txtRecipientNameMiddleInitial.Click, txtRecipientNameSuffix.Click, txtRecipientAddressCityStateZip.Click, txtRecipientAddressLine2.Click, txtRecipientAddressLine1.Click
        ' The grids and the selected filer are read from the parent form, so this control must be
        ' hosted in a DataList.
        Dim theDataList As DataList = TryCast(ParentForm, DataList)
        ' The grid row is stored before any dialog opens so the same row can be selected again
        ' once the recipient lists are collected anew.
        If String.IsNullOrEmpty(Vm.TransId) Then
            If theDataList.dgvRecipFormsNotReadyForFiling.CurrentCell Is Nothing Then
                _fillNum = 0
            Else
                ' With no current cell, row 0 is remembered instead.
                _fillNum = theDataList.dgvRecipFormsNotReadyForFiling.CurrentCell.RowIndex
            End If
        Else
            '' save intial  value
            _readyFillNum = theDataList.dgvRecipFormsReadyForFiling.CurrentCell.RowIndex
        End If



        ' Both fields being empty is the test for "no recipient loaded yet".
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text) Then 'Added once user click other tab
            ' With no RecipientVm and CheckSave set to "save", the dialog is opened to enter a new
            ' recipient.
            Dim frmFiler As New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Nothing, Filer.EntityTypeEnum.F1099Recipient) With {.CheckSave = "save", .StartPosition = FormStartPosition.CenterParent}
            ' Any result other than Cancel refreshes the lists and clears the payer and recipient
            ' fields. It also disables this control until SetNewViewModelByBtn enables it again.
            If frmFiler.ShowDialog() <> DialogResult.Cancel Then
                theDataList.CollectingRecipients()
                ResetPayerAndRecipientData()
                Enabled = False
            End If
            ' After the dialog closes, CheckSave is switched to "return" and SaveData is called on
            ' the same dialog before it is disposed.
            frmFiler.CheckSave = "return"

            Dim result = frmFiler.SaveData()
            frmFiler.Dispose()
            ' An empty result list leads to reloading the recipients and selecting the first
            ' not-ready row.
            If result.Count = 0 Then
                'added after capture data  
                theDataList.CollectingRecipients()

                If theDataList.dgvRecipFormsNotReadyForFiling.Rows.Count > 0 Then
                    ' Column 0 of the selected row holds the recipient id. The current cell is put
                    ' on column 1 of that same row.
                    theDataList.dgvRecipFormsNotReadyForFiling.Rows.Item(0).Selected = True
                    Dim recipientId = theDataList.dgvRecipFormsNotReadyForFiling.SelectedRows.Item(0).Cells.Item(0).Value
                    Vm.RecipientId = theDataList.dgvRecipFormsNotReadyForFiling.SelectedRows.Item(0).Cells.Item(0).Value
                    theDataList.dgvRecipFormsNotReadyForFiling.CurrentCell = theDataList.dgvRecipFormsNotReadyForFiling.Item(1, 0)
                    Vm.RetrieveRecipientData(recipientId, theDataList.SelectedFiler.Id)
                    FillData()
                    Return
                End If

            End If
        Else
            '' added after capture data  
            Dim objRecipientVm As New RecipientVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Vm.RecipientId)

            ' The edit dialog gets a RecipientVm built from the current Vm.RecipientId.
            Dim FrmFilers As New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, objRecipientVm,
                                       Filer.EntityTypeEnum.F1099Recipient)
            FrmFilers.ShowDialog()
            FrmFilers.Dispose()
            ' Payer and recipient are both reloaded after the dialog, since either may have
            ' changed, and then the form is repainted.
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            '' added after capture data
            FillData()

            theDataList.CollectingRecipients()

            '''' when tax form is ready to file
            If Not String.IsNullOrEmpty(Vm.TransId) Then
                ' Restores the ready-for-filing row saved before the dialog, then reads its id
                ' from column 0 and reloads that recipient.
                theDataList.dgvRecipFormsReadyForFiling.Rows.Item(_readyFillNum).Selected = True
                theDataList.dgvRecipFormsReadyForFiling.CurrentCell = theDataList.dgvRecipFormsReadyForFiling.Item(1, _readyFillNum)
                Dim recipientId = theDataList.dgvRecipFormsReadyForFiling.SelectedRows.Item(0).Cells.Item(0).Value
                Vm.RecipientId = theDataList.dgvRecipFormsReadyForFiling.SelectedRows.Item(0).Cells.Item(0).Value
                Vm.RetrieveRecipientData(recipientId, theDataList.SelectedFiler.Id)

                FillData()

                Return
            End If
            ' For a form not yet ready, only the saved not-ready row is selected again, and
            ' nothing is reloaded.
            theDataList.dgvRecipFormsNotReadyForFiling.Rows.Item(_fillNum).Selected = True
        End If
    End Sub

    ''' <summary>
    ''' Payer fields open the Filer dialog in filer mode, built on a fresh FilerVm for the current
    ''' payer id.
    ''' </summary>
    Private Sub Payer_Click(sender As Object, e As EventArgs) Handles txtFilerName.Click, txtFilerAddressCityStateZip.Click, txtFilerAddressLine2.Click, txtFilerAddressLine1.Click, txtTaxpayerNo.Click, txtFilerPhone.Click
        Dim objFilerVm As New FilerVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm.Id, String.Empty)
        Dim frmFilers As New Filer(_currMdiHostVm, objFilerVm, Nothing, Filer.EntityTypeEnum.FFiler)
        With frmFilers
            ' Both combo boxes are bound to lists of enum key and description pairs, with the
            ' description shown and the key as value. This happens before GetData runs on the
            ' dialog.
            .cboKindOfPayer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfPayerEnum)
            .cboKindOfPayer.DisplayMember = "Value"
            .cboKindOfPayer.ValueMember = "Key"
            .cboKindOfEmployer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfEmployerEnum)
            .cboKindOfEmployer.DisplayMember = "Value"
            .cboKindOfEmployer.ValueMember = "Key"
        End With
        frmFilers.GetData()
        frmFilers.StartPosition = FormStartPosition.CenterParent
        frmFilers.ShowDialog(Me)
        frmFilers.Dispose()
        ' With no recipient first name and no company name, no recipient is on screen. In that
        ' case only the payer is reloaded and the recipient and tax fields are cleared.
        If String.IsNullOrEmpty(txtRecipientNameFirst.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then
            SetNewViewModelByBtn(Vm.CurrRecipientVm.ParentFilerVm.Id)
        Else
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
        End If
    End Sub


    ''' <summary>
    ''' Loads the payer, shows it, and clears the recipient and tax fields. It then records the
    ''' payer id, resets BChange and enables the control. The ByRef argument is only read here.
    ''' </summary>
    Public Sub SetNewViewModelByBtn(ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        FillPayerData()
        ResetOnlyRecipientData()
        ResetTaxData()

        _payerId = filer
        BChange = False
        Enabled = True
    End Sub

    ''' <summary>
    ''' Each nested view-model object (recipient, parent filer, address, phone) is created when
    ''' missing before it is written, so the assignments below do not hit Nothing. The recipient is
    ''' created even when DtFiler has no rows.
    ''' </summary>
    Private Sub FillPayerData()
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New RecipientVm
        End If
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm()
            End If
            ' The stored tax id is decrypted before it is kept in the view model and shown.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0).Item("TaxId").ToString)
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0).Item("EntityName1").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0).Item("EntityName2").ToString
            txtTaxpayerNo.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            ' As of TaxRight2012, combine the names for display
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 & " " & Vm.CurrRecipientVm.ParentFilerVm.EntityName2
            ' Reached only when DtFiler has rows, and only row 0 is used.
            If Vm.CurrRecipientVm.ParentFilerVm.EntityAddress Is Nothing Then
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

            Dim CountryInfo As String
            ' UCase makes the "US" test ignore case. US addresses read "City, ST 12345". Any other
            ' code reads "City, Province, <country name from Vm.GetCountry>, Postal".
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) = "US" Then
                CountryInfo = " "
            Else
                CountryInfo = ", " & Vm.GetCountry(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) & ", "
            End If
            ' Concatenation keeps the separators even when parts are empty. An empty US address
            ' therefore shows ",  " (comma and two spaces).
            txtFilerAddressCityStateZip.Text =
                Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City & ", " &
                    Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince &
                    CountryInfo &
                        Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode

            ' Phone is created when missing before its number is set.
            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm
            End If
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0).Item("Phone").ToString
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number
            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = BaseIrsFormVm.DtFiler.Rows(0).Item("CompContactName").ToString
            ' CInt on the filerId text throws if that column is empty or not numeric.
            Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(BaseIrsFormVm.DtFiler.Rows(0).Item("filerId").ToString)

        End If
    End Sub

    ''' <summary>
    ''' Clears only the recipient name, tax id and address boxes. Payer fields and tax amounts are
    ''' left as they are.
    ''' </summary>
    Private Sub ResetOnlyRecipientData()
        txtRecipientNameFirst.Text = String.Empty
        txtRecipientNameMiddleInitial.Text = String.Empty
        txtRecipientNameLast.Text = String.Empty
        txtRecipientNameSuffix.Text = String.Empty
        txtFederalNum.Text = String.Empty
        txtRecipientAddressLine1.Text = String.Empty
        txtRecipientAddressLine2.Text = String.Empty
        txtRecipientAddressCityStateZip.Text = String.Empty
        txtCompanyName.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Handles both KeyUp and TextChanged, so it also runs when code sets the text. Because sender
    ''' is an Object, its Text and SelectionStart members are resolved at run time.
    ''' </summary>
    Private Sub DtpCertified_KeyUp(sender As Object, e As EventArgs) Handles DtpCertified.KeyUp, DtpCertified.TextChanged
        'Selected key is Backspace, or the box is empty
        If _changeCode = Keys.Back Or String.IsNullOrEmpty(sender.text) Then Exit Sub
        ' _changeCode keeps the last key pressed, so after a Backspace this handler also skips
        ' text changes made in code until another key goes down.
        DtpCertified.ForeColor = Color.Black 'Show text 

        'To avoid one of errors: index is out range 
        'We are should check the lenght of dtp.text.Substring.length
        'This isn't help for part cases (incorrectly works only after delete text)

        'We are should check whether the one of delimet "/" to show 
        'Does lenght of text equal 2 or 4 AND the last symbol is the delimet "/"
        If (Replace(sender.text, "/", "").Length = 2 Or Replace(sender.text, "/", "").Length = 4) AndAlso
                sender.text.Substring(sender.text.Length - 1) = "/" = False Then
            ' Typing "12" gives "12/", and "12/25" gives "12/25/". Adding the slash raises
            ' TextChanged again, and that second pass stops because the last character is now "/".
            ' The caret is then moved to the end.
            sender.Text = sender.Text + "/"
            sender.SelectionStart = Len(sender.Text)
        End If

    End Sub

    ''' <summary>
    ''' Stores the key so the KeyUp and TextChanged pass can skip adding a slash while the user
    ''' deletes.
    ''' </summary>
    Private Sub DtpCertified_KeyDown(sender As Object, e As KeyEventArgs) Handles DtpCertified.KeyDown
        _changeCode = e.KeyCode
    End Sub

    ''' <summary>
    ''' Clears the upper-case placeholder on the first click. Clearing raises TextChanged, and
    ''' DtpCertified_KeyUp exits on the empty text.
    ''' </summary>
    Private Sub DtpCertified_Click(sender As Object, e As EventArgs) Handles DtpCertified.Click

        ' Formatted dates use the pattern MM/dd/yyyy with digits, so a real date never equals this
        ' placeholder text.
        If DtpCertified.Text = "MM/DD/YYYY" Then
            DtpCertified.Text = "" 'Hide format text
            DtpCertified.ForeColor = Color.Black 'ShowFormat text            
        Else
            DtpCertified.ForeColor = Color.Black 'ShowFormat text  
        End If
    End Sub

End Class
