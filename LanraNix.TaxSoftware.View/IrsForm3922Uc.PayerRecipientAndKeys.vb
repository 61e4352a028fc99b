' Drives the payer and recipient panels of the Form 3922 user control and the input rules for its
' date, share and account fields. Clicking a recipient or payer field opens a modal Filer dialog.
' Afterwards the control reloads payer and recipient data through Vm and FillData, and it
' reselects the matching row in the grids of the parent DataList form. The three date boxes share
' _changeCode: KeyDown writes it, and TextChanged and KeyUp read it to decide whether to append a
' slash. A gray "MM/DD/YYYY" placeholder is cleared when a date box is entered or clicked.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Public Class IrsForm3922Uc
    Inherits UserControl

    ''' <summary>
    ''' Accepts only characters Char.IsNumber reports as numeric, plus Backspace. A typed "/" is
    ''' therefore rejected, so slashes in the date boxes come only from the auto-insert in
    ''' DateBox_TextChanged and DateBox_KeyUp.
    ''' </summary>
    Private Sub IrsForm3922UC_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtDategranted.KeyPress, txtDateExercised.KeyPress, txtDateTransferred.KeyPress, Me.KeyPress
        If Not Char.IsNumber(e.KeyChar) = True AndAlso e.KeyChar <> Chr(Keys.Back) Then
            e.Handled = True
        End If
    End Sub

    Private Sub Recipient_Click(sender As Object, e As EventArgs) Handles txtFederalNum.Click, txtRecipientAddressLine2.Click, txtRecipientAddressLine1.Click, txtRecipientAddressCityStateZip.Click, txtRecipientNameSuffix.Click

        ' The parent form is expected to be a DataList, and its two grids are read below. Without
        ' a TransId, the current row of the not-ready grid is stored in _fillNum, falling back to
        ' 0 when no cell is current. With a TransId, the ready grid's row is stored in
        ' _readyFillNum so it can be reselected after the dialog.
        Dim dataList = TryCast(ParentForm, DataList)
        If String.IsNullOrEmpty(Vm.TransId) Then


            If dataList.dgvRecipFormsNotReadyForFiling.CurrentCell Is Nothing Then
                _fillNum = 0
            Else
                _fillNum = dataList.dgvRecipFormsNotReadyForFiling.CurrentCell.RowIndex
            End If
        Else
            _readyFillNum = dataList.dgvRecipFormsReadyForFiling.CurrentCell.RowIndex
        End If
        Dim frm As Filer
        ' An empty last name together with an empty city/state/zip box is treated as no recipient,
        ' so the dialog opens with no recipient model and CheckSave set to "save".
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text) Then
            frm = New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Nothing, Filer.EntityTypeEnum.F1099Recipient) With {.CheckSave = "save", .StartPosition = FormStartPosition.CenterParent}
            ' Unless the dialog is cancelled, the recipient list is refreshed, both panels are
            ' cleared and the control is disabled until a record is chosen.
            If frm.ShowDialog() <> DialogResult.Cancel Then
                dataList.CollectingRecipients()
                ResetPayerAndRecipientData()
                Me.Enabled = False
            End If

            ' After the dialog, CheckSave is switched to "return" and SaveData is called before
            ' Dispose. The recipient is reloaded only when SaveData returns an empty collection.
            frm.CheckSave = "return"
            Dim messageCount = frm.SaveData().Count
            frm.Dispose()
            If messageCount = 0 Then
                dataList.CollectingRecipients()

                ' Row 0 of the not-ready grid is selected. Column 0 holds the recipient id, and
                ' the current cell is set to column 1 of that row. The recipient is loaded under
                ' DataList.SelectedFiler, and the method returns early.
                If dataList.dgvRecipFormsNotReadyForFiling.Rows.Count > 0 Then

                    dataList.dgvRecipFormsNotReadyForFiling.Rows(0).Selected = True

                    Dim recId = dataList.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value

                    Vm.RecipientId = dataList.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value
                    dataList.dgvRecipFormsNotReadyForFiling.CurrentCell = dataList.dgvRecipFormsNotReadyForFiling(1, 0)
                    Vm.RetrieveRecipientData(recId, dataList.SelectedFiler.id)
                    FillData()
                    Return
                End If
            End If
        Else
            ' An existing recipient is edited: its model is rebuilt from Vm.RecipientId and passed
            ' to the dialog.
            Dim recipientVm = New RecipientVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Vm.RecipientId)
            frm = New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, recipientVm, Filer.EntityTypeEnum.F1099Recipient)
            frm.ShowDialog()
            frm.Dispose()
            ' Payer and recipient are reloaded before FillData, so edits made in the dialog appear
            ' on the form. The grids are then refreshed.
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.id, Vm.CurrRecipientVm.ParentFilerVm.id)
            FillData()
            dataList.CollectingRecipients()

            ' The row stored before the dialog is reselected. For example, with _readyFillNum = 3,
            ' row 3 of the ready grid becomes current, and its column-0 id is reloaded into the
            ' form. For a not-ready form, the row is only selected.
            If Not String.IsNullOrEmpty(Vm.TransId) Then

                dataList.dgvRecipFormsReadyForFiling.Rows(_readyFillNum).Selected = True
                dataList.dgvRecipFormsReadyForFiling.CurrentCell = dataList.dgvRecipFormsReadyForFiling(1, _readyFillNum)

                Dim recId = dataList.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value
                Vm.RecipientId = dataList.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value

                Vm.RetrieveRecipientData(recId, dataList.SelectedFiler.id)
                FillData()
            Else
                dataList.dgvRecipFormsNotReadyForFiling.Rows(_fillNum).Selected = True
            End If

        End If

    End Sub

    Private Sub Payer_Click(sender As Object, e As EventArgs) Handles txtTaxpayerNo.Click, txtFilerName.Click, txtFilerAddressLine1.Click, txtFilerAddressLine2.Click, txtFilerAddressCityStateZip.Click, txtFilerPhone.Click

        ' The payer is edited in its own FilerVm, built from the parent filer id. Both kind combos
        ' are bound to Key/Value lists of enum descriptions before GetData is called.
        Dim fVm As New FilerVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm.Id, String.Empty)
        Dim frm = New Filer(_currMdiHostVm, fVm, Nothing, Filer.EntityTypeEnum.FFiler)
        frm.cboKindOfPayer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfPayerEnum)()
        frm.cboKindOfPayer.DisplayMember = "Value"
        frm.cboKindOfPayer.ValueMember = "Key"
        frm.cboKindOfEmployer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfEmployerEnum)()
        frm.cboKindOfEmployer.DisplayMember = "Value"
        frm.cboKindOfEmployer.ValueMember = "Key"
        frm.GetData()
        frm.StartPosition = FormStartPosition.CenterParent


        ' The dialog is owned by this control and is disposed as soon as it closes.
        frm.ShowDialog(Me)
        frm.Dispose()


        ' An empty first and last name is read as no recipient on the form. The form is then reset
        ' for a new entry under this payer instead of reloading a recipient.
        If String.IsNullOrEmpty(txtRecipientNameFirst.Text) AndAlso String.IsNullOrEmpty(txtRecipientNameLast.Text) Then
            SetNewViewModelByBtn(Vm.CurrRecipientVm.ParentFilerVm.Id)
        Else
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
        End If
    End Sub
    ''' <summary>
    ''' Switches the form to a blank entry under the given payer. It loads and shows the payer,
    ''' clears the recipient and tax fields, and stores the id in _payerId. It also puts the gray
    ''' placeholder back in all three date boxes, clears BChange and re-enables the control.
    ''' </summary>
    Public Sub SetNewViewModelByBtn(ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        FillPayerData()
        ResetOnlyRecipientData()
        ResetTaxData()
        _payerId = filer
        txtDategranted.Text = "MM/DD/YYYY"
        Me.txtDategranted.ForeColor = Color.Gray
        Me.txtDateExercised.Text = "MM/DD/YYYY"
        Me.txtDateExercised.ForeColor = Color.Gray
        Me.txtDateTransferred.Text = "MM/DD/YYYY"
        Me.txtDateTransferred.ForeColor = Color.Gray
        BChange = False
        Me.Enabled = True
    End Sub
    Private Sub FillPayerData()

        ' Copies row 0 of the shared BaseIrsFormVm.DtFiler into the parent filer model and the
        ' payer text boxes. Missing model objects (recipient, filer, address, phone) are created
        ' first so the assignments below have a target. When DtFiler has no rows, nothing changes.
        If Me.Vm.CurrRecipientVm Is Nothing Then
            Me.Vm.CurrRecipientVm = New RecipientVm()

        End If
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            If Me.Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                Me.Vm.CurrRecipientVm.ParentFilerVm = New FilerVm()

            End If
            ' TaxId is stored encrypted in the table and is decrypted before it is kept and shown.
            Me.Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0).Item("TaxId").ToString())
            Me.Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0).Item("EntityName1").ToString()
            Me.Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0).Item("EntityName2").ToString()
            Me.txtTaxpayerNo.Text = Me.Vm.CurrRecipientVm.ParentFilerVm.TaxId
            ' The two name parts are joined with a single space, which leaves a trailing space
            ' when EntityName2 is empty.
            Me.txtFilerName.Text = Me.Vm.CurrRecipientVm.ParentFilerVm.EntityName1 & " " & Me.Vm.CurrRecipientVm.ParentFilerVm.EntityName2
            If Me.Vm.CurrRecipientVm.ParentFilerVm.EntityAddress Is Nothing Then
                Me.Vm.CurrRecipientVm.ParentFilerVm.EntityAddress = New AddressInfo()

            End If
            Me.Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressStreetLine1").ToString
            Me.txtFilerAddressLine1.Text = Me.Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1

            Me.Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressStreetLine2").ToString
            Me.txtFilerAddressLine2.Text = Me.Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2
            Me.Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressCountryCode").ToString()
            Me.Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressCity").ToString
            Me.Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressStateOrProvince").ToString
            Me.Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressPostalCode").ToString

            ' UCase makes the check case-insensitive. For "US" the separator is one space, giving
            ' "Austin, TX 78701". For any other code, the name from GetCountry is inserted, giving
            ' "City, ST, <country>, postal".
            Dim country As String = If(UCase(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) <> "US", ", " & Vm.GetCountry(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) & ", ", " ")
            Me.txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince & country & Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode

            If Me.Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                Me.Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm()
            End If
            Me.Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0).Item("Phone").ToString
            Me.txtFilerPhone.Text = Me.Vm.CurrRecipientVm.ParentFilerVm.Phone.Number

            Me.Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = BaseIrsFormVm.DtFiler.Rows(0).Item("CompContactName").ToString
            ' CInt converts the filerId text. It raises an exception if the text is not a number.
            Me.Vm.CurrRecipientVm.ParentFilerVm.id = CInt(BaseIrsFormVm.DtFiler.Rows(0).Item("filerId").ToString())

        End If


    End Sub

    ''' <summary>
    ''' Clears only the recipient boxes; payer and tax fields keep their values. Because the first
    ''' and last name boxes are emptied, Payer_Click later treats the form as having no recipient.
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

    End Sub

    Private Sub DateBox_TextChanged(sender As Object, e As EventArgs) Handles txtDategranted.TextChanged, txtDateExercised.TextChanged, txtDateTransferred.TextChanged
        ' No slash is added when the last key was Backspace, so deleting "12/" back to "12" does
        ' not re-add it. Otherwise, when the digits without slashes number 2 or 4 and the text
        ' does not end in "/", a slash is appended and the caret moves to the end. For example,
        ' "12" becomes "12/" and "12/31" becomes "12/31/". Appending raises TextChanged again, but
        ' the trailing "/" then stops a second append.
        If Not (_changeCode = Keys.Back Or String.IsNullOrEmpty(sender.text)) Then
            sender.ForeColor = Color.Black
            'Check if two numbers followed /
            If (Replace(sender.text, "/", "").Length = 2 Or Replace(sender.text, "/", "").Length = 4) AndAlso (sender.text.Substring(sender.text.Length - 1) = "/") = False Then
                sender.Text += "/"
                sender.SelectionStart = Len(sender.Text)
            End If
        End If
    End Sub
    Private Sub DateBox_KeyDown(sender As Object, e As KeyEventArgs) Handles txtDategranted.KeyDown, txtDateExercised.KeyDown, txtDateTransferred.KeyDown
        ' KeyDown fires before the text changes, so the TextChanged and KeyUp handlers see the key
        ' that caused the edit.
        _changeCode = e.KeyCode
    End Sub

    Private Sub DateBox_Click(sender As Object, e As EventArgs) Handles txtDategranted.Click, txtDateExercised.Click, txtDateTransferred.Click
        ' Clicking a placeholder clears it. Clicking a box that already holds real text turns all
        ' three date boxes black.
        If sender.text = "MM/DD/YYYY" Then
            sender.text = ""
            sender.ForeColor = Color.Black
        Else
            txtDategranted.ForeColor = Color.Black
            txtDateExercised.ForeColor = Color.Black
            txtDateTransferred.ForeColor = Color.Black
        End If
    End Sub

    Private Sub chkIsVoid_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsVoid.CheckedChanged
        ' A check on void stands only if CanDelete returns True. Unchecking raises this event
        ' again with Checked False, which does nothing.
        If chkIsVoid.Checked Then
            If CanDelete() = False Then
                chkIsVoid.CheckState = System.Windows.Forms.CheckState.Unchecked
            End If
        End If

    End Sub

    Private Sub txtNumberOfShares_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtNumberOfShares.KeyPress
        ' Char.IsDigit limits input to decimal digits; Backspace is still allowed.
        If Char.IsDigit(e.KeyChar) OrElse e.KeyChar = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If

    End Sub

    Private Sub txtAccountNumber_Leave(sender As Object, e As EventArgs) Handles txtAccountNumber.Leave
        ' On leaving the box, the account number is reduced to letters and digits; empty text is
        ' skipped.
        If Not String.IsNullOrEmpty(txtAccountNumber.Text) Then
            txtAccountNumber.Text = StringUtil.AlphaNumericOnly(txtAccountNumber.Text)
        End If
    End Sub

    Private Sub chkIsCorrected_Click(sender As Object, e As EventArgs) Handles chkIsCorrected.Click

        ' Checking the box resets the tax fields for a correction. Unchecking it restores the
        ' stored tax data, but only for a form that already has a TransId.
        If chkIsCorrected.Checked Then
            ResetTaxDataForCorrection()
        Else
            If Not String.IsNullOrEmpty(Vm.TransId) Then
                FillTaxData()
            End If
            chkIsCorrected.CheckState = CheckState.Unchecked
        End If
    End Sub

    Private Sub DateBox_Enter(sender As Object, e As EventArgs) Handles txtDategranted.Enter, txtDateExercised.Enter, txtDateTransferred.Enter
        ' Entering a box clears the placeholder and always switches to black text.
        If sender.text = "MM/DD/YYYY" Then
            sender.text = ""
        End If
        sender.ForeColor = Color.Black
    End Sub

    Private Sub DateBox_KeyUp(sender As Object, e As KeyEventArgs) Handles txtDategranted.KeyUp, txtDateExercised.KeyUp, txtDateTransferred.KeyUp

        ' Repeats the slash check from DateBox_TextChanged. When TextChanged has already appended
        ' the slash, the trailing "/" makes this check do nothing.
        If Not (_changeCode = Keys.Back Or String.IsNullOrEmpty(sender.text)) Then
            sender.ForeColor = Color.Black
            'Check if two numbers followed /
            If (Replace(sender.text, "/", "").Length = 2 Or Replace(sender.text, "/", "").Length = 4) AndAlso (sender.text.Substring(sender.text.Length - 1) = "/") = False Then
                sender.Text += "/"
                sender.SelectionStart = Len(sender.Text)
            End If
        End If

    End Sub
End Class
