' Drives the CreateAcount wizard on a fresh data folder, with an e-file site server that answers
' on the port of the BaseUrlProd setting. xUnit builds a new instance for each test, so the
' constructor and Dispose give every test its own database, server and wizard. NextStep clicks
' Next and collects the dialog texts. Walk fills the first two steps with valid entries and
' returns what the third click said. The tests check those texts, the wizard's buttons, the main
' window's menus, the Preparer row and the efile.info file. The last test checks the validator's
' accumulating rules directly.
Imports System.Configuration
Imports System.IO
Imports LanraNix.TaxSoftware.View
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Imports Xunit

''' <summary>
''' The e-file account wizard against the e-file site stand-in, on a new database.
''' </summary>
Public Class CreateAcountTests
    Implements IDisposable

    ''' <summary>
    ''' Only the port is taken from BaseUrlProd; the server itself binds 127.0.0.1.
    ''' </summary>
    Private ReadOnly _site As New EfileSite.Server(New Uri(ConfigurationManager.AppSettings("BaseUrlProd")).Port)
    Private ReadOnly _wizard As CreateAcount

    ''' <summary>
    ''' The main window's default instance, whose menus the wizard switches.
    ''' </summary>
    Private ReadOnly Property MainWindow As MdiHost
        Get
            Return LanraNix.TaxSoftware.View.My.MyProject.Forms.MdiHost
        End Get
    End Property

    ''' <summary>
    ''' The data folder and database are prepared, and the server started, before the wizard is
    ''' built and shown.
    ''' </summary>
    Sub New()
        StartTests.NewDataFolder()
        Program.OpenDatabase()
        _site.Start()
        _wizard = New CreateAcount(New MdiHostVm)
        _wizard.Show()
    End Sub

    ''' <summary>
    ''' The wizard closes first, then the server's listener, which frees the port for the next
    ''' test's server.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        _wizard.Dispose()
        _site.Stop()
    End Sub

    ''' <summary>
    ''' Clicks Next while closing the dialogs it opens; returns what they said.
    ''' </summary>
    Private Function NextStep(Optional wizard As CreateAcount = Nothing) As List(Of String)
        ' Without an argument, the test's own wizard is used.
        wizard = If(wizard, _wizard)
        ' Seen is read before Dialogs is disposed, so the result holds every dialog the click
        ' opened.
        Using dialogs As New Dialogs(wizard)
            wizard.btnNextStep.PerformClick()
            Return dialogs.Seen
        End Using
    End Function

    ''' <summary>
    ''' Each Next click passes only when the step's entries are valid. The first two clicks here
    ''' carry valid entries, and only the third click's dialogs are returned.
    ''' </summary>
    Private Function Walk(wizard As CreateAcount, email As String, lastName As String) As List(Of String)
        wizard.CreateAccountStep11.txtEmail.Text = email
        wizard.CreateAccountStep11.txtPassword.Text = "Secret123"
        wizard.CreateAccountStep11.txtConfirmPass.Text = "Secret123"
        NextStep(wizard)
        wizard.CreateAccountStep21.txtName1.Text = "Ada"
        wizard.CreateAccountStep21.txtName2.Text = lastName
        NextStep(wizard)
        Return NextStep(wizard)
    End Function

    <Fact>
    Public Sub TheSiteDeniesTheAccountForTheProductKey()
        ' The server answers every verify with InactivePartnerProductKey, so the walk ends in a
        ' denial.
        Dim said As List(Of String) = Walk(_wizard, "ada@example.com", "Lovelace")

        Assert.Equal({"Create E-file Account: Sorry, no permission to create the account now.",
                      "Create E-file Account: E-file creation denied.  Your product key is inactive.  Please contact support for assistance."}, said)
        ' After the denial the wizard offers only Close. The account menu stays enabled and the
        ' filing menus stay disabled.
        Assert.Equal("Close", _wizard.btnPreStep.Text)
        Assert.False(_wizard.btnNextStep.Visible)
        Assert.True(MainWindow.mnuEfileAccount.Enabled)
        Assert.False(MainWindow.mnuElectronicFiling.Enabled)
        Assert.False(MainWindow.mnuEfileSettings.Enabled)
        ' No account data is stored: UserId and IsAccountCreated stay NULL and no efile.info is
        ' written.
        Dim preparer As DataRow = DbUtils.ExecuteSqLiteDataset(StartTests.Connection, "SELECT UserId, IsAccountCreated FROM Preparer").Tables(0).Rows(0)
        Assert.True(IsDBNull(preparer("UserId")) AndAlso IsDBNull(preparer("IsAccountCreated")))
        Assert.False(File.Exists(New MdiHostVm().EfileInfoPath))
    End Sub

    <Fact>
    Public Sub EachStepStopsOnMissingOrInvalidEntries()
        ' With step 1 empty, the e-mail message comes first and step 2 stays hidden.
        Assert.Equal({"E-file Account: Please enter a valid E-mail."}, NextStep())
        Assert.False(_wizard.CreateAccountStep21.Visible)

        ' Both checks report: the e-mail's failure is kept when the password is checked.
        _wizard.CreateAccountStep11.txtEmail.Text = "ada"
        _wizard.CreateAccountStep11.txtPassword.Text = "short"
        _wizard.CreateAccountStep11.txtConfirmPass.Text = "short"
        Assert.Equal({"Please correct the following: MessagePresenter"}, NextStep())
        Assert.False(_wizard.CreateAccountStep21.Visible)

        _wizard.CreateAccountStep11.txtEmail.Text = "ada@example.com"
        _wizard.CreateAccountStep11.txtPassword.Text = "Secret123"
        _wizard.CreateAccountStep11.txtConfirmPass.Text = "Secret124"
        ' A mismatched confirmation opens no dialog, yet the wizard still stays on step 1.
        Assert.Empty(NextStep())
        Assert.False(_wizard.CreateAccountStep21.Visible)

        _wizard.CreateAccountStep11.txtConfirmPass.Text = "Secret123"
        Assert.Empty(NextStep())
        _wizard.CreateAccountStep21.txtName1.Text = "Ada"
        ' A missing last name stops step 2; the message ends with a line break.
        Assert.Equal({"Account Information: *Last Name is required." & vbNewLine}, NextStep())
        Assert.False(_wizard.CreateAccountStep31.Visible)

        ' Back from step 2 shows step 1 again.
        _wizard.btnPreStep.PerformClick()
        Assert.True(_wizard.CreateAccountStep11.Visible)
    End Sub

    <Fact>
    Public Sub AnUnreachableSiteIsWrittenToTheLog()
        ' With the listener closed, the site cannot be reached. The wizard then shows one Unknown
        ' Error dialog and writes the WebException to efile.log in EfileFolderPath.
        _site.Stop()
        Dim said As List(Of String) = Walk(_wizard, "ada@example.com", "Lovelace")

        Assert.Single(said)
        Assert.StartsWith("Efiling Error: Unknown Error.", said(0))
        Assert.Contains("WebException", File.ReadAllText(BaseVm.EfileFolderPath & "efile.log"))
        Assert.True(MainWindow.mnuEfileAccount.Enabled)
    End Sub

    <Fact>
    Public Sub EmailAndPasswordRules()
        ' "ada@example" lacks a dot after the @, "abcdefgh" lacks a digit and "abc1" is shorter
        ' than 8 characters.
        Dim validator As New RecipientAndFilerValidator
        Assert.Empty(validator.EmailValid("ada@example.com"))
        Assert.Empty(validator.PasswordValid("abcdefg1"))
        Assert.Equal({"Email"}, validator.EmailValid("ada@example").Keys)
        ' The same instance keeps the earlier Email failure, so this call returns both keys, while
        ' a new instance below returns only Password.
        Assert.Equal({"Email", "Password"}, validator.PasswordValid("abcdefgh").Keys)
        Assert.Equal({"Password"}, New RecipientAndFilerValidator().PasswordValid("abc1").Keys)
    End Sub
End Class
