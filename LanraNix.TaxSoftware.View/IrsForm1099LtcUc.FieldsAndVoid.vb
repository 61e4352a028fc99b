' Fills the 1099-LTC panel's payer and recipient boxes from the shared DtFiler and DtTax tables
' and clears its boxes in layers: payer and recipient, all tax data, or only the fields a
' correction re-enters. It filters keys in the amount, date, TIN and postal boxes and formats
' amounts on leave. Checking Void calls CanDelete, which asks the user, through the parent
' DataList, to delete, correct or cancel, and records the choice in DataList.IsDeleted. Delete
' runs only when CanDelete returns True. Choosing correction checks Corrected, clears the tax
' fields and shows CorrectMessage. Text and check changes set BChange.
Imports System.IO
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Public Class IrsForm1099LtcUc
    Inherits UserControl

    ''' <summary>
    ''' The payer from DtFiler (FillPayerData) and the recipient from DtTax, first rows only.
    ''' </summary>
    Private Sub FillData()
        ' The payer comes first. Each recipient value is then stored in CurrRecipientVm and shown
        ' from it, so the boxes and the view model agree.
        FillPayerData()
        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            Dim row As DataRow = BaseIrsFormVm.DtTax.Rows(0)
            Vm.CurrRecipientVm.ParentCompany = row("EntityName2").ToString
            Vm.CurrRecipientVm.EntityName2 = row("EntityName2").ToString
            txtCompanyName.Text = Vm.CurrRecipientVm.ParentCompany
            ' The TaxId column holds the value in encrypted form; DataEncryption.Decrypt gives the
            ' value that is stored and shown.
            Vm.CurrRecipientVm.TaxId = DataEncryption.Decrypt(row("TaxId").ToString)
            txtFederalNum.Text = Vm.CurrRecipientVm.TaxId
            Vm.CurrRecipientVm.PersonNameFirst = row("PersNameFirst").ToString
            txtRecipientNameFirst.Text = Vm.CurrRecipientVm.PersonNameFirst
            Vm.CurrRecipientVm.PersonNameMiddle = row("PersNameMiddle").ToString
            txtRecipientNameMiddleInitial.Text = Vm.CurrRecipientVm.PersonNameMiddle
            Vm.CurrRecipientVm.PersonNameLast = row("PersNameLast").ToString
            txtRecipientNameLast.Text = Vm.CurrRecipientVm.PersonNameLast
            Vm.CurrRecipientVm.PersonNameSuffix = row("PersNameSuffix").ToString
            txtRecipientNameSuffix.Text = Vm.CurrRecipientVm.PersonNameSuffix
            ' The address object is created when missing so that the assignments below have a
            ' target.
            If Vm.CurrRecipientVm.EntityAddress Is Nothing Then
                Vm.CurrRecipientVm.EntityAddress = New AddressInfo
            End If
            Vm.CurrRecipientVm.EntityAddress.AddressLine1 = row("AddressStreetLine1").ToString
            txtRecipientAddressLine1.Text = Vm.CurrRecipientVm.EntityAddress.AddressLine1
            Vm.CurrRecipientVm.EntityAddress.AddressLine2 = row("AddressStreetLine2").ToString
            txtRecipientAddressLine2.Text = Vm.CurrRecipientVm.EntityAddress.AddressLine2
            Vm.CurrRecipientVm.EntityAddress.City = row("AddressCity").ToString
            Vm.CurrRecipientVm.EntityAddress.StateOrProvince = row("AddressStateOrProvince").ToString
            Vm.CurrRecipientVm.EntityAddress.CountryCode = row("AddressCountryCode").ToString
            Vm.CurrRecipientVm.EntityAddress.PostalCode = row("AddressPostalCode").ToString
            ' As the other panels: "City, ST 12345", or "City, Province, Postal, Country" abroad.
            If UCase(Vm.CurrRecipientVm.EntityAddress.CountryCode) <> "US" Then
                ' The country test ignores case, so "us" also gets the US form. Abroad, GetCountry
                ' turns the code into the name that ends the line.
                txtRecipientAddressCityStateZip.Text = Vm.CurrRecipientVm.EntityAddress.City & ", " & Vm.CurrRecipientVm.EntityAddress.StateOrProvince & ", " &
                    Vm.CurrRecipientVm.EntityAddress.PostalCode & ", " & Vm.GetCountry(Vm.CurrRecipientVm.EntityAddress.CountryCode)
            Else
                txtRecipientAddressCityStateZip.Text = Vm.CurrRecipientVm.EntityAddress.City & ", " & Vm.CurrRecipientVm.EntityAddress.StateOrProvince & " " &
                    Vm.CurrRecipientVm.EntityAddress.PostalCode
            End If
            ' Removing " ," drops the gap an empty part leaves. For example, "Paris" with an empty
            ' province and postal 75001 gives "Paris, , 75001, …", which becomes "Paris, 75001,
            ' …".
            txtRecipientAddressCityStateZip.Text = Replace(txtRecipientAddressCityStateZip.Text, " ,", "")
            ' The ids are parsed from the row's text: RecipientId goes to the panel's Vm and Id to
            ' the recipient view model.
            Vm.RecipientId = CInt(row("RecipientId").ToString)
            Vm.CurrRecipientVm.Id = CInt(row("Id").ToString)
            Vm.CurrRecipientVm.Phone.Number = row("Phone").ToString
            ' ControlId fills the account number only when the box is empty, so a number already
            ' typed is kept.
            If String.IsNullOrEmpty(txtAccountNumber.Text) Then
                txtAccountNumber.Text = row("ControlId").ToString
            End If
        End If
        ' The year box shows the third and fourth characters of SoftwareTaxYear, the last two
        ' digits of a four-digit year.
        txtYear.Text = BaseVm.SoftwareTaxYear.ToString.Substring(2, 2)
    End Sub

    ''' <summary>
    ''' Blank gives ""; otherwise the stored amount with thousands separators and two decimals.
    ''' </summary>
    Public Function GetNumEmpty(dbDataNum As String) As String
        ' Input that is only whitespace counts as blank.
        If String.IsNullOrEmpty(dbDataNum.Trim()) Then
            Return ""
        End If
        ' Commas are stripped so that a formatted value parses again: "1,234.5" becomes 1234.5 and
        ' then "1,234.50", and ".5" becomes "0.50". Text that isn't a number makes CDec throw.
        Return CDec(Replace(dbDataNum, ",", String.Empty)).ToString("#,###,###,##0.00")
    End Function

    ''' <summary>
    ''' Clears the payer boxes, then the recipient boxes through ResetOnlyRecipientData, then the
    ''' year.
    ''' </summary>
    Private Sub ResetPayerAndRecipientData()
        txtFilerName.Text = String.Empty
        txtFilerAddressLine1.Text = String.Empty
        txtFilerAddressLine2.Text = String.Empty
        txtFilerAddressCityStateZip.Text = String.Empty
        txtFilerPhone.Text = String.Empty
        txtTaxpayerNo.Text = String.Empty
        ResetOnlyRecipientData()
        txtYear.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Clears Corrected and the account number as well. It then empties TransId, which
    ''' chkIsCorrected_Click reads as meaning there is no saved return to restore.
    ''' </summary>
    Private Sub ResetTaxData()
        chkIsCorrected.CheckState = CheckState.Unchecked
        txtAccountNumber.Text = String.Empty
        ResetTaxDataForCorrection()
        Vm.TransId = String.Empty
    End Sub

    ''' <summary>
    ''' Clears only what a correction re-enters, keeping Corrected and the account number. Void is
    ''' also disabled and unchecked. Runs when Corrected is checked or when CanDelete chooses
    ''' correction.
    ''' </summary>
    Private Sub ResetTaxDataForCorrection()
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
        txtAmtGrossBenefits.Text = String.Empty
        txtAmtDeathBenefits.Text = String.Empty
        chkIsQualifiedContract.CheckState = CheckState.Unchecked
        chkIsPerDiem.CheckState = CheckState.Unchecked
        chkIsReimbursed.CheckState = CheckState.Unchecked
        chkIsChronically.CheckState = CheckState.Unchecked
        chkIsTerminally.CheckState = CheckState.Unchecked
        txtInsuredTaxId.Text = String.Empty
        txtInsuredName1.Text = String.Empty
        txtInsuredName2.Text = String.Empty
        txtInsuredAddress1.Text = String.Empty
        txtInsuredCity.Text = String.Empty
        txtInsuredProvince.Text = String.Empty
        txtInsuredZip.Text = String.Empty
        DtpCertified.Text = String.Empty
    End Sub

    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs)
        ' Marks the panel as changed since its data was last loaded or saved.
        BChange = True
    End Sub

    Private Sub CheckBox_CheckedChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub

    ''' <summary>
    ''' Lets through digits, Backspace and "."; AmtBox_Leave formats the result.
    ''' </summary>
    Private Sub AmtBox_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' A key is dropped by setting Handled; only typed characters are filtered here.
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ControlChars.Back AndAlso e.KeyChar <> "."c Then
            e.Handled = True
        End If
    End Sub

    Private Sub AmtBox_Leave(sender As Object, e As EventArgs)
        Dim box As TextBox = DirectCast(sender, TextBox)
        ' MaxLength is set to 16 on every leave. The text loses its commas before
        ' ValidationList.FormatNumber, which also receives the Corrected state.
        box.MaxLength = 16
        box.Text = ValidationList.FormatNumber(Replace(box.Text, ",", String.Empty), chkIsCorrected.Checked)
    End Sub

    Private Sub lbInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click, Label15.Click
        ' The instruction file opens in the desktop's viewer for its type.
        Process.Start("xdg-open", """" & Path.Combine(My.Application.Info.DirectoryPath, Vm.StrFolder, Vm.F1099LtcInstruction) & """")
        ' Puts the cursor back to the default once the viewer has been launched.
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Only checking Void acts. CanDelete unchecks Void on every path but deletion, which raises
    ''' this handler again with Checked False, so nothing repeats.
    ''' </summary>
    Private Sub chkIsVoid_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsVoid.CheckedChanged
        If chkIsVoid.Checked Then
            If Not CanDelete() Then
                chkIsVoid.CheckState = CheckState.Unchecked
            Else
                Delete()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checking Corrected clears the tax fields; unchecking restores the saved ones.
    ''' </summary>
    Private Sub chkIsCorrected_Click(sender As Object, e As EventArgs) Handles chkIsCorrected.Click
        ' Click fires after the box toggles, so Checked is the new state. Unchecking restores the
        ' saved values through FillTaxData only when a return is loaded, that is, when TransId is
        ' set.
        If chkIsCorrected.Checked Then
            ResetTaxDataForCorrection()
        Else
            If Not String.IsNullOrEmpty(Vm.TransId) Then
                FillTaxData()
            End If
            chkIsCorrected.CheckState = CheckState.Unchecked
        End If
    End Sub

    Private Sub txtAccountNumber_Leave(sender As Object, e As EventArgs) Handles txtAccountNumber.Leave
        ' A non-empty account number goes through StringUtil.AlphaNumericOnly on leave.
        If Not String.IsNullOrEmpty(txtAccountNumber.Text) Then
            txtAccountNumber.Text = StringUtil.AlphaNumericOnly(txtAccountNumber.Text)
        End If
    End Sub

    Private Sub DtpCertified_Enter(sender As Object, e As EventArgs) Handles DtpCertified.Enter
        ' The "MM/DD/YYYY" placeholder is cleared on entry and the text turns black for typing.
        If DtpCertified.Text = "MM/DD/YYYY" Then
            DtpCertified.Text = ""
        End If
        DtpCertified.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' The date takes digits and Backspace; its slashes come from DtpCertified_KeyUp.
    ''' </summary>
    Private Sub DtpCertified_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DtpCertified.KeyPress
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The TIN takes digits, "-" and Backspace; txtInsuredTaxId_Leave formats it.
    ''' </summary>
    Private Sub txtInsuredTaxId_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtInsuredTaxId.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "-"c AndAlso e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' A ZIP or foreign postal code: letters, digits, spaces, "-" and Backspace.
    ''' </summary>
    Private Sub txtInsuredZip_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtInsuredZip.KeyPress
        If Not Char.IsLetterOrDigit(e.KeyChar) AndAlso e.KeyChar <> " "c AndAlso e.KeyChar <> "-"c AndAlso e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' True when this call deletes the return. A corrected form is never voided; a printed one
    ''' may be corrected instead, an unprinted one only deleted.
    ''' </summary>
    Public Function CanDelete() As Boolean
        ' Requires the panel to sit in a DataList. The form's description serves as the message
        ' title and as the argument to IsPrinted1099Ltc.
        Dim m As DataList = TryCast(ParentForm, DataList)
        Dim form As String = EnumUtil.GetEnumDescription(m.SelectedIrsForm)
        ' A corrected return is refused outright, with Void unchecked and IsDeleted left False.
        If chkIsCorrected.Checked Then
            MsgBox(BaseIrsFormVm.VoidCorrectedForm, MsgBoxStyle.Critical, form)
            chkIsVoid.CheckState = CheckState.Unchecked
            m.IsDeleted = False
            Return False
        End If
        ' IsPrinted1099Ltc returns text, compared with True.ToString, which is "True".
        If Vm.IsPrinted1099Ltc(form) = True.ToString Then
            ' Yes means Correct Form, No means Delete Form, and the third button, Cancel, is the
            ' default.
            StringUtil.RetVar = MyMsg.XMsgBox(BaseIrsFormVm.VoidPrintedForm, form, MyMsg.FlagType.MB_YESNOCANCEL + MyMsg.FlagType.MB_ICONQUESTION,
                                              MyMsg.DefaultButton.Button3, 0, 0, "Correct Form", "Delete Form", "Cancel", Nothing, 0)
        Else
            ' In this prompt Yes is Cancel and No is Delete Form, and the second button, Delete
            ' Form, is the default.
            StringUtil.RetVar = MyMsg.XMsgBox(BaseIrsFormVm.VoidRegularForm, form, MyMsg.FlagType.MB_YESNO + MyMsg.FlagType.MB_ICONQUESTION,
                                              MyMsg.DefaultButton.Button2, 0, 0, "Cancel", "Delete Form", Nothing, Nothing, 0)
            ' Here Yes is Cancel.
            If StringUtil.RetVar = MsgBoxResult.Yes Then StringUtil.RetVar = MsgBoxResult.Cancel
        End If
        ' Only No leads to deletion. IsDeleted records the outcome on the parent DataList for its
        ' own use.
        If StringUtil.RetVar = MsgBoxResult.No Then
            m.IsDeleted = True
            Return True
        End If
        chkIsVoid.CheckState = CheckState.Unchecked
        m.IsDeleted = False
        ' Yes here can only come from the printed prompt, so it means correction. Setting Checked
        ' in code does not raise Click, so the tax fields are cleared directly before
        ' CorrectMessage opens modally.
        If StringUtil.RetVar = MsgBoxResult.Yes Then
            chkIsCorrected.Checked = True
            ResetTaxDataForCorrection()
            Dim correctMessage As New CorrectMessage()
            correctMessage.ShowDialog(Me)
        End If
        Return False
    End Function
End Class
