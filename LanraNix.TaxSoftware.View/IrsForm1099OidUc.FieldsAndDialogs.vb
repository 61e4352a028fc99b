' Backs the input fields and dialogs of a 1099-OID form user control. SetEventHandlers wires the
' boxes so that any edit raises the BChange flag, amount boxes take only digits, backspace and
' periods and are reformatted on leaving, and state boxes are upper-cased. FillTaxData copies the
' first row of IrsForm1099OidVm.DtTax into the controls, and the reset routines clear them again.
' Clicking recipient or payer fields opens a modal Filer dialog, then reloads payer and recipient
' data through Vm and redraws with FillData. The parent DataList grids are refilled after each
' dialog, so the selected row is remembered in the row-index fields before the dialog and selected
' again afterwards.
Imports System.Drawing.Printing
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.ViewModel
Imports Microsoft.Reporting.WinForms

Partial Public Class IrsForm1099OidUc
    Inherits UserControl

    ''' <summary>
    ''' Row index of the current cell in the ready-for-filing grid, saved by Recipient_Click when
    ''' Vm.TransId is set and used to reselect that row once the grids are refilled.
    ''' </summary>
    Private _readyFillNum As Integer
    ''' <summary>
    ''' Row index in the not-ready-for-filing grid, saved by Recipient_Click when Vm.TransId is
    ''' empty; it is 0 when that grid has no current cell.
    ''' </summary>
    Private _fillNum As Integer
    ''' <summary>
    ''' Filer id last passed to SetNewViewModelByBtn.
    ''' </summary>
    Private _payerId As Integer

    ''' <summary>
    ''' Shared handlers for these boxes are attached by AddHandler in SetEventHandlers rather than
    ''' by Handles clauses.
    ''' </summary>
    Public WithEvents txtAmtBondPremium As TextBox
    Public WithEvents txtAmtExemptOID As TextBox
    Public WithEvents txtAmtUsTreasury As TextBox
    Public WithEvents txtAmtExpenses As TextBox
    Public WithEvents txtAmtAcquisition As TextBox
    Public WithEvents txtDescription1 As TextBox
    Friend WithEvents chkIsSecondTaxIdNoticed As CheckBox
    Public WithEvents txtAccountNumber As TextBox
    Friend WithEvents chkIsFATCA As CheckBox
    Public WithEvents txtCompanyName As TextBox
    Public WithEvents txtRecipientNameFirst As TextBox
    Public WithEvents txtRecipientNameLast As TextBox
    Public WithEvents txtAmtOriginalIssue As TextBox

    ''' <summary>
    ''' Clears every amount, description and state box and unchecks FATCA and second-TIN notice, but
    ''' leaves the account number, the corrected box and payer or recipient fields as they are. Void
    ''' is unchecked and disabled; FillTaxData enables it again when a tax row exists.
    ''' </summary>
    Private Sub ResetTaxDataForCorrection()
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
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
    End Sub

    Private Sub lbInstruction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblInstruction.Click
        ' Opens the instruction file with the desktop's program for its type (xdg-open), using a
        ' path relative to the application folder.
        Process.Start("xdg-open", """" & System.IO.Path.Combine(My.Application.Info.DirectoryPath, Vm.StrFolder, Vm.F1099OidInstruction) & """")
        ' The path is wrapped in quotes so a folder name with spaces reaches xdg-open as one
        ' argument.
        Cursor = Cursors.Default
        Exit Sub
    End Sub

    ''' <summary>
    ''' Marks the form as edited. Setting Text from code also raises TextChanged, so loading or
    ''' clearing fields sets BChange too; SetNewViewModelByBtn clears it after its resets for that
    ''' reason.
    ''' </summary>
    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub

    Private Sub CheckBox_CheckedChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub

    ''' <summary>
    ''' Reformats an amount when focus leaves it: commas are stripped and the bare number is passed
    ''' to ValidationList.FormatNumber, with the corrected box's state as the second argument. For
    ''' example "1,234.5" is sent on as "1234.5".
    ''' </summary>
    Private Sub AmtBox_Leave(sender As Object, e As EventArgs)
        Dim txtBox As TextBox = TryCast(sender, TextBox)
        Dim s As String = txtBox.Text
        ' MaxLength limits only further typing; it does not cut text that is already in the box.
        txtBox.MaxLength = 16
        s = Replace(s, ",", String.Empty)
        If chkIsCorrected.Checked = True Then
            txtBox.Text = ValidationList.FormatNumber(s, True)
        Else
            txtBox.Text = ValidationList.FormatNumber(s, False)
        End If
    End Sub

    ''' <summary>
    ''' Reads only row 0 of DtTax. When the table is empty, every tax field keeps its current value
    ''' and only the year box is set.
    ''' </summary>
    Private Sub FillTaxData()
        If IrsForm1099OidVm.DtTax.Rows.Count > 0 Then
            chkIsVoid.Enabled = True
            chkIsCorrected.CheckState = If(CBool(IrsForm1099OidVm.DtTax.Rows(0)("IsCorrected")), CheckState.Checked, CheckState.Unchecked)
            ' TransId comes from the ClientId column. Recipient_Click checks whether it is empty
            ' to decide which grid the form came from.
            Vm.RecipientId = CInt(IrsForm1099OidVm.DtTax.Rows(0)("RecipientId").ToString)
            Vm.TransId = IrsForm1099OidVm.DtTax.Rows(0)("ClientId").ToString()
            chkIsVoid.CheckState = If(CBool(IrsForm1099OidVm.DtTax.Rows(0)("IsVoid")), CheckState.Checked, CheckState.Unchecked)
            txtAccountNumber.Text = IrsForm1099OidVm.DtTax.Rows(0)("AccountNumber").ToString().Trim()
            txtAmtOriginalIssue.Text = GetNumEmpty(IrsForm1099OidVm.DtTax.Rows(0)("AmtOriginalIssue").ToString())
            txtAmtPeriodicInterest.Text = GetNumEmpty(IrsForm1099OidVm.DtTax.Rows(0)("AmtPeriodicInterest").ToString())
            txtAmtPenalty.Text = GetNumEmpty(IrsForm1099OidVm.DtTax.Rows(0)("AmtPenalty").ToString())
            txtAmtFederalTax.Text = GetNumEmpty(IrsForm1099OidVm.DtTax.Rows(0)("AmtFederalTax").ToString())
            txtAmtMaketDiscount.Text = GetNumEmpty(IrsForm1099OidVm.DtTax.Rows(0)("AmtMaketDiscount").ToString())
            txtAmtAcquisition.Text = GetNumEmpty(IrsForm1099OidVm.DtTax.Rows(0)("AmtAcquisition").ToString())
            txtAmtUsTreasury.Text = GetNumEmpty(IrsForm1099OidVm.DtTax.Rows(0)("AmtUsTreasury").ToString())
            txtAmtExpenses.Text = GetNumEmpty(IrsForm1099OidVm.DtTax.Rows(0)("AmtExpenses").ToString())
            txtAmtBondPremium.Text = GetNumEmpty(IrsForm1099OidVm.DtTax.Rows(0)("AmtBondPremium").ToString())
            txtAmtExemptOID.Text = GetNumEmpty(IrsForm1099OidVm.DtTax.Rows(0)("AmtExemptOID").ToString())
            txtDescription1.Text = IrsForm1099OidVm.DtTax.Rows(0)("Description1").ToString().Trim()
            txtDescription2.Text = IrsForm1099OidVm.DtTax.Rows(0)("Description2").ToString().Trim()
            ' State codes are shown in upper case, the same form StateBox_Leave gives typed input.
            txtState1.Text = UCase(IrsForm1099OidVm.DtTax.Rows(0)("State1").ToString().ToUpper())
            txtState2.Text = UCase(IrsForm1099OidVm.DtTax.Rows(0)("State2").ToString().ToUpper())
            txtStateIDNo1.Text = IrsForm1099OidVm.DtTax.Rows(0)("StateIDNo1").ToString().Trim()
            txtStateIDNo2.Text = IrsForm1099OidVm.DtTax.Rows(0)("StateIDNo2").ToString().Trim()
            txtStateTaxWithheld1.Text = GetNumEmpty(IrsForm1099OidVm.DtTax.Rows(0)("StateTaxWithheld1").ToString())
            txtStateTaxWithheld2.Text = GetNumEmpty(IrsForm1099OidVm.DtTax.Rows(0)("StateTaxWithheld2").ToString())
            chkIsFATCA.CheckState = If(CBool(IrsForm1099OidVm.DtTax.Rows(0)("IsFATCA")), CheckState.Checked, CheckState.Unchecked)
            chkIsSecondTaxIdNoticed.CheckState = If(
                CBool(IrsForm1099OidVm.DtTax.Rows(0)("IsSecondTaxIdNoticed")), CheckState.Checked, CheckState.Unchecked)
        End If
        ' Shows the last two digits of the tax year; a four-digit year such as 2024 gives "24".
        txtYear.Text = BaseVm.SoftwareTaxYear.ToString().Substring(2, 2)
    End Sub

    ''' <summary>
    ''' Must run only once per control instance, because each AddHandler adds another subscription
    ''' and a second call would fire every handler twice. The account box only flags changes and
    ''' gets no key filter or reformatting.
    ''' </summary>
    Private Sub SetEventHandlers()
        AddHandler chkIsCorrected.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsFATCA.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsSecondTaxIdNoticed.CheckedChanged, AddressOf CheckBox_CheckedChanged

        AddHandler txtAccountNumber.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtOriginalIssue.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtPeriodicInterest.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtState1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtState2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateIDNo1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateIDNo2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtPenalty.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtFederalTax.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtMaketDiscount.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtAcquisition.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtUsTreasury.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtExpenses.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtBondPremium.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtExemptOID.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateTaxWithheld1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateTaxWithheld2.TextChanged, AddressOf TextBox_TextChanged

        AddHandler txtAmtOriginalIssue.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtPeriodicInterest.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtPenalty.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtFederalTax.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtMaketDiscount.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtAcquisition.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtUsTreasury.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtExpenses.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtBondPremium.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtExemptOID.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtStateTaxWithheld1.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtStateTaxWithheld2.KeyPress, AddressOf AmtBox_KeyPress

        AddHandler txtState1.Leave, AddressOf StateBox_Leave
        AddHandler txtState2.Leave, AddressOf StateBox_Leave
        AddHandler txtAmtOriginalIssue.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtPeriodicInterest.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtPenalty.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtFederalTax.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtMaketDiscount.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtAcquisition.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtUsTreasury.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtExpenses.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtBondPremium.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtExemptOID.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateTaxWithheld1.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateTaxWithheld2.Leave, AddressOf AmtBox_Leave

    End Sub

    ''' <summary>
    ''' Drops any typed key that is not a digit, backspace or period, so a minus sign or comma
    ''' cannot be typed. Char.IsNumber also accepts other Unicode numeric characters, and repeated
    ''' periods are not blocked here.
    ''' </summary>
    Private Sub AmtBox_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ControlChars.Back AndAlso e.KeyChar <> "."c Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Upper-cases the state code when focus leaves the box.
    ''' </summary>
    Private Sub StateBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim txtBox As TextBox = DirectCast(sender, TextBox)
        txtBox.Text = UCase(txtBox.Text)
    End Sub
    ''' <summary>
    ''' Opens the recipient dialog: it adds a recipient when none is shown and edits the current one
    ''' otherwise. Afterwards it refills the DataList grids and reselects a row.
    ''' </summary>
    Private Sub Recipient_Click(sender As Object, e As EventArgs) Handles txtRecipientAddressCityStateZip.Click, txtFederalNum.Click
        'Find the win form of the user control
        Dim dataListForm As DataList = TryCast(ParentForm, DataList)

        ' An empty TransId means the current form belongs to the not-ready grid. The row index is
        ' saved now because CollectingRecipients refills the grids and the selection is lost.
        If (String.IsNullOrEmpty(Vm.TransId)) Then
            If (dataListForm.dgvRecipFormsNotReadyForFiling.CurrentCell Is Nothing) Then
                _fillNum = 0
            Else
                _fillNum = dataListForm.dgvRecipFormsNotReadyForFiling.CurrentCell.RowIndex
            End If
        Else
            ' Assumes the ready grid has a current cell when TransId is set.
            _readyFillNum = dataListForm.dgvRecipFormsReadyForFiling.CurrentCell.RowIndex
        End If

        'with no recipient shown, the dialog opens to add one
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) _
            AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text) Then
            ' The dialog opens in "save" mode. If it is not cancelled, the grids are refreshed,
            ' payer and recipient fields are cleared and this control is disabled until
            ' SetNewViewModelByBtn enables it.
            Dim fromRecipient As Filer = New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Nothing, Filer.EntityTypeEnum.F1099Recipient) With {.CheckSave = "save", .StartPosition = FormStartPosition.CenterParent}
            'this filled the data grid with values of a recipient record just been added.
            If fromRecipient.ShowDialog() <> System.Windows.Forms.DialogResult.Cancel Then
                dataListForm.CollectingRecipients()
                ResetPayerAndRecipientData()
                Enabled = False
            End If
            ' Runs whatever the dialog result was: CheckSave is switched to "return" and SaveData
            ' is called, and an empty message list counts as success.
            fromRecipient.CheckSave = "return"
            Dim messages As List(Of String) = fromRecipient.SaveData()
            fromRecipient.Dispose()
            If messages.Count = 0 Then
                dataListForm.CollectingRecipients()
                ' After a successful save, the first row of the not-ready grid is selected and its
                ' recipient is loaded.
                If dataListForm.dgvRecipFormsNotReadyForFiling.Rows.Count > 0 Then
                    dataListForm.dgvRecipFormsNotReadyForFiling.Rows(0).Selected = True
                    ' Column 0 of the grid holds the recipient id, which is passed on to
                    ' RetrieveRecipientData.
                    Dim _recipientId As Object = dataListForm.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value
                    Vm.RecipientId = CInt(dataListForm.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value)
                    dataListForm.dgvRecipFormsNotReadyForFiling.CurrentCell = dataListForm.dgvRecipFormsNotReadyForFiling(1, 0)
                    Vm.RetrieveRecipientData(_recipientId, dataListForm.SelectedFiler.Id)
                    FillData()
                End If
            End If

        Else
            ' Edits the existing recipient chosen by Vm.RecipientId. After the dialog closes,
            ' payer and recipient data are reloaded and drawn before the grids are refreshed.
            Dim recipientVm As RecipientVm = New RecipientVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm,
                                                       Vm.RecipientId)
            Dim frm As Filer = New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, recipientVm, Filer.EntityTypeEnum.F1099Recipient)
            frm.ShowDialog()
            frm.Dispose()
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
            dataListForm.CollectingRecipients()

            ' Reselects the remembered row. In the ready grid the recipient of that row is
            ' reloaded and drawn again, while in the not-ready grid only the selection is
            ' restored.
            If (Not String.IsNullOrEmpty(Vm.TransId)) Then
                dataListForm.dgvRecipFormsReadyForFiling.Rows(_readyFillNum).Selected = True
                dataListForm.dgvRecipFormsReadyForFiling.CurrentCell = dataListForm.dgvRecipFormsReadyForFiling(1, _readyFillNum)
                Dim _recipientId As Object = dataListForm.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value
                Vm.RecipientId = CInt(dataListForm.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value)
                Vm.RetrieveRecipientData(_recipientId, dataListForm.SelectedFiler.Id)
                FillData()
            Else
                dataListForm.dgvRecipFormsNotReadyForFiling.Rows(_fillNum).Selected = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Opens the payer dialog for the current recipient's filer. Both combo boxes show the enum
    ''' descriptions ("Value") and store the enum keys ("Key"), and they are bound before GetData
    ''' runs.
    ''' </summary>
    Private Sub Payer_Click(sender As Object, e As EventArgs) Handles txtFilerName.Click, txtFilerAddressLine1.Click, txtFilerAddressLine2.Click,
            txtFilerAddressCityStateZip.Click, txtFilerPhone.Click
        Dim thisFiler As New FilerVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm.Id, String.Empty)
        Dim frm As Filer = New Filer(_currMdiHostVm, thisFiler, Nothing, Filer.EntityTypeEnum.FFiler)
        frm.cboKindOfPayer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfPayerEnum)()
        frm.cboKindOfPayer.DisplayMember = "Value"
        frm.cboKindOfPayer.ValueMember = "Key"
        frm.cboKindOfEmployer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfEmployerEnum)()
        frm.cboKindOfEmployer.DisplayMember = "Value"
        frm.cboKindOfEmployer.ValueMember = "Key"
        frm.GetData()
        frm.StartPosition = FormStartPosition.CenterParent
        frm.ShowDialog(Me)
        frm.Dispose()
        ' With neither a recipient first name nor a company name shown, the form is treated as
        ' blank and reset for the payer. Otherwise payer and recipient are reloaded and redrawn.
        If (String.IsNullOrEmpty(txtRecipientNameFirst.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text)) Then
            SetNewViewModelByBtn(Vm.CurrRecipientVm.ParentFilerVm.Id)
        Else
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
        End If
    End Sub

    ''' <summary>
    ''' Loads the given payer, fills its fields and clears the recipient and tax fields. BChange is
    ''' cleared only after the resets, because clearing text raises TextChanged. The control is then
    ''' enabled, which undoes the disabling done after a recipient is added.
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
End Class
