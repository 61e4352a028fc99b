' Fills the 1099-OID panel's payer boxes from the first DtFiler row and clears its recipient
' boxes. It filters keys for the panel, the state boxes and the read-only year box, and runs the
' void flow. Checking Void calls CanDelete, which asks through the parent DataList whether to
' delete, correct or cancel and sets DataList.IsDeleted. Delete runs only when CanDelete returns
' True. Correction checks Corrected, clears the tax fields and shows CorrectMessage.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Public Class IrsForm1099OidUc
    Inherits UserControl

    ''' <summary>
    ''' The payer from the first DtFiler row.
    ''' </summary>
    Private Sub FillPayerData()
        ' CurrRecipientVm must exist because the payer is attached to it as ParentFilerVm.
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New RecipientVm
        End If
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            Dim payer As New FilerVm(BaseIrsFormVm.DtFiler.Rows(0))
            Vm.CurrRecipientVm.ParentFilerVm = payer
            txtTaxpayerNo.Text = payer.TaxId
            txtFilerName.Text = payer.EntityName1 & " " & payer.EntityName2
            txtFilerAddressLine1.Text = payer.EntityAddress.AddressLine1
            txtFilerAddressLine2.Text = payer.EntityAddress.AddressLine2
            ' In the US this gives "City, ST 12345". Abroad, the country name comes before the
            ' postal code: "City, Province, Country, Postal", the reverse of the recipient line's
            ' order.
            txtFilerAddressCityStateZip.Text = payer.EntityAddress.City & ", " & payer.EntityAddress.StateOrProvince &
                If(UCase(payer.EntityAddress.CountryCode) <> "US", ", " & Vm.GetCountry(payer.EntityAddress.CountryCode) & ", ", " ") & payer.EntityAddress.PostalCode
            txtFilerPhone.Text = payer.Phone.Number
        End If
    End Sub

    ''' <summary>
    ''' Touches only the recipient boxes; the payer and tax fields keep their values.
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
    ''' Keys that reach the panel itself: digits and Backspace only.
    ''' </summary>
    Private Sub IrsForm1099OidUc_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Only checking Void acts. CanDelete unchecks Void on every path but deletion, and that
    ''' re-raises this handler with Checked False.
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
        ' Click fires after the toggle, so Checked is the new state. Saved values come back only
        ' when TransId shows a loaded return.
        If chkIsCorrected.Checked Then
            ResetTaxDataForCorrection()
        Else
            If Not String.IsNullOrEmpty(Vm.TransId) Then
                FillTaxData()
            End If
            chkIsCorrected.CheckState = CheckState.Unchecked
        End If
    End Sub

    ''' <summary>
    ''' A state is two letters.
    ''' </summary>
    Private Sub txtState_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtState1.KeyPress, txtState2.KeyPress
        ' Only letters and Backspace get through; the length is not limited here.
        If Not Char.IsLetter(e.KeyChar) AndAlso e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The state shows in capitals as it is typed.
    ''' </summary>
    Private Sub txtState_KeyUp(sender As Object, e As KeyEventArgs) Handles txtState1.KeyUp, txtState2.KeyUp
        Dim box As TextBox = DirectCast(sender, TextBox)
        ' The text is rewritten only when it holds lowercase. The caret is then moved to the end,
        ' because assigning Text moves it.
        If box.Text <> UCase(box.Text) Then
            box.Text = UCase(box.Text)
            box.SelectionStart = box.Text.Length
        End If
    End Sub

    Private Sub txtStateIDNo_Leave(sender As Object, e As EventArgs) Handles txtStateIDNo1.Leave, txtStateIDNo2.Leave
        Dim box As TextBox = DirectCast(sender, TextBox)
        ' The state id is trimmed and upper-cased on leave.
        box.Text = box.Text.Trim.ToUpper
    End Sub

    ''' <summary>
    ''' The year box takes no typing.
    ''' </summary>
    Private Sub txtYear_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtYear.KeyPress
        ' Every typed character is dropped, so the year shown by FillData stays as set.
        e.Handled = True
    End Sub

    Private Sub txtYear_KeyDown(sender As Object, e As KeyEventArgs) Handles txtYear.KeyDown
        ' Key presses are marked handled here as well as in KeyPress.
        e.Handled = True
    End Sub

    ''' <summary>
    ''' True when this call deletes the return. A corrected form is never voided; a printed one
    ''' may be corrected instead, an unprinted one only deleted.
    ''' </summary>
    Public Function CanDelete() As Boolean
        ' Requires the panel to sit in a DataList. The form's description titles the prompts and
        ' goes to IsPrinted1099Oid.
        Dim m As DataList = TryCast(ParentForm, DataList)
        Dim form As String = EnumUtil.GetEnumDescription(m.SelectedIrsForm)
        ' A corrected return is refused, with Void unchecked and IsDeleted left False.
        If chkIsCorrected.Checked Then
            MsgBox(BaseIrsFormVm.VoidCorrectedForm, MsgBoxStyle.Critical, form)
            chkIsVoid.CheckState = CheckState.Unchecked
            m.IsDeleted = False
            Return False
        End If
        ' IsPrinted1099Oid returns text, compared with "True".
        If Vm.IsPrinted1099Oid(form) = True.ToString Then
            ' Yes means Correct Form, No means Delete Form, and Cancel is the default.
            StringUtil.RetVar = MyMsg.XMsgBox(BaseIrsFormVm.VoidPrintedForm, form, MyMsg.FlagType.MB_YESNOCANCEL + MyMsg.FlagType.MB_ICONQUESTION,
                                              MyMsg.DefaultButton.Button3, 0, 0, "Correct Form", "Delete Form", "Cancel", Nothing, 0)
        Else
            ' In this prompt Yes is Cancel and No is Delete Form; Delete Form is the default.
            StringUtil.RetVar = MyMsg.XMsgBox(BaseIrsFormVm.VoidRegularForm, form, MyMsg.FlagType.MB_YESNO + MyMsg.FlagType.MB_ICONQUESTION,
                                              MyMsg.DefaultButton.Button2, 0, 0, "Cancel", "Delete Form", Nothing, Nothing, 0)
            ' Here Yes is Cancel.
            If StringUtil.RetVar = MsgBoxResult.Yes Then StringUtil.RetVar = MsgBoxResult.Cancel
        End If
        ' Only No deletes. IsDeleted records the outcome on the parent DataList.
        If StringUtil.RetVar = MsgBoxResult.No Then
            m.IsDeleted = True
            Return True
        End If
        chkIsVoid.CheckState = CheckState.Unchecked
        m.IsDeleted = False
        ' Yes comes only from the printed prompt and means correction. The tax fields are cleared
        ' directly because setting Checked in code does not raise Click.
        If StringUtil.RetVar = MsgBoxResult.Yes Then
            chkIsCorrected.Checked = True
            ResetTaxDataForCorrection()
            Dim correctMessage As New CorrectMessage()
            correctMessage.ShowDialog(Me)
        End If
        Return False
    End Function
End Class
