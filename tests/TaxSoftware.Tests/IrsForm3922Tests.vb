' Drives the Form 3922 panel through a window opened on a new database with two recipients. Dates
' are entered key by key, so the box's own handlers insert the slashes. Tests check the saved
' return against the payer's totals query, run validator date-order and amount rules on hand-built
' view models, and walk Corrected and Void through correct and delete. Print state is set in the
' database between steps.
Imports LanraNix.TaxSoftware.View
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Imports Xunit

''' <summary>
''' The 3922 panel on its window (FormWindow).
''' </summary>
Public Class IrsForm3922Tests
    Inherits FormWindow

    Sub New()
        MyBase.New(Function(host) host.mnu3922)
    End Sub

    Private ReadOnly Property Panel As IrsForm3922Uc
        Get
            Return _list.IrsForm3922Uc1
        End Get
    End Property

    ''' <summary>
    ''' Types digits into a date box key by key, as the user does: the slashes come by themselves.
    ''' </summary>
    Private Shared Sub TypeDate(box As TextBox, digits As String)
        ' Enter runs first, so the box's enter handler sees it before the first key. Each digit
        ' then gets a key-down as a digit key, and AppendText adds the character.
        Dialogs.Raise(box, "OnEnter", EventArgs.Empty)
        For Each digit As Char In digits
            Dialogs.Raise(box, "OnKeyDown", New KeyEventArgs(Keys.D0))
            box.AppendText(digit)
        Next
    End Sub

    Private Function SaveReturn(Optional transferred As String = "06302022") As List(Of String)
        ClickRow(_list.dgvRecipFormsNotReadyForFiling, 0)
        ' Eight digits are typed as month, day and four-digit year; the handlers turn them into
        ' mm/dd/yyyy.
        TypeDate(Panel.txtDategranted, "01032022")
        TypeDate(Panel.txtDateExercised, "06152022")
        TypeDate(Panel.txtDateTransferred, transferred)
        Panel.txtAmtFMVGrant.Text = "10.5"
        Panel.txtAmtFMVExercise.Text = "12"
        Panel.txtAmtExercisePrice.Text = "8.93"
        Panel.txtNumberOfShares.Text = "150"
        Panel.txtAmtDeterminedOption.Text = "9.1"
        Return Save()
    End Function

    <Fact>
    Public Sub AReturnIsSavedAndReopensWithItsValues()
        Assert.Empty(SaveReturn())
        _list.btnNew.PerformClick()
        ClickRow(_list.dgvRecipFormsReadyForFiling, 0)

        ' Amounts take two decimals (10.5 reads 10.50), while the share count stays a whole
        ' number.
        Assert.Equal({"Lovelace", "01/03/2022", "06/15/2022", "06/30/2022", "10.50", "12.00", "8.93", "150", "9.10"},
                     {Panel.txtRecipientNameLast.Text, Panel.txtDategranted.Text, Panel.txtDateExercised.Text, Panel.txtDateTransferred.Text,
                      Panel.txtAmtFMVGrant.Text, Panel.txtAmtFMVExercise.Text, Panel.txtAmtExercisePrice.Text, Panel.txtNumberOfShares.Text,
                      Panel.txtAmtDeterminedOption.Text})

        ' The saved return counts in the payer's filing totals.
        Dim totals As DataRow = DbUtils.ExecuteSqLiteDataset(StartTests.Connection, QueryBuilder.Get3922DataForAll("2"),
            New Dictionary(Of String, Object) From {{"@FilerId", _list.SelectedFiler.Id}}).Tables(0).Rows(0)
        ' One form is counted. The expected 31.43 is the grant FMV, exercise FMV and exercise
        ' price entered (10.50 + 12.00 + 8.93); the 9.10 option amount is not part of it.
        Assert.Equal({1D, 31.43D}, {CDec(totals("totalForms")), CDec(totals("TotalAmount"))})
    End Sub

    <Fact>
    Public Sub DatesAndAmountsFollowTheFormsRules()
        ' A transfer date whose day the month lacks is refused, and nothing is saved.
        Assert.Equal({"Please correct the following: MessagePresenter"}, SaveReturn(transferred:="02302022"))
        Assert.Equal(0, _list.dgvRecipFormsReadyForFiling.Rows.Count)

        Dim validator As New Validator3922
        Dim vm As New IrsForm3922Vm(Nothing) With {.Dategranted = "01/03/2022", .DateExercised = "06/15/2022", .DateTransferred = "06/30/2022",
            .AmtFmvGrant = "1", .AmtFmvExercise = "", .AmtExercisePrice = "", .AmtDeterminedOption = "", .NumberOfShares = "5"}
        Assert.Empty(validator.Valid(vm))
        vm.DateExercised = "12/31/2021"
        ' An exercise date before the grant date is refused on its own.
        Assert.Equal({"DateExercised"}, validator.Valid(vm).Keys)
        vm.DateExercised = "06/15/2022"
        vm.AmtExercisePrice = "-1"
        vm.NumberOfShares = "0"
        vm.Dategranted = ""
        ' Keys come in this order: the empty grant date, the negative price, then zero shares.
        Assert.Equal({"Dategranted", "AmtExercisePrice", "NumberOfShares"}, validator.Valid(vm).Keys)
    End Sub

    <Fact>
    Public Sub VoidAndCorrectWorkOnASavedReturn()
        SaveReturn()
        ClickRow(_list.dgvRecipFormsReadyForFiling, 0)
        Dialogs.Raise(Panel.chkIsCorrected, "OnClick", EventArgs.Empty)
        ' Corrected empties dates, amounts and share count; a second click restores the saved
        ' values.
        Assert.Equal({"", "", ""}, {Panel.txtDategranted.Text, Panel.txtAmtFMVGrant.Text, Panel.txtNumberOfShares.Text})
        Dialogs.Raise(Panel.chkIsCorrected, "OnClick", EventArgs.Empty)
        Assert.Equal({"01/03/2022", "10.50"}, {Panel.txtDategranted.Text, Panel.txtAmtFMVGrant.Text})

        Execute("UPDATE IrsFormData3922 SET IsPrinted = 1;")
        ' Once printed, Void offers a correction. Pressing Correct Form opens a CorrectMessage,
        ' which Dialogs closes.
        Using dialogs As New Dialogs With {.Answer = Sub(d) If d.Text = "3922" Then Dialogs.Press(d, "Correct Form")}
            Panel.chkIsVoid.Checked = True
            Assert.Equal({"3922: Form", "Correct Form: CorrectMessage"}, dialogs.Seen)
        End Using
        Assert.True(Panel.chkIsCorrected.Checked)
        Assert.Equal(1, _list.dgvRecipFormsReadyForFiling.Rows.Count)

        Execute("UPDATE IrsFormData3922 SET IsPrinted = 0;")
        ' Clicking the row again reloads the return with IsPrinted cleared before it is voided and
        ' deleted.
        ClickRow(_list.dgvRecipFormsReadyForFiling, 0)
        Using dialogs As New Dialogs With {.Answer = Sub(d) If d.Text = "3922" Then Dialogs.Press(d, "Delete Form")}
            Panel.chkIsVoid.Checked = True
        End Using
        Assert.Equal(0, _list.dgvRecipFormsReadyForFiling.Rows.Count)
        Assert.True(_list.IsDeleted)
    End Sub
End Class
