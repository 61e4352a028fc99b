' Drives the payer, recipient and void parts of a 1099-Q entry control hosted in a DataList form.
' SetEventHandlers wires the checkboxes, amount boxes and distribution code combo to shared
' handlers, and the combo keeps a description box in step with Vm.DistrCodeList. Clicking a payer
' or recipient field opens a Filer dialog, then reloads data through Vm.RetrievePayerData and
' Vm.RetrieveRecipientData and repaints with FillData, keeping the DataList grids' selected rows
' in step. Checking Void goes through CanDelete, which refuses corrected forms and, for printed
' forms, offers a correction instead of deletion.
Option Explicit On
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.UpdateCheck
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Public Class IrsForm1099Quc
    Inherits UserControl

    ''' <summary>
    ''' AddHandler adds a handler each time it runs, so calling this twice would fire every handler
    ''' twice. chkIsPrivate, chkIsState and chkIsCoverdell each get two handlers, CheckBox5_Checked
    ''' and then CheckBox_CheckedChanged. txtAmtEarnings alone uses AmtBox_KeyPressNegative; the
    ''' other amount boxes use AmtBox_KeyPress.
    ''' </summary>
    Private Sub SetEventHandlers()
        AddHandler cbbDistributionCode.SelectedValueChanged, AddressOf ComboBox_SelectedValueChanged
        AddHandler chkIsPrivate.CheckedChanged, AddressOf CheckBox5_Checked
        AddHandler chkIsState.CheckedChanged, AddressOf CheckBox5_Checked
        AddHandler chkIsCoverdell.CheckedChanged, AddressOf CheckBox5_Checked

        AddHandler chkIsCorrected.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsTrustee.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsPrivate.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsState.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsCoverdell.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsBeneficiary.CheckedChanged, AddressOf CheckBox_CheckedChanged

        AddHandler txtAccountNumber.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtFair.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtGrossDistribution.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtEarnings.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtBasis.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtGrossDistribution.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtEarnings.KeyPress, AddressOf AmtBox_KeyPressNegative
        AddHandler txtAmtBasis.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtFair.KeyPress, AddressOf AmtBox_KeyPress

        AddHandler txtAmtGrossDistribution.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtEarnings.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtBasis.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtFair.Leave, AddressOf AmtBox_Leave

    End Sub

    Private Sub ComboBox_SelectedValueChanged(sender As Object, e As EventArgs)

        ' Passes the combo's displayed Text, not its SelectedValue, so GetDistribution must cope
        ' with the display form of the code.
        GetDistribution(cbbDistributionCode.Text)
        BChange = True
    End Sub

    ''' <summary>
    ''' Underscores are removed first, so "_3" becomes "3" and shows Vm.DistrCodeList(3). "0",
    ''' "NotSet", an empty value and any code outside 1 to 6 all show entry 0 and hide the box.
    ''' </summary>
    Private Sub GetDistribution(selectValue As String)
        selectValue = Replace(selectValue, "_", "")

        If selectValue = "0" Or selectValue = "NotSet" Or String.IsNullOrEmpty(selectValue) Then
            txtDistrubution.Text = Vm.DistrCodeList(0)
            txtDistrubution.Visible = False
        Else
            txtDistrubution.Visible = True

            Select Case selectValue
                Case "1"
                    txtDistrubution.Text = Vm.DistrCodeList(1)
                Case "2"
                    txtDistrubution.Text = Vm.DistrCodeList(2)
                Case "3"
                    txtDistrubution.Text = Vm.DistrCodeList(3)
                Case "4"
                    txtDistrubution.Text = Vm.DistrCodeList(4)
                Case "5"
                    txtDistrubution.Text = Vm.DistrCodeList(5)
                Case "6"
                    txtDistrubution.Text = Vm.DistrCodeList(6)
                Case Else
                    txtDistrubution.Text = Vm.DistrCodeList(0)
                    txtDistrubution.Visible = False
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Runs for key presses the control itself receives and marks every non-letter character as
    ''' handled; letters pass through.
    ''' </summary>
    Private Sub IrsForm1099Quc_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        If Not Char.IsLetter(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub Recipient_Click(ByVal sender As Object, ByVal e As EventArgs) Handles txtTaxpayerNo.Click, txtRecipientNameSuffix.Click, txtRecipientNameMiddleInitial.Click,
         txtRecipientNameLast.Click, txtRecipientNameFirst.Click, txtRecipientAddressLine2.Click, txtRecipientAddressLine1.Click, txtRecipientAddressCityStateZip.Click, txtCompanyName.Click
        ' Expects the parent form to be a DataList; with any other parent, CType throws
        ' InvalidCastException.
        Dim m As DataList = CType(Me.ParentForm, DataList)
        ' An empty TransId means the form is listed in the not-ready grid, so that grid's row goes
        ' into _fillNum; otherwise the ready grid's row goes into _readyFillNum. Both are used
        ' further down to restore the selection after a reload.
        If String.IsNullOrEmpty(Vm.TransId) Then
            If m.dgvRecipFormsNotReadyForFiling.CurrentCell Is Nothing Then
                _fillNum = 0
            Else
                _fillNum = m.dgvRecipFormsNotReadyForFiling.CurrentCell.RowIndex
            End If
        Else
            _readyFillNum = m.dgvRecipFormsReadyForFiling.CurrentCell.RowIndex
        End If

        ' A blank last name together with a blank city/state/zip line counts as no recipient yet,
        ' so a Filer dialog opens to create one instead of editing.
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text) Then

            Dim popUpNewRecipient = New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Nothing,
                                           Filer.EntityTypeEnum.F1099Recipient) With {
                .CheckSave = "save",
                .StartPosition = FormStartPosition.CenterParent
            }

            ' Any result other than Cancel refreshes the grids, clears the fields and disables the
            ' control; SetNewViewModelByBtn is what sets Enabled back to True.
            If popUpNewRecipient.ShowDialog() <> DialogResult.Cancel Then
                m.CollectingRecipients()
                ResetPayerAndRecipientData()
                Me.Enabled = False
            End If
            ' CheckSave is switched to "return" before SaveData is read and before the dialog is
            ' disposed.
            popUpNewRecipient.CheckSave = "return"

            Dim messageCount = popUpNewRecipient.SaveData.Count
            popUpNewRecipient.Dispose()
            ' A non-zero SaveData count does nothing more. With a count of zero the grids are
            ' refreshed and, when the not-ready grid has rows, its first row is selected and that
            ' recipient is loaded.
            If messageCount <> 0 Then
            Else
                m.CollectingRecipients()

                If (m.dgvRecipFormsNotReadyForFiling.Rows.Count > 0) Then
                    m.dgvRecipFormsNotReadyForFiling.Rows(0).Selected = True

                    Dim rid = m.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value

                    Vm.RecipientId = m.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value
                    ' Column 1 of row 0 becomes the current cell, matching the column used when
                    ' the selection is restored below.
                    m.dgvRecipFormsNotReadyForFiling.CurrentCell = m.dgvRecipFormsNotReadyForFiling(1, 0)

                    Vm.RetrieveRecipientData(rid, m.SelectedFiler.Id)
                    FillData()
                    Return
                End If
            End If
        Else
            ' Existing recipient: the edit dialog gets a RecipientVm built from Vm.RecipientId.
            ' Payer and recipient are reloaded after it closes, whatever the dialog result.
            Dim updateRecipientVm As New RecipientVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Vm.RecipientId)
            Dim frmShowOne As New Filer(_currMdiHostVm, (Vm.CurrRecipientVm.ParentFilerVm), updateRecipientVm, Filer.EntityTypeEnum.F1099Recipient)
            frmShowOne.ShowDialog()
            frmShowOne.Dispose()
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)

            FillData()
            m.CollectingRecipients()
            ' For a form in the ready grid, the saved row is reselected and its recipient
            ' reloaded. The not-ready branch only selects the row and loads no data.
            If Not String.IsNullOrEmpty(Vm.TransId) Then
                m.dgvRecipFormsReadyForFiling.Rows(_readyFillNum).Selected = True
                m.dgvRecipFormsReadyForFiling.CurrentCell = m.dgvRecipFormsReadyForFiling(1, _readyFillNum)

                Dim rid = m.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value
                Vm.RecipientId = m.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value

                Vm.RetrieveRecipientData(rid, m.SelectedFiler.Id)
                FillData()
            Else
                m.dgvRecipFormsNotReadyForFiling.Rows(_fillNum).Selected = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' The payer's edit dialog gets its two combo lists bound to enum Key/Value pairs before
    ''' GetData runs, and is shown modal to this control.
    ''' </summary>
    Private Sub Payer_Click(ByVal sender As Object, ByVal e As EventArgs) Handles txtFilerName.Click, txtFederalNum.Click, txtFilerPhone.Click, txtFilerAddressLine1.Click, txtFilerAddressLine2.Click, txtFilerAddressCityStateZip.Click
        Dim updateFilerVm As New FilerVm(_currMdiHostVm, (Vm.CurrRecipientVm.ParentFilerVm.Id), String.Empty)

        Dim frmShowOne As New Filer(_currMdiHostVm, updateFilerVm, Nothing, Filer.EntityTypeEnum.FFiler)
        With frmShowOne.cboKindOfPayer
            .DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfPayerEnum)()
            .DisplayMember = "Value"
            .ValueMember = "Key"
        End With
        With frmShowOne.cboKindOfEmployer
            .DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfEmployerEnum)()
            .DisplayMember = "Value"
            .ValueMember = "Key"
        End With

        frmShowOne.GetData()

        frmShowOne.StartPosition = FormStartPosition.CenterParent
        frmShowOne.ShowDialog(Me)
        frmShowOne.Dispose()

        ' Once the dialog closes, empty recipient first-name and company boxes count as no
        ' recipient, so only the payer is reloaded and the recipient and tax fields are cleared;
        ' otherwise both are reloaded.
        If String.IsNullOrEmpty(txtRecipientNameFirst.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then
            SetNewViewModelByBtn(Vm.CurrRecipientVm.ParentFilerVm.Id)
        Else
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
        End If
    End Sub

    ''' <summary>
    ''' filer is ByRef but never assigned here, so the caller's value stays the same. Clearing
    ''' BChange and raising both DataList collect flags after the reset lets the cleared form count
    ''' as unchanged.
    ''' </summary>
    Public Sub SetNewViewModelByBtn(ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        FillPayerData()

        ResetOnlyRecipientData()
        ResetTaxData()

        _payerId = filer
        BChange = False
        _dataListRaiseCollectData = True
        _dataListRaiseCollectDataReadyForFiling = True

        Me.Enabled = True
    End Sub

    ''' <summary>
    ''' Reads only row 0 of the shared BaseIrsFormVm.DtFiler. With no rows, nothing changes and the
    ''' payer boxes keep their earlier text. Missing nested view-model objects are created before
    ''' use.
    ''' </summary>
    Private Sub FillPayerData()

        If Vm.CurrRecipientVm Is Nothing Then Vm.CurrRecipientVm = New RecipientVm

        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then

            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm = New FilerVm

            ' TaxId is held encrypted in DtFiler and is decrypted before it is shown in
            ' txtFederalNum.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString)
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString
            txtFederalNum.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            ' The two name parts are joined with one space, so an empty EntityName2 leaves a
            ' trailing space.
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 & " " & Vm.CurrRecipientVm.ParentFilerVm.EntityName2

            If Vm.CurrRecipientVm.ParentFilerVm.EntityAddress Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm.EntityAddress = New AddressInfo

            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString

            ' The country check is upper-cased, so "us" and "US" both give "City, ST 12345". Any
            ' other code gives "City, ST, " followed by Vm.GetCountry's result, ", " and the
            ' postal code.
            Dim al As String = If(UCase(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) <> "US",
                ", " & Vm.GetCountry(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) & ", ", " ")
            txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince & al & Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode

            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm

            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number
            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = BaseIrsFormVm.DtFiler.Rows(0)("CompContactName").ToString
            ' filerId goes through its string form to Integer; a non-numeric value makes CType
            ' throw InvalidCastException.
            Vm.CurrRecipientVm.ParentFilerVm.Id = CType(BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString, Integer)

        End If

    End Sub

    ''' <summary>
    ''' Clears only the recipient boxes; payer and tax fields are untouched.
    ''' </summary>
    Private Sub ResetOnlyRecipientData()

        txtRecipientNameFirst.Text = String.Empty
        txtRecipientNameMiddleInitial.Text = String.Empty
        txtRecipientNameLast.Text = String.Empty
        txtRecipientNameSuffix.Text = String.Empty
        txtTaxpayerNo.Text = String.Empty
        txtRecipientAddressLine1.Text = String.Empty
        txtRecipientAddressLine2.Text = String.Empty
        txtRecipientAddressCityStateZip.Text = String.Empty
        txtCompanyName.Text = String.Empty

    End Sub

    Private Sub chkIsVoid_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkIsVoid.CheckedChanged
        If chkIsVoid.Checked Then
            ' When CanDelete returns False, it has already shown its message and unchecked Void.
            ' Setting the state again here keeps the box unchecked either way.
            ' When CanDelete returns True, it has already deleted the form.
            If Not CanDelete() Then
                chkIsVoid.CheckState = CheckState.Unchecked
            End If
        End If
    End Sub

    ''' <summary>
    ''' An empty account number is left as is; any other text is rewritten through
    ''' StringUtil.AlphaNumericOnly when focus leaves the box.
    ''' </summary>
    Private Sub txtAccountNumber_Leave(sender As Object, e As EventArgs) Handles txtAccountNumber.Leave
        If Not String.IsNullOrEmpty(txtAccountNumber.Text) Then
            txtAccountNumber.Text = StringUtil.AlphaNumericOnly(txtAccountNumber.Text)
        End If
    End Sub

    ''' <summary>
    ''' Handled on Click, where Checked already shows the new state. Checking prepares the tax
    ''' fields for a correction. Unchecking reloads the saved tax data only when the form has a
    ''' TransId, then forces the Unchecked state.
    ''' </summary>
    Private Sub chkIsCorrected_Click(sender As Object, e As EventArgs) Handles chkIsCorrected.Click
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
    ''' Together with the KeyDown handler below, this blocks all keyboard input to txtYear.
    ''' </summary>
    Private Sub txtYear_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtYear.KeyPress
        e.Handled = True
    End Sub

    Private Sub txtYear_KeyDown(sender As Object, e As KeyEventArgs) Handles txtYear.KeyDown
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Returns True only when the form was deleted, and mirrors the outcome in the DataList's
    ''' IsDeleted. Every refusal path also unchecks Void.
    ''' </summary>
    Public Function CanDelete() As Boolean
        Dim m As DataList = CType(Me.ParentForm, DataList)

        CanDelete = True
        ' A form already marked corrected can never be voided, and the printed and regular prompts
        ' are skipped.
        If chkIsCorrected.Checked Then
            MsgBox(BaseIrsFormVm.VoidCorrectedForm, MsgBoxStyle.Critical, EnumUtil.GetEnumDescription(m.SelectedIrsForm))
            chkIsVoid.CheckState = CheckState.Unchecked
            CanDelete = False
            m.IsDeleted = False
        End If
        If CanDelete Then
            ' IsPrinted1099Q returns a string, compared here with True.ToString, that is "True".
            If Vm.IsPrinted1099Q(EnumUtil.GetEnumDescription(m.SelectedIrsForm)) = True.ToString Then
                ' Printed forms get three choices. The code treats MsgBoxResult.No as "Delete
                ' Form", Yes as "Correct Form" and any other result as cancel.
                StringUtil.RetVar = MyMsg.XMsgBox(BaseIrsFormVm.VoidPrintedForm, EnumUtil.GetEnumDescription(m.SelectedIrsForm),
                        MyMsg.FlagType.MF_NORETURN Or MyMsg.FlagType.MF_NOREGISTRY Or MyMsg.FlagType.MF_NOLOCATION,
                        MyMsg.DefaultButton.DefaultButton3, 0, 0, "Correct Form", "Delete Form", "Cancel", Nothing, 0)
                If StringUtil.RetVar = MsgBoxResult.No Then
                    CanDelete = True
                    Delete()
                    m.IsDeleted = True
                ElseIf StringUtil.RetVar = MsgBoxResult.Yes Then
                    chkIsVoid.CheckState = CheckState.Unchecked
                    CanDelete = False
                    m.IsDeleted = False
                    ' Setting Checked from code does not raise Click, so chkIsCorrected_Click does
                    ' not run and ResetTaxDataForCorrection is called directly.
                    chkIsCorrected.Checked = True
                    ResetTaxDataForCorrection()
                    Dim correctMessage = New CorrectMessage()
                    correctMessage.ShowDialog(Me)
                Else
                    chkIsVoid.CheckState = CheckState.Unchecked
                    CanDelete = False
                    m.IsDeleted = False
                End If
            Else
                ' Unprinted forms get two choices, and here too MsgBoxResult.No deletes. Any other
                ' result cancels and unchecks Void.
                StringUtil.RetVar = MyMsg.XMsgBox(BaseIrsFormVm.VoidRegularForm, EnumUtil.GetEnumDescription(m.SelectedIrsForm),
                        MyMsg.FlagType.MF_NORETURN Or MyMsg.FlagType.MF_NOREGISTRY Or MyMsg.FlagType.MF_NOLOCATION,
                        MyMsg.DefaultButton.DefaultButton2, 0, 0, "Cancel", "Delete Form", Nothing, Nothing, 0)
                If StringUtil.RetVar = MsgBoxResult.No Then
                    CanDelete = True
                    Delete()
                    m.IsDeleted = True
                Else
                    chkIsVoid.CheckState = CheckState.Unchecked
                    CanDelete = False
                    m.IsDeleted = False
                End If
            End If

        End If

        Return CanDelete
    End Function

End Class
