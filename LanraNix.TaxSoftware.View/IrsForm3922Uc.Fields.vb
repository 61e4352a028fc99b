' Fills an IRS Form 3922 user control from the first row of two shared tables,
' BaseIrsFormVm.DtFiler for the filer and BaseIrsFormVm.DtTax for the recipient's tax record,
' copying each value into the view model and into the matching text box. FillData loads identity
' and address data, and FillTaxData loads the form's flags, dates and amounts. The reset methods
' clear those boxes again. The handlers wired by SetEventHandlers set BChange on edits, limit
' amount boxes to digit keys, backspace and a period, and reformat an amount when focus leaves its
' box.
Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.Enums

Partial Public Class IrsForm3922Uc
    Inherits System.Windows.Forms.UserControl


    Private Sub FillData()
        ' The recipient view model is created on demand so the property assignments below never
        ' run against Nothing.
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New RecipientVm()
        End If
        ' Only row 0 is read. With an empty table, the filer boxes and the filer view model are
        ' left exactly as they were.
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then

            'Filer
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm()
            End If
            ' The tax ID column is passed through DataEncryption.Decrypt, and the decrypted value
            ' is what goes into both the view model and txtTaxpayerNo.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString())
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1=BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2=BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString()
            txtTaxpayerNo.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            ' The two name parts are joined with one space, so an empty EntityName2 leaves a
            ' trailing space in the box.
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 & " " & Vm.CurrRecipientVm.ParentFilerVm.EntityName2
            If Vm.CurrRecipientVm.ParentFilerVm.EntityAddress Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.EntityAddress = New AddressInfo
            End If
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString()
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString()
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2

            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString()
            Dim strCountry As String
            ' The country check ignores case. For a non-US code, the name returned by
            ' Vm.GetCountry goes between state and postal code, as in "Toronto, ON, <country>,
            ' M5V". A US address gives "Austin, TX 78701".
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) <> "US" Then
                strCountry = ", " & Vm.GetCountry(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) & ", "
            Else
                strCountry = " "
            End If
            txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince & strCountry & Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode
            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm
            End If
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString()

            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number
            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = BaseIrsFormVm.DtFiler.Rows(0)("CompContactName").ToString()
            ' CInt parses the filerId text, so an empty or non-numeric value throws here after the
            ' earlier fields are already set.
            Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString())
            Vm.CurrRecipientVm.ParentFilerVm.OfficeLocationCode = BaseIrsFormVm.DtFiler.Rows(0)("CompOfficeCode").ToString()
        End If

        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            ' ParentCompany and EntityName2 are both taken from the same EntityName2 column.
            Vm.CurrRecipientVm.ParentCompany = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString()
            Vm.CurrRecipientVm.EntityName2=BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString()
            Vm.CurrRecipientVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtTax.Rows(0)("TaxId").ToString())
            txtFederalNum.Text = Vm.CurrRecipientVm.TaxId

            Vm.CurrRecipientVm.PersonNameFirst = BaseIrsFormVm.DtTax.Rows(0)("PersNameFirst").ToString()
            txtRecipientNameFirst.Text = Vm.CurrRecipientVm.PersonNameFirst.ToString()

            Vm.CurrRecipientVm.PersonNameMiddle = BaseIrsFormVm.DtTax.Rows(0)("PersNameMiddle").ToString()
            txtRecipientNameMiddleInitial.Text = Vm.CurrRecipientVm.PersonNameMiddle.ToString()

            Vm.CurrRecipientVm.PersonNameLast = BaseIrsFormVm.DtTax.Rows(0)("PersNameLast").ToString()
            txtRecipientNameLast.Text = Vm.CurrRecipientVm.PersonNameLast.ToString()

            Vm.CurrRecipientVm.PersonNameSuffix = BaseIrsFormVm.DtTax.Rows(0)("PersNameSuffix").ToString()
            txtRecipientNameSuffix.Text = Vm.CurrRecipientVm.PersonNameSuffix.ToString()
            If Vm.CurrRecipientVm.EntityAddress Is Nothing Then
                Vm.CurrRecipientVm.EntityAddress = New AddressInfo
            End If
            Vm.CurrRecipientVm.EntityAddress.AddressLine1 = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine1").ToString()
            txtRecipientAddressLine1.Text = Vm.CurrRecipientVm.EntityAddress.AddressLine1.ToString()
            Vm.CurrRecipientVm.EntityAddress.AddressLine2 = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine2").ToString()
            txtRecipientAddressLine2.Text = Vm.CurrRecipientVm.EntityAddress.AddressLine2.ToString()
            Vm.CurrRecipientVm.EntityAddress.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.EntityAddress.City = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString()
            Vm.CurrRecipientVm.EntityAddress.StateOrProvince = BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.EntityAddress.PostalCode = BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString()
            Vm.CurrRecipientVm.EntityAddress.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()
            ' Unlike the filer line, the recipient's country name is placed after the postal code,
            ' as in "Paris, IDF, 75001, <country>".
            If UCase(BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()) <> "US" Then
                Dim strCountryName As String
                strCountryName = ", " & Vm.GetCountry(Vm.CurrRecipientVm.EntityAddress.CountryCode)
                txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString() & ", " & BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString() & ", " & BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString() & strCountryName
            Else
                txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString() & ", " & BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString() & " " & BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString()
            End If
            ' Every " ," pair is removed, which collapses the gap left by an empty state. For
            ' example, "Paris, , 75001" becomes "Paris, 75001".
            txtRecipientAddressCityStateZip.Text = Replace(txtRecipientAddressCityStateZip.Text, " ,", "")

            ' Both IDs are parsed from text with CInt, and empty or non-numeric values throw.
            ' FillTaxData also sets Vm.RecipientId from the same column.
            Vm.RecipientId = CInt(BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString())

            Vm.CurrRecipientVm.Id = CInt(BaseIrsFormVm.DtTax.Rows(0)("Id").ToString())
            Vm.CurrRecipientVm.Phone.Number = BaseIrsFormVm.DtTax.Rows(0)("Phone").ToString()
            ' ControlId is only a fallback. Any account number already in the box is kept.
            If String.IsNullOrEmpty(txtAccountNumber.Text) Then
                txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("ControlId").ToString()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Turns a stored amount into display text. Blank or whitespace gives "". Otherwise commas are
    ''' stripped, the text is parsed with CDec and then formatted with grouping and two decimals.
    ''' For example, "1234567.5" becomes "1,234,567.50" and "0" becomes "0.00". Text that CDec
    ''' cannot parse throws.
    ''' </summary>
    Public Function GetNumEmpty(dbDataNum As String) As String
        If String.IsNullOrEmpty(dbDataNum.Trim()) Then
            Return ""
        Else
            dbDataNum = Replace(dbDataNum, ",", String.Empty)
            Return CDec(dbDataNum).ToString("#,###,###,##0.00")
        End If
    End Function

    Public Sub ResetWithoutRecipient()
        ' The whole control is disabled, so nothing can be edited until it is enabled again
        ' elsewhere.
        Me.Enabled = False
        ResetPayerAndRecipientData()
        ResetTaxData()
        ' BChange is cleared last, because clearing the tracked boxes raises TextChanged and would
        ' otherwise leave the flag set.
        BChange = False
    End Sub

    ''' <summary>
    ''' Only the on-screen boxes are cleared. The view model keeps its filer and recipient values.
    ''' </summary>
    Private Sub ResetPayerAndRecipientData()
        txtFilerName.Text = String.Empty
        txtFilerAddressLine1.Text = String.Empty
        txtFilerAddressLine2.Text = String.Empty
        txtFilerAddressCityStateZip.Text = String.Empty
        txtFilerPhone.Text = String.Empty
        txtTaxpayerNo.Text = String.Empty

        txtRecipientNameFirst.Text = String.Empty
        txtRecipientNameMiddleInitial.Text = String.Empty
        txtRecipientNameLast.Text = String.Empty
        txtRecipientNameSuffix.Text = String.Empty
        txtFederalNum.Text = String.Empty
        txtRecipientAddressLine1.Text = String.Empty
        txtRecipientAddressLine2.Text = String.Empty
        txtRecipientAddressCityStateZip.Text = String.Empty
    End Sub

    Private Sub ResetTaxData()
        chkIsCorrected.CheckState = CheckState.Unchecked
        ' The void box stays disabled until FillTaxData loads a tax row and enables it again.
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
        txtAccountNumber.Text = String.Empty
        txtDategranted.Text = String.Empty
        txtDateExercised.Text = String.Empty
        txtAmtFMVGrant.Text = String.Empty
        txtAmtFMVExercise.Text = String.Empty
        txtAmtExercisePrice.Text = String.Empty
        txtNumberOfShares.Text = String.Empty
        txtDateTransferred.Text = String.Empty
        txtAmtDeterminedOption.Text = String.Empty
        ' TransId is cleared along with the boxes so no transaction ID remains once the form is
        ' emptied.
        Vm.TransId = String.Empty
    End Sub

    ''' <summary>
    ''' Does the same as ResetTaxData, except that the corrected check state, the account number and
    ''' Vm.TransId are kept.
    ''' </summary>
    Private Sub ResetTaxDataForCorrection()
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
        txtDategranted.Text = String.Empty
        txtDateExercised.Text = String.Empty
        txtAmtFMVGrant.Text = String.Empty
        txtAmtFMVExercise.Text = String.Empty
        txtAmtExercisePrice.Text = String.Empty
        txtNumberOfShares.Text = String.Empty
        txtDateTransferred.Text = String.Empty
        txtAmtDeterminedOption.Text = String.Empty
    End Sub

    Private Sub lbInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click
        ' Opens the form's instruction file with the desktop's program for it (xdg-open), using a
        ' path relative to the application folder.
        Process.Start("xdg-open", """" & System.IO.Path.Combine(My.Application.Info.DirectoryPath, Vm.StrFolder, Vm.F3922Instruction) & """")
        ' The cursor is returned to the default once the viewer has been launched.
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs)
        ' These two handlers have no Handles clause. They only run for the controls that
        ' SetEventHandlers attaches them to.
        BChange = True
    End Sub
    Private Sub CheckBox_CheckedChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub

    Private Sub AmtBox_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' Accepts keys that Char.IsNumber accepts, plus backspace and the period (character 46).
        ' Commas, minus signs and letters are swallowed. Text that is pasted in does not go
        ' through this check.
        If Not (Char.IsNumber(e.KeyChar) OrElse e.KeyChar = Chr(Keys.Back) OrElse e.KeyChar = Chr(46)) Then
            e.Handled = True
        End If
    End Sub

    Private Sub AmtBox_Leave(sender As Object, e As EventArgs)
        Dim txtSubject As TextBox = sender
        Dim Amt As String = txtSubject.Text
        ' MaxLength limits further typing only. Text already longer than 16 characters is not cut.
        txtSubject.MaxLength = 16
        Amt = Replace(Amt, ",", String.Empty)
        ' Commas are removed before formatting. The second argument to ValidationList.FormatNumber
        ' follows the corrected check box, so the same amount can be formatted differently on a
        ' corrected form.
        If chkIsCorrected.Checked Then
            txtSubject.Text = ValidationList.FormatNumber(Amt, True)
        Else
            txtSubject.Text = ValidationList.FormatNumber(Amt, False)
        End If
    End Sub

    Private Sub FillTaxData()
        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            ' The void box is enabled only when a tax row exists, which reverses the disabling
            ' done by the reset methods.
            chkIsVoid.Enabled = True
            chkIsCorrected.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsCorrected")), CheckState.Checked, CheckState.Unchecked)
            Vm.RecipientId = CInt(BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString())
            ' Vm.TransId comes from the ClientId column, not from a column named for the
            ' transaction.
            Vm.TransId = BaseIrsFormVm.DtTax.Rows(0)("ClientId").ToString()
            chkIsVoid.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsVoid")), CheckState.Checked, CheckState.Unchecked)
            txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("AccountNumber").ToString()
            ' An empty date column leaves the box untouched, so a value from before stays unless a
            ' reset ran first. A non-empty value is parsed with CDate and shown as MM/dd/yyyy.
            If Not String.IsNullOrEmpty(BaseIrsFormVm.DtTax.Rows(0)("DateExercised").ToString()) Then
                txtDateExercised.Text = CDate(BaseIrsFormVm.DtTax.Rows(0)("DateExercised").ToString()).ToString("MM/dd/yyyy")
            End If
            If Not String.IsNullOrEmpty(BaseIrsFormVm.DtTax.Rows(0)("Dategranted").ToString()) Then
                txtDategranted.Text = CDate(BaseIrsFormVm.DtTax.Rows(0)("Dategranted").ToString()).ToString("MM/dd/yyyy")
            End If
            If Not String.IsNullOrEmpty(BaseIrsFormVm.DtTax.Rows(0)("DateTransferred").ToString()) Then
                txtDateTransferred.Text = CDate(BaseIrsFormVm.DtTax.Rows(0)("DateTransferred").ToString()).ToString("MM/dd/yyyy")
            End If
            txtAmtFMVGrant.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtFMVGrant").ToString())
            txtAmtFMVExercise.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtFMVExercise").ToString())
            txtAmtExercisePrice.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtExercisePrice").ToString().Trim())
            ' The number of shares is only trimmed, not passed through GetNumEmpty, so it is shown
            ' exactly as stored without grouping or decimals.
            txtNumberOfShares.Text = BaseIrsFormVm.DtTax.Rows(0)("NumberOfShares").ToString().Trim()
            txtAmtDeterminedOption.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtDeterminedOption").ToString().Trim())

            ' The three date boxes are set back to black text every time tax data is loaded.
            txtDateExercised.ForeColor=Color.Black
            txtDategranted.ForeColor = Color.Black
            txtDateTransferred.ForeColor = Color.Black
        End If

    End Sub

    ''' <summary>
    ''' Attaches the change, key and leave handlers at run time. Only chkIsCorrected and the tax
    ''' boxes set BChange, while the filer and recipient boxes and chkIsVoid do not. The key filter
    ''' and the amount formatting apply to the four amount boxes only, so txtNumberOfShares takes
    ''' any key.
    ''' </summary>
    Private Sub SetEventHandlers()

        'Taxpayer Info
        AddHandler chkIsCorrected.CheckedChanged, AddressOf CheckBox_CheckedChanged

        'Tax Info
        AddHandler txtAccountNumber.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtDategranted.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtDateExercised.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtFMVGrant.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtFMVExercise.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtExercisePrice.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtNumberOfShares.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtDateTransferred.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtDeterminedOption.TextChanged, AddressOf TextBox_TextChanged

        'Numbers Only
        AddHandler txtAmtFMVGrant.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtFMVExercise.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtExercisePrice.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtDeterminedOption.KeyPress, AddressOf AmtBox_KeyPress

        'Amount Formatting
        AddHandler txtAmtFMVGrant.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtFMVExercise.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtExercisePrice.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtDeterminedOption.Leave, AddressOf AmtBox_Leave

    End Sub

End Class
