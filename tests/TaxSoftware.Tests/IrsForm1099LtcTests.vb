' Drives the 1099-LTC panel the way a user would: pick a recipient row, fill the boxes, click
' Save, and inspect what dialogs appear and how the two grids change. Each test starts from the
' new database and the two recipients that FormWindow creates. SaveReturn is the shared way to
' produce a saved return, and Save reports every dialog the click opened. Separate validator
' checks build a view model directly, with no panel. They compare the keys it refuses, in order.
' Print state is set straight in the database to reach the correct-or-delete branches of Void.
Imports LanraNix.TaxSoftware.View
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Imports Xunit

''' <summary>
''' The 1099-LTC panel on its window (FormWindow).
''' </summary>
Public Class IrsForm1099LtcTests
    Inherits FormWindow

    Sub New()
        MyBase.New(Function(host) host.mnu1099Ltc)
    End Sub

    Private ReadOnly Property Panel As IrsForm1099LtcUc
        Get
            Return _list.IrsForm1099LtcUc1
        End Get
    End Property

    ''' <summary>
    ''' Enters a return for the first recipient without one and saves it; returns what the save
    ''' showed.
    ''' </summary>
    Private Function SaveReturn(Optional grossBenefits As String = "1234.5") As List(Of String)
        ' Row 0 of the not-ready grid is the first recipient still without a return. After one
        ' successful save it is the other recipient, so a second call enters that one's return.
        ClickRow(_list.dgvRecipFormsNotReadyForFiling, 0)
        ' The default amount is one the validator accepts; a caller passes one with three decimals
        ' to force a refusal.
        Panel.txtAmtGrossBenefits.Text = grossBenefits
        Panel.txtAmtDeathBenefits.Text = "99"
        Panel.chkIsPerDiem.Checked = True
        Panel.chkIsChronically.Checked = True
        Panel.chkIsQualifiedContract.Checked = True
        Panel.DtpCertified.Text = "03/15/2022"
        Panel.txtInsuredTaxId.Text = "123-45-6788"
        Panel.txtInsuredName1.Text = "Charles Babbage"
        Panel.txtInsuredAddress1.Text = "5 Analytical Way"
        Panel.txtInsuredCity.Text = "London"
        Panel.txtInsuredProvince.Text = "Westminster"
        Panel.txtInsuredZip.Text = "SW1A 1AA"
        Panel.txtAccountNumber.Text = "LTC1"
        ' An empty list means the save opened no dialog.
        Return Save()
    End Function

    <Fact>
    Public Sub AReturnIsSavedAndReopensWithItsValues()
        ' The payer entered by FormWindow shows with a trailing space after its name and the TIN
        ' as typed.
        Assert.Equal({"Northwind Traders ", "12-3456780"}, {Panel.txtFilerName.Text, Panel.txtTaxpayerNo.Text})
        ' Both recipients start in the not-ready grid. A successful save moves the first one to
        ' the ready grid, giving one row in each.
        Assert.Equal(2, _list.dgvRecipFormsNotReadyForFiling.Rows.Count)

        Assert.Empty(SaveReturn())

        Assert.Equal(1, _list.dgvRecipFormsNotReadyForFiling.Rows.Count)
        Assert.Equal(1, _list.dgvRecipFormsReadyForFiling.Rows.Count)
        ' New clears the panel first, so the values checked below are reloaded from the saved
        ' return rather than left over on screen.
        _list.btnNew.PerformClick()
        ClickRow(_list.dgvRecipFormsReadyForFiling, 0)
        ' Amounts come back with separators and two decimals: 1234.5 reads 1,234.50 and 99 reads
        ' 99.00.
        Assert.Equal({"Lovelace", "123-45-6788", "1,234.50", "99.00", "03/15/2022", "123-45-6788", "Charles Babbage", "5 Analytical Way", "London", "Westminster", "SW1A 1AA", "LTC1"},
                     {Panel.txtRecipientNameLast.Text, Panel.txtFederalNum.Text, Panel.txtAmtGrossBenefits.Text, Panel.txtAmtDeathBenefits.Text, Panel.DtpCertified.Text,
                      Panel.txtInsuredTaxId.Text, Panel.txtInsuredName1.Text, Panel.txtInsuredAddress1.Text, Panel.txtInsuredCity.Text, Panel.txtInsuredProvince.Text,
                      Panel.txtInsuredZip.Text, Panel.txtAccountNumber.Text})
        ' Reimbursed and terminally ill were never checked, so only those two read False.
        Assert.Equal({True, False, True, False, True}, {Panel.chkIsPerDiem.Checked, Panel.chkIsReimbursed.Checked, Panel.chkIsChronically.Checked,
                                                       Panel.chkIsTerminally.Checked, Panel.chkIsQualifiedContract.Checked})

        ' The TINs are kept encrypted.
        Dim payerTaxId As String = Query("SELECT TaxId FROM BusinessEntity ORDER BY Id").Rows(0)(0)
        ' Row 0 in Id order is the payer, the first entity created. Its stored text must differ
        ' from the entered TIN yet decrypt back to it.
        Assert.NotEqual("12-3456780", payerTaxId)
        Assert.Equal("12-3456780", DataEncryption.Decrypt(payerTaxId))
    End Sub

    <Fact>
    Public Sub SaveStopsOnWhatTheValidatorRefuses()
        ' A refused save opens the MessagePresenter, recorded as its caption and type name, and
        ' the return does not reach the ready grid.
        Assert.Equal({"Please correct the following: MessagePresenter"}, SaveReturn(grossBenefits:="1.234"))
        Assert.Equal(0, _list.dgvRecipFormsReadyForFiling.Rows.Count)

        Dim validator As New Validator1099Ltc
        ' The view model is built with Nothing and checked without a panel. An empty death-benefit
        ' amount is accepted, and each later change adds the keys expected.
        Dim vm As New IrsForm1099LtcVm(Nothing) With {.AmtGrossBenefits = "100", .AmtDeathBenefits = "", .InsuredTaxId = "123-45-6788",
            .InsuredName1 = "Charles Babbage", .DateCertified = "03/15/2022"}
        Assert.Empty(validator.Valid(vm))
        vm.AmtGrossBenefits = ""
        ' The gross amount is required; clearing it yields exactly that one key.
        Assert.Equal({"AmtGrossBenefits"}, validator.Valid(vm).Keys)
        vm.AmtDeathBenefits = "-5"
        ' An empty death benefit passes, but a negative one is refused.
        Assert.Equal({"AmtDeathBenefits"}, validator.Valid(vm).Keys)
        vm.AmtDeathBenefits = "5"
        vm.IsPerDiem = True
        vm.IsReimbursed = True
        vm.InsuredTaxId = "666-12-3456"
        vm.InsuredName1 = " "
        vm.DateCertified = "13/45/2022"
        ' Keys are compared in order. Checking both per diem and reimbursed gives a single
        ' IsPerDiem entry, and the refused TIN, the blank-only name and the impossible month and
        ' day add one key each.
        Assert.Equal({"IsPerDiem", "InsuredTaxId", "InsuredName1", "DateCertified"}, validator.Valid(vm).Keys)
    End Sub

    <Fact>
    Public Sub ASavedReturnOpensAfterARefusedSave()
        ' The first save succeeds. The bad amount and date then go into the other recipient's
        ' return, and reopening the saved row must show its stored values, untouched by the
        ' refused input.
        SaveReturn()
        ClickRow(_list.dgvRecipFormsNotReadyForFiling, 0)
        Panel.txtAmtGrossBenefits.Text = "1.2.3"
        Panel.DtpCertified.Text = "02/30/2022"
        Assert.Equal({"Please correct the following: MessagePresenter"}, Save())

        ClickRow(_list.dgvRecipFormsReadyForFiling, 0)
        Assert.Equal({"Lovelace", "1,234.50", "03/15/2022"}, {Panel.txtRecipientNameLast.Text, Panel.txtAmtGrossBenefits.Text, Panel.DtpCertified.Text})
    End Sub

    <Fact>
    Public Sub InputHelpersFilterAndFormatWhatIsTyped()
        ClickRow(_list.dgvRecipFormsNotReadyForFiling, 0)
        ' Typed is True when the key filter lets the key through: digits and the point pass, while
        ' a minus and letters are blocked.
        Assert.Equal({True, True, False, False}, {Typed(Panel.txtAmtGrossBenefits, "5"c), Typed(Panel.txtAmtGrossBenefits, "."c), Typed(Panel.txtAmtGrossBenefits, "-"c), Typed(Panel.txtAmtGrossBenefits, "a"c)})
        ' The date box blocks the slash.
        Assert.Equal({True, False}, {Typed(Panel.DtpCertified, "1"c), Typed(Panel.DtpCertified, "/"c)})
        Assert.Equal({True, True, False}, {Typed(Panel.txtInsuredTaxId, "1"c), Typed(Panel.txtInsuredTaxId, "-"c), Typed(Panel.txtInsuredTaxId, "a"c)})
        ' The ZIP box takes letters and spaces for foreign postal codes but blocks other symbols.
        Assert.Equal({True, True, False}, {Typed(Panel.txtInsuredZip, "A"c), Typed(Panel.txtInsuredZip, " "c), Typed(Panel.txtInsuredZip, "#"c)})

        Panel.txtAmtGrossBenefits.Text = "1234567.5"
        ' Leaving formats the amount: 1234567.5 becomes 1,234,567.50. Leaving the account box
        ' drops every character but letters and digits and keeps their case.
        Dialogs.Raise(Panel.txtAmtGrossBenefits, "OnLeave", EventArgs.Empty)
        Assert.Equal("1,234,567.50", Panel.txtAmtGrossBenefits.Text)
        Panel.txtAccountNumber.Text = "ab-12 3"
        Dialogs.Raise(Panel.txtAccountNumber, "OnLeave", EventArgs.Empty)
        Assert.Equal("ab123", Panel.txtAccountNumber.Text)

        ' Box 3 takes one of its two boxes.
        Panel.chkIsReimbursed.Checked = True
        Panel.chkIsPerDiem.Checked = True
        ' Checking per diem after reimbursed clears reimbursed, so at most one of the pair stays
        ' checked.
        Assert.False(Panel.chkIsReimbursed.Checked)

        ' A formatted insured TIN is checked as it is left.
        Using dialogs As New Dialogs
            ' Nine bare digits are dashed and checked on leave. An accepted TIN opens no dialog; a
            ' refused one opens exactly one message box captioned Error.
            Panel.txtInsuredTaxId.Text = "123456788"
            Dialogs.Raise(Panel.txtInsuredTaxId, "OnLeave", EventArgs.Empty)
            Assert.Empty(dialogs.Seen)
            Panel.txtInsuredTaxId.Text = "666123456"
            Dialogs.Raise(Panel.txtInsuredTaxId, "OnLeave", EventArgs.Empty)
            Assert.Equal("666-12-3456", Panel.txtInsuredTaxId.Text)
            Assert.Single(dialogs.Seen)
            Assert.StartsWith("Error: Please enter a valid TIN.", dialogs.Seen(0))
        End Using
        ' With these flags IsValidTaxId accepts only the first TIN of the six.
        Assert.Equal({True, False, False, False, False, False}, {"123-45-6788", "666-12-3456", "000-12-3456", "123-00-4567", "123-45-6789", "111-11-1111"}.
                     Select(Function(tin) ValidationTaxId.IsValidTaxId(tin, True, False)))
    End Sub

    <Fact>
    Public Sub CorrectedVoidAndDeleteWorkOnASavedReturn()
        SaveReturn()
        ClickRow(_list.dgvRecipFormsReadyForFiling, 0)

        ' Corrected clears the tax fields; unchecked, the saved ones come back.
        Dialogs.Raise(Panel.chkIsCorrected, "OnClick", EventArgs.Empty)
        ' Raising OnClick runs the click handler as a real click does. The tax fields empty, while
        ' the account number stays.
        Assert.Equal({"", "", "LTC1"}, {Panel.txtAmtGrossBenefits.Text, Panel.txtInsuredName1.Text, Panel.txtAccountNumber.Text})
        Dialogs.Raise(Panel.chkIsCorrected, "OnClick", EventArgs.Empty)
        Assert.Equal({"1,234.50", "Charles Babbage"}, {Panel.txtAmtGrossBenefits.Text, Panel.txtInsuredName1.Text})

        ' A printed return offers a correction instead.
        Execute("UPDATE IrsFormData1099Ltc SET IsPrinted = 1;")
        ' The void question is captioned with the form name. Pressing Correct Form then opens a
        ' CorrectMessage dialog, which Answer ignores and Dialogs just closes.
        Using dialogs As New Dialogs With {.Answer = Sub(d) If d.Text = "1099-LTC" Then Dialogs.Press(d, "Correct Form")}
            Panel.chkIsVoid.Checked = True
            Assert.Equal({"1099-LTC: Form", "Correct Form: CorrectMessage"}, dialogs.Seen)
        End Using
        ' After the correction, the return is corrected, not void, and still listed as ready.
        Assert.True(Panel.chkIsCorrected.Checked)
        Assert.False(Panel.chkIsVoid.Checked)
        Assert.Equal(1, _list.dgvRecipFormsReadyForFiling.Rows.Count)

        ' A corrected return can't be voided.
        Using dialogs As New Dialogs
            Panel.chkIsVoid.Checked = True
            ' The message box text is BaseIrsFormVm.VoidCorrectedForm, and no question is asked.
            Assert.Equal({"1099-LTC: " & BaseIrsFormVm.VoidCorrectedForm}, dialogs.Seen)
        End Using

        ' Unprinted, it is deleted after the question; Delete removes the other.
        Execute("UPDATE IrsFormData1099Ltc SET IsPrinted = 0;")
        ' Clicking the row again reloads the return with IsPrinted cleared before voiding.
        ClickRow(_list.dgvRecipFormsReadyForFiling, 0)
        Using dialogs As New Dialogs With {.Answer = Sub(d) If d.Text = "1099-LTC" Then Dialogs.Press(d, "Delete Form")}
            Panel.chkIsVoid.Checked = True
        End Using
        Assert.Equal(0, _list.dgvRecipFormsReadyForFiling.Rows.Count)
        Assert.True(_list.IsDeleted)
        ' With both recipients back in the not-ready grid, a new return is saved and then removed
        ' with Delete, leaving none ready and two not ready.
        SaveReturn()
        ClickRow(_list.dgvRecipFormsReadyForFiling, 0)
        _list.btnDelete.PerformClick()
        Assert.Equal(0, _list.dgvRecipFormsReadyForFiling.Rows.Count)
        Assert.Equal(2, _list.dgvRecipFormsNotReadyForFiling.Rows.Count)
    End Sub
End Class
