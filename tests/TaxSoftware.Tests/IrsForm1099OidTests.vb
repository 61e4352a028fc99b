' Drives the 1099-OID panel through a window opened on a new database with two recipients. Tests
' save a return through the panel, check how it reloads, and inspect the refusal list the
' MessagePresenter shows. They also exercise key and leave handlers directly, check the validator
' on hand-built view models, and toggle Corrected and Void on a saved return. SaveReturn fills the
' second state line and leaves the first as the panel sets it.
Imports LanraNix.TaxSoftware.View
Imports LanraNix.TaxSoftware.ViewModel
Imports Xunit

''' <summary>
''' The 1099-OID panel on its window (FormWindow); the payer and the recipients are in Illinois.
''' </summary>
Public Class IrsForm1099OidTests
    Inherits FormWindow

    Sub New()
        MyBase.New(Function(host) host.mnu1099Oid)
    End Sub

    Private ReadOnly Property Panel As IrsForm1099OidUc
        Get
            Return _list.IrsForm1099OidUc1
        End Get
    End Property

    ''' <summary>
    ''' Enters a return for the first recipient without one and saves it; returns what the save
    ''' showed.
    ''' </summary>
    Private Function SaveReturn(Optional originalIssue As String = "1500") As List(Of String)
        ' The first state line is not filled here; it keeps the payer's state and ID that the
        ' panel puts there for a new return.
        ClickRow(_list.dgvRecipFormsNotReadyForFiling, 0)
        ' The default amount is accepted; a caller passes one with three decimals to force a
        ' refusal.
        Panel.txtAmtOriginalIssue.Text = originalIssue
        Panel.txtAmtFederalTax.Text = "150.25"
        Panel.txtAmtBondPremium.Text = "12"
        Panel.txtDescription1.Text = "Zero coupon bond 2030"
        Panel.txtStateTaxWithheld1.Text = "30"
        Panel.txtState2.Text = "WI"
        Panel.txtStateIDNo2.Text = "WI-998877"
        Panel.txtStateTaxWithheld2.Text = "20"
        Panel.chkIsFATCA.Checked = True
        Panel.chkIsSecondTaxIdNoticed.Checked = True
        Return Save()
    End Function

    <Fact>
    Public Sub AReturnIsSavedAndReopensWithItsValues()
        ClickRow(_list.dgvRecipFormsNotReadyForFiling, 0)
        ' The first state line starts as the payer's state, with its number.
        Assert.Equal({"IL", "IL-1234567"}, {Panel.txtState1.Text, Panel.txtStateIDNo1.Text})

        Assert.Empty(SaveReturn())
        ' New clears the panel, so the checked values are reloaded from the database.
        _list.btnNew.PerformClick()
        ClickRow(_list.dgvRecipFormsReadyForFiling, 0)

        ' 1500 reads 1,500.00 and 12 reads 12.00. The payer's state line was saved alongside the
        ' typed second line.
        Assert.Equal({"Lovelace", "1,500.00", "150.25", "12.00", "Zero coupon bond 2030", "IL", "IL-1234567", "30.00", "WI", "WI-998877", "20.00"},
                     {Panel.txtRecipientNameLast.Text, Panel.txtAmtOriginalIssue.Text, Panel.txtAmtFederalTax.Text, Panel.txtAmtBondPremium.Text,
                      Panel.txtDescription1.Text, Panel.txtState1.Text, Panel.txtStateIDNo1.Text, Panel.txtStateTaxWithheld1.Text,
                      Panel.txtState2.Text, Panel.txtStateIDNo2.Text, Panel.txtStateTaxWithheld2.Text})
        Assert.True(Panel.chkIsFATCA.Checked AndAlso Panel.chkIsSecondTaxIdNoticed.Checked)
    End Sub

    <Fact>
    Public Sub TheListsShowWholeNamesAndEveryRefusalShowsWithItsBox()
        SaveReturn()
        For Each grid In {_list.dgvRecipFormsNotReadyForFiling, _list.dgvRecipFormsReadyForFiling}
            ' In both grids the Recipient column must span the grid's client width, within 10
            ' pixels, so whole names show.
            Assert.InRange(grid.Columns("Recipient").Width, grid.ClientSize.Width - 10, grid.ClientSize.Width)
        Next

        ClickRow(_list.dgvRecipFormsNotReadyForFiling, 0)
        ' Each of the twelve amount boxes gets a value with two points, which the validator
        ' refuses.
        For Each box In {Panel.txtAmtOriginalIssue, Panel.txtAmtPeriodicInterest, Panel.txtAmtPenalty, Panel.txtAmtFederalTax, Panel.txtAmtMaketDiscount, Panel.txtAmtAcquisition,
                         Panel.txtAmtUsTreasury, Panel.txtAmtExpenses, Panel.txtAmtBondPremium, Panel.txtAmtExemptOid, Panel.txtStateTaxWithheld1, Panel.txtStateTaxWithheld2}
            box.Text = "1.2.3"
        Next
        Panel.txtStateIDNo2.Text = "WI-998877"
        Dim lines As String() = {}
        Dim shown As Boolean
        Using dialogs As New Dialogs With {.Answer = Sub(d)
                                                        ' The cast assumes the MessagePresenter is the only
                                                        ' dialog the save opens.
                                                        Dim presenter As MessagePresenter = CType(d, MessagePresenter)
                                                        lines = presenter.lblMessages.Text.Split({vbNewLine}, StringSplitOptions.None)
                                                        ' shown holds when the label is tall enough for its
                                                        ' word-wrapped text at its width, and the OK button
                                                        ' sits below the label and inside the client area,
                                                        ' so no refusal is cut off or covered.
                                                        shown = presenter.lblMessages.Height >= TextRenderer.MeasureText(presenter.lblMessages.Text, presenter.lblMessages.Font,
                                                                    New Drawing.Size(presenter.lblMessages.Width, 0), TextFormatFlags.WordBreak).Height AndAlso
                                                                presenter.btnOk.Top >= presenter.lblMessages.Bottom AndAlso presenter.btnOk.Bottom <= presenter.ClientSize.Height
                                                    End Sub}
            _list.btnSave.PerformClick()
        End Using
        Assert.True(shown)
        ' There are thirteen lines, and the first twelve each name a box. The fifth is box 5, so
        ' the lines follow box order.
        Assert.Equal(13, lines.Length)
        Assert.Equal("Box 5 market discount: enter an amount in dollars and cents, at most 9,999,999,999.99.", lines(4))
        Assert.All(lines.Take(12), Sub(line) Assert.StartsWith("Box ", line))
    End Sub

    <Fact>
    Public Sub AmountsAndStatesFollowTheFormsRules()
        ' An original-issue amount with three decimals is refused, and nothing is saved.
        Assert.Equal({"Please correct the following: MessagePresenter"}, SaveReturn(originalIssue:="12.345"))
        Assert.Equal(0, _list.dgvRecipFormsReadyForFiling.Rows.Count)

        ' The state box takes letters but not digits; the penalty box blocks a minus.
        Assert.Equal({True, False, False}, {Typed(Panel.txtState1, "w"c), Typed(Panel.txtState1, "1"c), Typed(Panel.txtAmtPenalty, "-"c)})
        Panel.txtState2.Text = "mn"
        ' The key-up handler upper-cases the whole state box.
        Dialogs.Raise(Panel.txtState2, "OnKeyUp", New KeyEventArgs(Keys.N))
        Assert.Equal("MN", Panel.txtState2.Text)
        Panel.txtAmtPenalty.Text = "0"
        Dialogs.Raise(Panel.txtAmtPenalty, "OnLeave", EventArgs.Empty)
        ' Zero left in an amount box empties it on an uncorrected return, but on a corrected one
        ' it is kept as 0.00.
        Assert.Equal("", Panel.txtAmtPenalty.Text)
        Panel.chkIsCorrected.Checked = True
        Panel.txtAmtPenalty.Text = "0"
        Dialogs.Raise(Panel.txtAmtPenalty, "OnLeave", EventArgs.Empty)
        Assert.Equal("0.00", Panel.txtAmtPenalty.Text)

        Dim validator As New Validator1099Oid
        ' This is the baseline the validator accepts: an amount and one complete state line.
        Dim vm As New IrsForm1099OidVm(Nothing) With {.AmtOriginalIssue = "100", .State1 = "IL", .StateIdNo1 = "1", .StateTaxWithheld1 = "5"}
        Assert.Empty(validator.Valid(vm))
        vm.State1 = "I1"
        vm.StateTaxWithheld2 = "5"
        Assert.Equal({"State1", "State2"}, validator.Valid(vm).Keys)
        vm = New IrsForm1099OidVm(Nothing) With {.AmtOriginalIssue = "0"}
        ' A zero original issue is refused on a model with nothing else filled.
        Assert.Equal({"AmtOriginalIssue"}, validator.Valid(vm).Keys)
    End Sub

    <Fact>
    Public Sub CorrectedAndVoidWorkOnASavedReturn()
        SaveReturn()
        ClickRow(_list.dgvRecipFormsReadyForFiling, 0)
        ' Corrected empties amounts, state and description; a second click restores the saved
        ' values.
        Dialogs.Raise(Panel.chkIsCorrected, "OnClick", EventArgs.Empty)
        Assert.Equal({"", "", ""}, {Panel.txtAmtOriginalIssue.Text, Panel.txtState2.Text, Panel.txtDescription1.Text})
        Dialogs.Raise(Panel.chkIsCorrected, "OnClick", EventArgs.Empty)
        Assert.Equal({"1,500.00", "WI"}, {Panel.txtAmtOriginalIssue.Text, Panel.txtState2.Text})

        ' An unprinted return gets only the void question, no correction offer. After Delete Form
        ' the panel is left disabled.
        Using dialogs As New Dialogs With {.Answer = Sub(d) If d.Text = "1099-OID" Then Dialogs.Press(d, "Delete Form")}
            Panel.chkIsVoid.Checked = True
            Assert.Equal({"1099-OID: Form"}, dialogs.Seen)
        End Using
        Assert.Equal(0, _list.dgvRecipFormsReadyForFiling.Rows.Count)
        Assert.False(Panel.Enabled)
    End Sub
End Class
