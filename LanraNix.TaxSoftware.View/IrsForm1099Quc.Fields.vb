' Loads a filer row and a recipient tax row into the recipient view model and the form's text
' boxes, clears those controls again, and checks keystrokes in the amount boxes. FillData copies
' names, tax IDs (decrypted on the way) and addresses from the first row of Vm.DtFiler and
' Vm.DtTax. FillTaxData copies the amounts and check boxes from that same first row of Vm.DtTax.
' Both skip any table that has no rows. The change handlers set BChange, and ResetWithoutRecipient
' clears the controls, disables the control and clears BChange.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Public Class IrsForm1099Quc
    Inherits System.Windows.Forms.UserControl

    Private Sub FillData()

        ' Creates the recipient and any missing filer, address or phone objects before assigning,
        ' so the property chains below never dereference Nothing.
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New RecipientVm
        End If

        If Vm.DtFiler.Rows.Count > 0 Then
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm
            End If

            ' Each column is read with ToString, so a DBNull cell becomes an empty string. The
            ' stored tax ID is decrypted before it is shown or kept.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(Vm.DtFiler.Rows(0)("TaxId").ToString())
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = Vm.DtFiler.Rows(0)("EntityName1").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = Vm.DtFiler.Rows(0)("EntityName2").ToString()
            txtFederalNum.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 + " " + Vm.CurrRecipientVm.ParentFilerVm.EntityName2

            If Vm.CurrRecipientVm.ParentFilerVm.EntityAddress Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.EntityAddress = New AddressInfo
            End If

            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1 = Vm.DtFiler.Rows(0)("AddressStreetLine1").ToString()
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2 = Vm.DtFiler.Rows(0)("AddressStreetLine2").ToString()
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City = Vm.DtFiler.Rows(0)("AddressCity").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince = Vm.DtFiler.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode = Vm.DtFiler.Rows(0)("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode = Vm.DtFiler.Rows(0)("AddressPostalCode").ToString()

            Dim countryName As String
            ' UCase makes the test case-insensitive, so "us" also counts as domestic. For a
            ' domestic address the city line reads like "Denver, CO 80202". For any other code the
            ' country name from Vm.GetCountry is placed between commas, before the postal code.
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) <> "US" Then
                countryName = ", " + Vm.GetCountry(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) + ", "
            Else
                countryName = " "
            End If

            txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City +
                                               ", " + Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince + countryName + Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode

            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm
            End If

            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = Vm.DtFiler.Rows(0)("Phone").ToString()
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number
            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = Vm.DtFiler.Rows(0)("CompContactName").ToString()
            ' CInt of ToString throws InvalidCastException when filerId is DBNull or not numeric,
            ' so the filer row must carry a numeric id.
            Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(Vm.DtFiler.Rows(0)("filerId").ToString())
        End If

        If Vm.DtTax.Rows.Count > 0 Then
            ' The row's EntityName2 column is stored as both ParentCompany and EntityName2, and
            ' that value is what txtCompanyName shows.
            Vm.CurrRecipientVm.ParentCompany = Vm.DtTax.Rows(0)("EntityName2").ToString()
            Vm.CurrRecipientVm.EntityName2 = Vm.DtTax.Rows(0)("EntityName2").ToString()
            txtCompanyName.Text = Vm.CurrRecipientVm.ParentCompany

            Vm.CurrRecipientVm.TaxId = DataEncryption.Decrypt(Vm.DtTax.Rows(0)("TaxId").ToString())
            txtTaxpayerNo.Text = Vm.CurrRecipientVm.TaxId

            Vm.CurrRecipientVm.PersonNameFirst = Vm.DtTax.Rows(0)("PersNameFirst").ToString()
            txtRecipientNameFirst.Text = Vm.CurrRecipientVm.PersonNameFirst.ToString()

            Vm.CurrRecipientVm.PersonNameMiddle = Vm.DtTax.Rows(0)("PersNameMiddle").ToString()
            txtRecipientNameMiddleInitial.Text = Vm.CurrRecipientVm.PersonNameMiddle.ToString()

            Vm.CurrRecipientVm.PersonNameLast = Vm.DtTax.Rows(0)("PersNameLast").ToString()
            txtRecipientNameLast.Text = Vm.CurrRecipientVm.PersonNameLast.ToString()

            Vm.CurrRecipientVm.PersonNameSuffix = Vm.DtTax.Rows(0)("PersNameSuffix").ToString()
            txtRecipientNameSuffix.Text = Vm.CurrRecipientVm.PersonNameSuffix.ToString()

            If Vm.CurrRecipientVm.EntityAddress Is Nothing Then
                Vm.CurrRecipientVm.EntityAddress = New AddressInfo
            End If

            Vm.CurrRecipientVm.EntityAddress.AddressLine1 = Vm.DtTax.Rows(0)("AddressStreetLine1").ToString()
            txtRecipientAddressLine1.Text = Vm.CurrRecipientVm.EntityAddress.AddressLine1.ToString()

            Vm.CurrRecipientVm.EntityAddress.AddressLine2 = Vm.DtTax.Rows(0)("AddressStreetLine2").ToString()
            txtRecipientAddressLine2.Text = Vm.CurrRecipientVm.EntityAddress.AddressLine2.ToString()

            Vm.CurrRecipientVm.EntityAddress.City = Vm.DtTax.Rows(0)("AddressCity").ToString()

            Vm.CurrRecipientVm.EntityAddress.CountryCode = Vm.DtTax.Rows(0)("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.EntityAddress.StateOrProvince = Vm.DtTax.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.EntityAddress.PostalCode = Vm.DtTax.Rows(0)("AddressPostalCode").ToString()
            Vm.CurrRecipientVm.EntityAddress.CountryCode = Vm.DtTax.Rows(0)("AddressCountryCode").ToString()

            ' This test reads the country code straight from the row rather than from the view
            ' model. A non-US recipient gets the country name after the postal code, not before it
            ' as on the filer line.
            If UCase(Vm.DtTax.Rows(0)("AddressCountryCode").ToString()) <> "US" Then
                Dim countryName = ", " + Vm.GetCountry(Vm.CurrRecipientVm.EntityAddress.CountryCode)
                txtRecipientAddressCityStateZip.Text = Vm.DtTax.Rows(0)("AddressCity").ToString() + ", " + Vm.DtTax.Rows(0)("AddressStateOrProvince").ToString() + ", " + Vm.DtTax.Rows(0)("AddressPostalCode").ToString() + countryName
            Else
                txtRecipientAddressCityStateZip.Text = Vm.DtTax.Rows(0)("AddressCity").ToString() + ", " + Vm.DtTax.Rows(0)("AddressStateOrProvince").ToString() + " " + Vm.DtTax.Rows(0)("AddressPostalCode").ToString()
            End If

            ' Dropping each " ," pair tidies blank parts of the address. For example, City
            ' "Paris", empty state and postal "75001" first build "Paris, , 75001", which becomes
            ' "Paris, 75001". Only the recipient line gets this cleanup.
            txtRecipientAddressCityStateZip.Text = Replace(txtRecipientAddressCityStateZip.Text, " ,", "")

            ' RecipientId and Id must be numeric, for the same CInt reason as filerId.
            Vm.RecipientId = CInt(Vm.DtTax.Rows(0)("RecipientId").ToString())
            Vm.CurrRecipientVm.Id = CInt(Vm.DtTax.Rows(0)("Id").ToString())
            Vm.CurrRecipientVm.Phone.Number = Vm.DtTax.Rows(0)("Phone").ToString()

            ' The account number is filled from ControlId only when the box is empty. A value
            ' already there, such as one FillTaxData writes from AccountNumber, is kept.
            If String.IsNullOrEmpty(txtAccountNumber.Text) Then
                txtAccountNumber.Text = Vm.DtTax.Rows(0)("ControlId").ToString()
            End If
        End If

        ' Characters 2 and 3 of the tax year are its last two digits for a four-digit year. Fewer
        ' than four characters would make Substring throw.
        TxtYear.Text = BaseVm.SoftwareTaxYear.ToString().Substring(2, 2)
    End Sub

    ''' <summary>
    ''' Turns a stored amount into display text. Blank or all-whitespace input gives "". Otherwise
    ''' commas are removed, and CDec parses the value using the current culture; non-numeric text
    ''' throws. The result always has two decimals and group separators, so "1234567.5" becomes
    ''' "1,234,567.50" and "0" becomes "0.00". Trim throws on Nothing, which is why callers pass
    ''' ToString() output.
    ''' </summary>
    Public Function GetNumEmpty(ByVal dbDataNum As String) As String

        If (String.IsNullOrEmpty((dbDataNum).Trim())) Then
            Return ""
        Else
            dbDataNum = Replace(dbDataNum, ",", String.Empty)
            Return CDec(dbDataNum).ToString("#,###,###,##0.00")
        End If

    End Function

    ''' <summary>
    ''' Disabling the form and clearing BChange after the resets means the cleared boxes do not
    ''' count as pending edits.
    ''' </summary>
    Public Sub ResetWithoutRecipient()
        Me.Enabled = False
        ResetPayerAndRecipientData()
        ResetTaxData()
        TxtYear.Text = String.Empty
        BChange = False
    End Sub
    ''' <summary>
    ''' Blanks the filer, company and recipient boxes. The account number and amounts are left for
    ''' ResetTaxData.
    ''' </summary>
    Private Sub ResetPayerAndRecipientData()
        txtFilerName.Text = String.Empty
        txtFilerAddressLine1.Text = String.Empty
        txtFilerAddressLine2.Text = String.Empty
        txtFilerAddressCityStateZip.Text = String.Empty
        txtFilerPhone.Text = String.Empty

        txtCompanyName.Text = String.Empty
        txtFederalNum.Text = String.Empty
        txtRecipientNameFirst.Text = String.Empty
        txtRecipientNameMiddleInitial.Text = String.Empty
        txtRecipientNameLast.Text = String.Empty
        txtRecipientNameSuffix.Text = String.Empty
        txtTaxpayerNo.Text = String.Empty
        txtRecipientAddressLine1.Text = String.Empty
        txtRecipientAddressLine2.Text = String.Empty
        txtRecipientAddressCityStateZip.Text = String.Empty
        TxtYear.Text = String.Empty
    End Sub
    ''' <summary>
    ''' SelectedIndex = 0 assumes the distribution code list has at least one item; otherwise the
    ''' assignment throws. Clearing Vm.TransId detaches the form from the previously loaded
    ''' transaction.
    ''' </summary>
    Private Sub ResetTaxData()
        chkIsCorrected.CheckState = CheckState.Unchecked
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
        txtAccountNumber.Text = String.Empty
        cbbDistributionCode.SelectedIndex = 0
        txtAmtGrossDistribution.Text = String.Empty
        txtAmtEarnings.Text = String.Empty
        txtDistrubution.Text = String.Empty
        txtDistrubution.Visible = False

        txtAmtBasis.Text = String.Empty
        txtAmtFair.Text = String.Empty
        chkIsTrustee.CheckState = CheckState.Unchecked
        chkIsPrivate.CheckState = CheckState.Unchecked
        chkIsState.CheckState = CheckState.Unchecked
        chkIsCoverdell.CheckState = CheckState.Unchecked
        chkIsBeneficiary.CheckState = CheckState.Unchecked
        Vm.TransId = String.Empty
    End Sub
    ''' <summary>
    ''' Unlike ResetTaxData, this keeps chkIsCorrected, txtAccountNumber and Vm.TransId. That way a
    ''' correction keeps its identity while its amounts and flags are re-entered.
    ''' </summary>
    Private Sub ResetTaxDataForCorrection()
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked

        cbbDistributionCode.SelectedIndex = 0
        txtAmtGrossDistribution.Text = String.Empty
        txtAmtEarnings.Text = String.Empty
        txtDistrubution.Text = String.Empty
        txtDistrubution.Visible = False

        txtAmtBasis.Text = String.Empty
        txtAmtFair.Text = String.Empty
        chkIsTrustee.CheckState = CheckState.Unchecked
        chkIsPrivate.CheckState = CheckState.Unchecked
        chkIsState.CheckState = CheckState.Unchecked
        chkIsCoverdell.CheckState = CheckState.Unchecked
        chkIsBeneficiary.CheckState = CheckState.Unchecked
    End Sub

    Private Sub lbInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click
        Dim applicationFolder As String = My.Application.Info.DirectoryPath
        ' Opens the instructions file with the desktop's program for it (xdg-open). The path is the
        ' application folder, then Vm.StrFolder, then the file name.
        System.Diagnostics.Process.Start("xdg-open", """" + System.IO.Path.Combine(applicationFolder, Vm.StrFolder, Vm.F1099QInstruction) + """")
        ' Process.Start does not wait for the viewer, so the cursor is reset as soon as the launch
        ' is requested.
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' There is no Handles clause, so this runs only for controls subscribed to it with AddHandler.
    ''' Any text change then marks the form as edited.
    ''' </summary>
    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub

    Private Sub CheckBox_CheckedChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub

    ''' <summary>
    ''' Setting Handled drops the keystroke. Only digits, Backspace and '.' get through.
    ''' Char.IsNumber also accepts non-ASCII numeric characters.
    ''' </summary>
    Private Sub AmtBox_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not Char.IsNumber(e.KeyChar) AndAlso (e.KeyChar <> ChrW(Keys.Back)) AndAlso (e.KeyChar <> "."c) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same filter as AmtBox_KeyPress, except a '-' character is also let through.
    ''' </summary>
    Private Sub AmtBox_KeyPressNegative(sender As Object, e As KeyPressEventArgs)
        If Not Char.IsNumber(e.KeyChar) AndAlso (e.KeyChar <> ChrW(Keys.Back)) AndAlso (e.KeyChar <> "-"c) AndAlso (e.KeyChar <> "."c) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Reformats an amount box when focus leaves it. MaxLength is set to 16 here, which limits
    ''' later typing but does not shorten the current text. Commas are removed before
    ''' ValidationList.FormatNumber is called.
    ''' </summary>
    Private Sub AmtBox_Leave(sender As Object, e As EventArgs)
        Dim amt As String
        Dim box As TextBox
        box = DirectCast(sender, TextBox)
        amt = box.Text
        box.MaxLength = 16
        amt = Replace(amt, ",", String.Empty)
        ' FormatNumber gets True for every box while the form is marked corrected, and for
        ' txtAmtEarnings at all times; any other box gets False. sender.name is late-bound, which
        ' needs Option Strict Off.
        If chkIsCorrected.Checked Then
            box.Text = ValidationList.FormatNumber(amt, True)
        Else
            If sender.name = "txtAmtEarnings" Then
                box.Text = ValidationList.FormatNumber(amt, True)
            Else
                box.Text = ValidationList.FormatNumber(amt, False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Void can be edited only after a stored tax row has been loaded; the resets disable it again.
    ''' </summary>
    Private Sub FillTaxData()
        If Vm.DtTax.Rows.Count > 0 Then
            chkIsVoid.Enabled = True
            ' CBool throws on DBNull.
            chkIsCorrected.CheckState = If(CBool(Vm.DtTax.Rows(0)("IsCorrected")), CheckState.Checked, CheckState.Unchecked)

            Vm.RecipientId = CInt(Vm.DtTax.Rows(0)("RecipientId").ToString())
            Vm.TransId = Vm.DtTax.Rows(0)("ClientId").ToString()

            txtAmtFair.Text = GetNumEmpty(Vm.DtTax.Rows(0)("AmtFair").ToString())
            ' Underscores and surrounding spaces are removed from the stored code before
            ' FindString looks for the first list item starting with it, so "_1_" searches for
            ' "1". When no item matches, FindString returns -1 and the selection is cleared.
            cbbDistributionCode.SelectedIndex = cbbDistributionCode.FindString(Vm.DtTax.Rows(0)("DistributionCode").ToString().Replace("_", "").Trim)
            ' A DBNull amount turns into "" through ToString, which GetNumEmpty leaves blank
            ' rather than showing 0.00.
            txtAmtGrossDistribution.Text = GetNumEmpty(Vm.DtTax.Rows(0)("AmtGrossDistribution").ToString())
            txtAmtEarnings.Text = GetNumEmpty(Vm.DtTax.Rows(0)("AmtEarnings").ToString())
            txtAmtBasis.Text = GetNumEmpty(Vm.DtTax.Rows(0)("AmtBasis").ToString())

            chkIsTrustee.CheckState = If(CBool(Vm.DtTax.Rows(0)("IsTrustee")), CheckState.Checked, CheckState.Unchecked)
            chkIsPrivate.CheckState = If(CBool(Vm.DtTax.Rows(0)("IsPrivate")), CheckState.Checked, CheckState.Unchecked)
            chkIsState.CheckState = If(CBool(Vm.DtTax.Rows(0)("IsState")), CheckState.Checked, CheckState.Unchecked)
            chkIsCoverdell.CheckState = If(CBool(Vm.DtTax.Rows(0)("IsCoverdell")), CheckState.Checked, CheckState.Unchecked)
            chkIsBeneficiary.CheckState = If(CBool(Vm.DtTax.Rows(0)("IsBeneficiary")), CheckState.Checked, CheckState.Unchecked)

            chkIsVoid.CheckState = If(CBool(Vm.DtTax.Rows(0)("IsVoid")), CheckState.Checked, CheckState.Unchecked)
            txtAccountNumber.Text = Vm.DtTax.Rows(0)("AccountNumber").ToString()
        End If
        ' Sets the year box the same way as FillData, whether or not a tax row was found.
        TxtYear.Text = BaseVm.SoftwareTaxYear.ToString().Substring(2, 2)
    End Sub

End Class
