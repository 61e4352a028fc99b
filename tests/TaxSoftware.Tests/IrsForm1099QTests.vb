' Drives the 1099-Q panel through a window opened on a new database with two recipients. Tests
' save a return and reload it, and check that the instruction link launches a PDF viewer process
' by scanning /proc. They run the validator's amount and checkbox rules on hand-built view models,
' watch the distribution-code description follow the combo box, and step Void through cancel,
' correct and delete. Print state is written straight to the database between steps.
Imports System.IO
Imports LanraNix.TaxSoftware.View
Imports LanraNix.TaxSoftware.ViewModel
Imports Xunit

''' <summary>
''' The 1099-Q panel on its window (FormWindow).
''' </summary>
Public Class IrsForm1099QTests
    Inherits FormWindow

    Sub New()
        MyBase.New(Function(host) host.mnu1099Q)
    End Sub

    Private ReadOnly Property Panel As IrsForm1099Quc
        Get
            Return _list.IrsForm1099Quc1
        End Get
    End Property

    ''' <summary>
    ''' Enters a return for the first recipient without one and saves it; returns what the save
    ''' showed.
    ''' </summary>
    Private Function SaveReturn(Optional basis As String = "749.5") As List(Of String)
        ClickRow(_list.dgvRecipFormsNotReadyForFiling, 0)
        ' The combo box shows the code, so index 3 reads back as "3" and fills the description
        ' line.
        Panel.cbbDistributionCode.SelectedIndex = 3
        Panel.chkIsTrustee.Checked = True
        Panel.chkIsCoverdell.Checked = True
        Panel.chkIsBeneficiary.Checked = True
        Panel.txtAmtGrossDistribution.Text = "1000"
        Panel.txtAmtEarnings.Text = "250.5"
        ' Box 1 must equal earnings plus basis: 250.5 + 749.5 = 1000 passes, while a basis of 100
        ' gives 350.5 and is refused.
        Panel.txtAmtBasis.Text = basis
        Panel.txtAmtFair.Text = "5000"
        Panel.txtAccountNumber.Text = "Q1"
        Return Save()
    End Function

    <Fact>
    Public Sub AReturnIsSavedAndReopensWithItsValues()
        Assert.Empty(SaveReturn())
        _list.btnNew.PerformClick()
        ClickRow(_list.dgvRecipFormsReadyForFiling, 0)

        Assert.Equal({"Lovelace", "3", "1,000.00", "250.50", "749.50", "5,000.00", "Q1"},
                     {Panel.txtRecipientNameLast.Text, Panel.cbbDistributionCode.Text, Panel.txtAmtGrossDistribution.Text, Panel.txtAmtEarnings.Text,
                      Panel.txtAmtBasis.Text, Panel.txtAmtFair.Text, Panel.txtAccountNumber.Text})
        Assert.Equal({True, False, False, True, True}, {Panel.chkIsTrustee.Checked, Panel.chkIsPrivate.Checked, Panel.chkIsState.Checked,
                                                       Panel.chkIsCoverdell.Checked, Panel.chkIsBeneficiary.Checked})
        Assert.Equal("Excess contributions plus earnings taxable in 2021", Panel.txtDistrubution.Text)

        ' Its instructions open in the desktop's viewer.
        Dialogs.Raise(Panel.lblInstruction, "OnClick", EventArgs.Empty)
        Dim opened As Integer() = {}
        ' The viewer starts asynchronously, so /proc is rescanned up to 50 times, 100 ms apart,
        ' about five seconds in all.
        For wait As Integer = 1 To 50
            ' Numeric directory names under /proc are process ids. A process counts when its
            ' command line names the instruction PDF.
            opened = Directory.GetDirectories("/proc").Select(Function(d) Path.GetFileName(d)).Where(Function(pid) pid.All(AddressOf Char.IsDigit)).
                Select(AddressOf Integer.Parse).Where(Function(pid) CommandLine(pid).Contains("i1099q.pdf")).ToArray()
            ' Stop once some process other than the xdg-open launcher has the PDF open.
            If opened.Any(Function(pid) Not CommandLine(pid).Contains("xdg-open")) Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.Contains(opened, Function(pid) Not CommandLine(pid).Contains("xdg-open"))
        ' Kill every matching process. An ArgumentException means the process had already exited.
        For Each pid As Integer In opened
            Try
                Process.GetProcessById(pid).Kill()
            Catch ex As ArgumentException
                ' The helper processes of xdg-open end by themselves.
            End Try
        Next
    End Sub

    ''' <summary>
    ''' The cmdline file cannot be read once a process has exited between listing and reading; an
    ''' empty string then matches nothing.
    ''' </summary>
    Private Shared Function CommandLine(pid As Integer) As String
        Try
            Return File.ReadAllText($"/proc/{pid}/cmdline")
        Catch ex As IOException
            Return ""
        End Try
    End Function

    <Fact>
    Public Sub AmountsAndDistributionCodesFollowTheFormsRules()
        ' A basis of 100 with earnings 250.5 no longer adds up to 1000, so the save is refused.
        Assert.Equal({"Please correct the following: MessagePresenter"}, SaveReturn(basis:="100"))
        Assert.Equal(0, _list.dgvRecipFormsReadyForFiling.Rows.Count)

        ' Earnings alone may be negative; box 1 is earnings plus basis; box 5 takes one box.
        Dim validator As New Validator1099Q
        ' Earnings -20 plus basis 120 gives 100, equal to the gross, so this passes.
        Dim vm As New IrsForm1099Qvm(Nothing) With {.AmtGrossDistribution = "100", .AmtEarnings = "-20", .AmtBasis = "120", .AmtFair = ""}
        Assert.Empty(validator.Valid(vm))
        vm.AmtBasis = "-120"
        ' A negative basis is refused even though earnings may be negative.
        Assert.Equal({"AmtBasis"}, validator.Valid(vm).Keys)
        vm.AmtBasis = ""
        vm.AmtEarnings = ""
        vm.IsPrivate = True
        vm.IsState = True
        ' With earnings and basis empty, no sum is checked. Checking both private and state in box
        ' 5 yields one IsPrivate key.
        Assert.Equal({"IsPrivate"}, validator.Valid(vm).Keys)
        vm.AmtGrossDistribution = ""
        ' An empty gross distribution is refused and listed before the checkbox key.
        Assert.Equal({"AmtGrossDistribution", "IsPrivate"}, validator.Valid(vm).Keys)

        ' A code shows what it stands for; none hides the line.
        Panel.cbbDistributionCode.SelectedIndex = 6
        Assert.Equal("Prohibited transaction", Panel.txtDistrubution.Text)
        Assert.True(Panel.txtDistrubution.Visible)
        Panel.cbbDistributionCode.SelectedIndex = 0
        Assert.False(Panel.txtDistrubution.Visible)
    End Sub

    <Fact>
    Public Sub VoidDeletesAnUnprintedReturnAndOffersACorrectionForAPrintedOne()
        SaveReturn()
        ClickRow(_list.dgvRecipFormsReadyForFiling, 0)
        Execute("UPDATE IrsFormData1099Q SET IsPrinted = 1;")
        ' Cancel on the void question leaves the return as it was: Void unchecked and the amounts
        ' kept.
        Using dialogs As New Dialogs With {.Answer = Sub(d) If d.Text = "1099-Q" Then Dialogs.Press(d, "Cancel")}
            Panel.chkIsVoid.Checked = True
            Assert.Equal({"1099-Q: Form"}, dialogs.Seen)
        End Using
        Assert.False(Panel.chkIsVoid.Checked)
        Assert.Equal("1,000.00", Panel.txtAmtGrossDistribution.Text)

        Using dialogs As New Dialogs With {.Answer = Sub(d) If d.Text = "1099-Q" Then Dialogs.Press(d, "Correct Form")}
            Panel.chkIsVoid.Checked = True
            Assert.Equal({"1099-Q: Form", "Correct Form: CorrectMessage"}, dialogs.Seen)
        End Using
        Assert.True(Panel.chkIsCorrected.Checked)
        ' Correct Form leaves the return corrected with its amounts emptied, still in the ready
        ' grid.
        Assert.Equal("", Panel.txtAmtGrossDistribution.Text)
        Assert.Equal(1, _list.dgvRecipFormsReadyForFiling.Rows.Count)

        Execute("UPDATE IrsFormData1099Q SET IsPrinted = 0;")
        ' Clicking the row again reloads the return with IsPrinted cleared before it is voided and
        ' deleted.
        ClickRow(_list.dgvRecipFormsReadyForFiling, 0)
        Using dialogs As New Dialogs With {.Answer = Sub(d) If d.Text = "1099-Q" Then Dialogs.Press(d, "Delete Form")}
            Panel.chkIsVoid.Checked = True
        End Using
        Assert.Equal(0, _list.dgvRecipFormsReadyForFiling.Rows.Count)
        Assert.True(_list.IsDeleted)
    End Sub
End Class
