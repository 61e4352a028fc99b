' Runs a three-step wizard for creating or confirming an e-file account, using the captions of its
' two buttons as the wizard state. Each click reads the pair of captions, checks the current step,
' swaps which step panel is visible and rewrites the captions for the next state. Step 1 takes
' e-mail and password, step 2 takes names and company, and step 3 shows a summary and, on Create
' Account, asks a remote check which outcome applies before recording an existing account or
' registering a new one. The product row read from the local database picks the e-file site, base
' URL, coupon text and price. Success enables the host's e-file menus through EfileMenu and leaves
' a Close state whose Next button opens a login dialog, and errors inside the main handler are
' appended, with every inner exception, to efile.log.
Imports System.IO
Imports LanraNix.TaxSoftware.ViewModel.WebApiCall
Imports System.Configuration
Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.ViewModel

Public Class CreateAcount
    ''' <summary>
    ''' Decides which action the finished wizard offers: when it holds "getexport" the final Next
    ''' caption becomes "Upload Payers/Recipients", otherwise "E-file My Forms". It is reset to
    ''' "getchange" once an account is settled, and to "getLoginin" just before the filing login
    ''' dialog opens.
    ''' </summary>
    Public GetLoginin As String = "getLoginin"
    Public ReadOnly CurrMdiHostVm As MdiHostVm
    Public Vm As UpdateEfileAccount = New UpdateEfileAccount
    Sub New(currentMdiHostVm As MdiHostVm)

        ' This call is required by the designer.
        InitializeComponent()
        ' The host view model must be stored before any click, because every step reads site,
        ' price, coupon and path values from it.
        CurrMdiHostVm = currentMdiHostVm
        ' Until an account is confirmed, only the account menu stays enabled and the filing menus
        ' are disabled.
        EfileMenu(False)
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Single handler for every forward move, where the current (Prev caption, Next caption) pair
    ''' selects the branch: (Cancel, Continue) is step 1, (Back, Continue) is step 2, (Back, Create
    ''' Account) is step 3, and Prev "Close" runs the chosen follow-up action.
    ''' </summary>
    Private Sub btnNextStep_Click(sender As Object, e As EventArgs) Handles btnNextStep.Click
        Dim EmailPasswordErrors As Dictionary(Of String, String) = New Dictionary(Of String, String)
        ' The configured connection-string value and QueryBuilder.GetPreparer feed
        ' DbUtils.ExecuteSqLiteDataset, and only row 0 of table 0 is used. This lookup and the
        ' site choice below sit outside the Try, so a failure here is not written to efile.log.
        Dim sslQuery As String = ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ToString
        Dim dt As DataSet = DbUtils.ExecuteSqLiteDataset(sslQuery, QueryBuilder.GetPreparer)
        Dim BaseUrl As String
        Dim efileSite As String
        Dim sPrice As String
        Dim sCouponName As String = String.Empty
        Dim ProductKey As String = dt.Tables(0).Rows(0).Item("ProductKey").ToString
        If Not String.IsNullOrEmpty(CurrMdiHostVm.GetEFile1Site(dt.Tables(0).Rows(0).Item("ProductKey").ToString)) Then
            efileSite = CurrMdiHostVm.GetEFile1Site(dt.Tables(0).Rows(0).Item("ProductKey").ToString)
            If efileSite = CurrMdiHostVm.DevQaSite Then
                BaseUrl = CurrMdiHostVm.BaseUrl_QaDev
            Else
                BaseUrl = CurrMdiHostVm.BaseUrlQaProd
            End If
        Else
            efileSite = "https://" & dt.Tables(0).Rows(0).Item("PartnerSite").ToString
            BaseUrl = CurrMdiHostVm.BaseUrlProd
        End If
        Try
            Dim query As String = ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ToString
            Dim dtProductName As DataSet = DbUtils.ExecuteSqLiteDataset(query, QueryBuilder.GetPreparer)
            ' ProductName is rewritten only in the in-memory DataSet. For example, "LSL" becomes
            ' "LL" with CouponLL, or "LLXL" with CouponLLXL when CheckXLversion returns True, so
            ' the later "TR" and "ACA" tests see the rewritten name.
            If dtProductName.Tables(0).Rows(0).Item("ProductName").ToString = "LSL" Then
                dtProductName.Tables(0).Rows(0).Item("ProductName") = "LL"
                sCouponName = CurrMdiHostVm.CouponLL
                If CurrMdiHostVm.CheckXLversion() Then
                    dtProductName.Tables(0).Rows(0).Item("ProductName") = "LLXL"
                    sCouponName = CurrMdiHostVm.CouponLLXL
                End If
            End If
            If dtProductName.Tables(0).Rows(0).Item("ProductName").ToString = "TR" Then
                sCouponName = CurrMdiHostVm.CouponTR
            End If
            ' Only "ACA" uses the ACA price and coupon; every other product gets EfilePrice, and a
            ' product other than LSL, TR or ACA keeps an empty coupon name.
            If dtProductName.Tables(0).Rows(0).Item("ProductName").ToString = "ACA" Then
                sPrice = CurrMdiHostVm.EfileAcaPrice
                sCouponName = CurrMdiHostVm.CouponACA
            Else
                sPrice = CurrMdiHostVm.EfilePrice
            End If
            If btnPreStep.Text = "Cancel" AndAlso btnNextStep.Text = "Continue to Next Step" Then
                Dim sEmail As String = CreateAccountStep11.txtEmail.Text
                If String.IsNullOrWhiteSpace(sEmail) Then
                    MsgBox("Please enter a valid E-mail.", MsgBoxStyle.Critical, "E-file Account")
                    Exit Sub
                End If
                ' When the two passwords differ or are empty, nothing is shown and the wizard
                ' simply stays on step 1.
                If CreateAccountStep11.txtPassword.Text = CreateAccountStep11.txtConfirmPass.Text AndAlso Not String.IsNullOrEmpty(CreateAccountStep11.txtPassword.Text) Then
                    Dim rfv As RecipientAndFilerValidator = New RecipientAndFilerValidator
                    EmailPasswordErrors = rfv.EmailValid(sEmail)
                    EmailPasswordErrors = rfv.PasswordValid(CreateAccountStep11.txtPassword.Text)
                    ' Any entries in the returned dictionary open MessagePresenter and stop before
                    ' the panel switch, so step 1 stays visible.
                    If EmailPasswordErrors.Count > 0 Then
                        Dim errship As New MessagePresenter(EmailPasswordErrors)
                        errship.ShowDialog()
                        Exit Sub
                    End If
                    ' Steps 2 and 3 use the collapsed 300-pixel frame, and only step 1 uses the
                    ' expanded one.
                    CollapseFrame()
                    CreateAccountStep11.Visible = False
                    CreateAccountStep21.Visible = True
                    CreateAccountStep21.txtEmail.Text = CreateAccountStep11.txtEmail.Text
                    ' Fills a {0} placeholder in the step-3 cost label with the coupon name, and
                    ' text without a placeholder passes through unchanged.
                    CreateAccountStep31.lblEfileCost.Text = String.Format(CreateAccountStep31.lblEfileCost.Text, sCouponName.ToString())
                    btnPreStep.Text = "Back to Previous Step"
                End If
            ElseIf btnPreStep.Text = "Back to Previous Step" AndAlso btnNextStep.Text = "Continue to Next Step" Then
                Dim sFNameLName As String = String.Empty
                ' Both name checks run before any message, so one dialog can list both missing
                ' fields.
                If String.IsNullOrEmpty(CreateAccountStep21.txtName1.Text.Trim) Then
                    sFNameLName &= "*First Name is required." & vbNewLine
                End If
                If String.IsNullOrEmpty(CreateAccountStep21.txtName2.Text.Trim) Then
                    sFNameLName &= "*Last Name is required." & vbNewLine
                End If
                If String.IsNullOrEmpty(sFNameLName) Then
                    CollapseFrame()
                    CreateAccountStep21.Visible = False
                    CreateAccountStep31.Visible = True
                    CreateAccountStep31.lbCompany.Text = String.Empty
                    CreateAccountStep31.lbEmail.Text = String.Empty
                    CreateAccountStep31.lbName1.Text = String.Empty
                    CreateAccountStep31.lbName2.Text = String.Empty
                    CreateAccountStep31.lblEfileCost.Visible = False
                    ' The summary labels are copied from step 2, and step 3 later reads the e-mail
                    ' and names back from these labels rather than from the step-2 text boxes.
                    CreateAccountStep31.lbCompany.Text = CreateAccountStep21.txtCompany.Text
                    CreateAccountStep31.lbEmail.Text = CreateAccountStep21.txtEmail.Text
                    CreateAccountStep31.lbName1.Text = CreateAccountStep21.txtName1.Text
                    CreateAccountStep31.lbName2.Text = CreateAccountStep21.txtName2.Text
                    If dtProductName.Tables(0).Rows(0).Item("ProductName").ToString.Contains("ACA") Then
                        CreateAccountStep31.lblEfileCost.Visible = False
                    End If
                    btnNextStep.Text = "Create Account"
                Else
                    MsgBox(sFNameLName, MsgBoxStyle.Information, "Account Information")
                    Exit Sub
                End If
            ElseIf btnPreStep.Text = "Back to Previous Step" AndAlso btnNextStep.Text = "Create Account" Then
                CollapseFrame()
                Dim sEmail As String = CreateAccountStep31.lbEmail.Text.Trim
                ' The password still comes from step 1, since steps 2 and 3 have no password
                ' field.
                Dim sPassword As String = CreateAccountStep11.txtPassword.Text.Trim
                Dim sName1 As String = CreateAccountStep31.lbName1.Text.Trim
                Dim sName2 As String = CreateAccountStep31.lbName2.Text.Trim
                Dim sCompany As String = CreateAccountStep31.lbCompany.Text.Trim
                Dim authorizationRequest = New WebApiCall.AuthorizationRequest With {
                        .ClientId = "YOUR_CLIENT_ID",
                        .Secret = "YOUR_CLIENT_SECRET",
                        .Scope = "connect_software"
                        }
                ' The returned string picks the path. "ValidUserNoPass" records the account and
                ' leaves Close with Next hidden, "ValidUser" records it and offers the follow-up
                ' action, "InValidUser" registers a new user, and anything else shows the refusal
                ' message.
                Dim verifyUser As String = VerifyUserAccount(BaseUrl, efileSite, sEmail, ProductKey)
                If verifyUser = "ValidUserNoPass" Then
                    Vm.CreateNewEfileAccount(sEmail, efileSite, True, efileSite & "/forgot-password", True)
                    MsgBox("We've sent you an email confirmation.  Click the provided link in the email to continue setting up your account.  If you did not receive this email, please try creating your account again.  If you still experience issues, please contact us.", MsgBoxStyle.Information, "E-file Account Setup")
                    CreateAccountStep31.Label6.Text = "Account Setup"
                    CreateAccountStep31.lblAccountMsg.Visible = False
                    CreateAccountStep31.lbCreateAcct.Visible = False
                    btnPreStep.Text = "Close"
                    btnNextStep.Visible = False
                    GetLoginin = "getchange"
                    EfileMenu(True)
                ElseIf verifyUser = "ValidUser" Then
                    Vm.CreateNewEfileAccount(sEmail, efileSite, True, efileSite & "/forgot-password", True)
                    CreateAccountStep31.Label6.Text = "Valid E-File Account"
                    CreateAccountStep31.lblAccountMsg.Visible = False
                    CreateAccountStep31.lbCreateAcct.Visible = False
                    btnPreStep.Text = "Close"
                    EfileMenu(True)
                    ' The local e-file info file is deleted before CheckEfileInfoExist runs, so
                    ' the host re-evaluates it against the newly recorded account.
                    File.Delete(CurrMdiHostVm.EfileInfoPath)
                    CurrMdiHostVm.CheckEfileInfoExist()
                    If GetLoginin = "getexport" Then
                        btnNextStep.Text = "Upload Payers/Recipients"
                    Else
                        btnNextStep.Text = "E-file My Forms"
                    End If
                    GetLoginin = "getchange"

                ElseIf verifyUser = "InValidUser" Then
                    Dim sToken As String = GetToken(authorizationRequest, BaseUrl, efileSite)
                    ' In VB a String compared with Nothing is also equal when empty, so an empty
                    ' or missing token triggers exactly one more request before registration.
                    If sToken = Nothing Then
                        sToken = GetToken(authorizationRequest, BaseUrl, efileSite)
                    End If

                    Dim create As String = RegisterNewUser(BaseUrl, efileSite, sToken, sEmail, ProductKey, sPassword, sName1,
                                                           sName2, sCompany)
                    ' Only the exact string "true" counts as success, and any other reply takes
                    ' the refusal path with the filing menus disabled.
                    If create = "true" Then
                        ' Failures in the label update are caught and ignored, so the success
                        ' message below still appears.
                        Try
                            ' With a coupon name of "10", the label reads "First 10 filings are
                            ' free. After the 10th filing ...", with sPrice inserted before "per
                            ' form".
                            CreateAccountStep31.lblEfileCost.Text = String.Format("Note:  First {0} filings are free.  After the {0}th filing you will be charged " & sPrice & " per form for E-file Only.", sCouponName.ToString())
                            CreateAccountStep31.lblEfileCost.Visible = True
                        Catch ex As Exception

                        End Try
                        Vm.CreateNewEfileAccount(sEmail, efileSite, True, efileSite & "/forgot-password", True)
                        MsgBox("Your account is successfully created.", MsgBoxStyle.Information, "Create E-file Account")
                        CreateAccountStep31.Label6.Text = "Account Successfully Created!"
                        CreateAccountStep31.lblAccountMsg.Visible = False
                        CreateAccountStep31.lbCreateAcct.Visible = False
                        If GetLoginin = "getexport" Then
                            btnNextStep.Text = "Upload Payers/Recipients"
                        Else
                            btnNextStep.Text = "E-file My Forms"
                        End If
                        btnPreStep.Text = "Close"
                        GetLoginin = "getchange"
                        EfileMenu(True)
                        File.Delete(CurrMdiHostVm.EfileInfoPath)
                        CurrMdiHostVm.CheckEfileInfoExist()
                    Else
                        CreateAccountStep31.lblEfileCost.Text = String.Empty
                        EfileMenu(False)
                        MsgBox("Sorry, no permission to create the account now.", MsgBoxStyle.Information, "Create E-file Account")
                    End If
                Else
                    CreateAccountStep31.lblEfileCost.Text = String.Empty
                    EfileMenu(False)
                    MsgBox("Sorry, no permission to create the account now.", MsgBoxStyle.Information, "Create E-file Account")
                End If
                ' Checked after the chain above, so for this result the generic refusal message
                ' has already been shown. This block then adds the inactive-key message and moves
                ' the wizard to Close with Next hidden.
                If verifyUser = "InactivePartnerProductKey" Then
                    MsgBox("E-file creation denied.  Your product key is inactive.  Please contact support for assistance.", MsgBoxStyle.Critical, "Create E-file Account")
                    CreateAccountStep31.lblEfileCost.Text = String.Empty
                    btnPreStep.Text = "Close"
                    btnNextStep.Visible = False
                    EfileMenu(False)
                End If
            ElseIf btnPreStep.Text = "Close" Then
                GetLoginin = "getchange"
                ' Hides the wizard first, so the update prompt or login dialog is the only window
                ' the user acts on.
                Me.Hide()
                If btnNextStep.Text = "E-file My Forms" Then
                    ' A downloaded update takes priority: filing is not opened, and the updater
                    ' runs only when the user answers OK.
                    If MdiHost.CheckUpdater() = MdiHost.UpdaterStatus.Downloaded Then
                        If MsgBox(MdiHost.GetProductName() & " has new update ready to install. Click " & ControlChars.Quote & "OK" & ControlChars.Quote & " to close the application and install the update. " & vbCrLf & "Note: The application needs to be updated to e-file the forms.", MsgBoxStyle.OkCancel, "New version found") = MsgBoxResult.Ok Then
                            MdiHost.RunUpdater(MdiHost.GetUpdater())
                        End If
                    Else
                        If CurrMdiHostVm.IsInternetConnected() = False Then
                            MsgBox(CurrMdiHostVm.InternetConnection(), vbInformation, "E-file")
                        Else
                            ' Guards against opening the login dialog when this form has already
                            ' been disposed while hidden.
                            If Me.IsDisposed = False Then
                                GetLoginin = "getLoginin"
                                Dim loginIn As New LoginIn(CurrMdiHostVm, MdiHost, "ElectronicFiling")
                                loginIn.StartPosition = FormStartPosition.CenterScreen
                                loginIn.ShowDialog()
                            End If
                        End If
                    End If
                ElseIf btnNextStep.Text = "Upload Payers/Recipients" Then
                    Dim loginIn As New LoginIn(CurrMdiHostVm, MdiHost, "ExportPayerList")
                    loginIn.StartPosition = FormStartPosition.CenterScreen
                    ' The export login reuses the same dialog and changes only its prompt text and
                    ' mode string.
                    loginIn.lblLogin.Text = "In order to export your payers and recipients you must log in to your e-file account."
                    loginIn.ShowDialog()
                End If
            End If
        Catch ex As Exception
            Dim sx As String = "Unknown Error." & vbNewLine & ex.Message
            ' The log is opened in append mode in the e-file folder, and the message, stack trace
            ' and exception type are written before the inner chain.
            Dim sw As New StreamWriter(BaseVm.EfileFolderPath & "\efile.log", True)
            sw.WriteLine(ex.Message)
            sw.WriteLine(ex.StackTrace)
            sw.WriteLine(ex.GetType)
            sw.Flush()
            If ex.InnerException IsNot Nothing Then
                ' Walks the whole inner-exception chain into the same writer before it is closed.
                GetInnerExcetionMessage(ex.InnerException, sw)
            End If
            sw.Close()
            MsgBox(sx, vbOKOnly, "Efiling Error")
        End Try
    End Sub
    ''' <summary>
    ''' Recursive helper that writes each inner exception's type and message, flushing after each so
    ''' partial output survives a later failure in the chain.
    ''' </summary>
    Private Sub GetInnerExcetionMessage(innerEx As Exception, sw As StreamWriter)
        sw.WriteLine(innerEx.GetType)
        sw.WriteLine(innerEx.Message)
        sw.Flush()
        If innerEx.InnerException IsNot Nothing Then
            GetInnerExcetionMessage(innerEx.InnerException, sw)
        End If
    End Sub
    ''' <summary>
    ''' Reverses the steps taken by btnNextStep, and closes the form in the Close states.
    ''' </summary>
    Private Sub btnPreStep_Click(sender As Object, e As EventArgs) Handles btnPreStep.Click
        If btnPreStep.Text = "Cancel" AndAlso btnNextStep.Text = "Continue to Next Step" Then
            Me.Close()
        ElseIf btnPreStep.Text = "Back to Previous Step" AndAlso btnNextStep.Text = "Continue to Next Step" Then
            btnPreStep.Text = "Cancel"
            CreateAccountStep11.Visible = True
            CreateAccountStep21.Visible = False
            ' Returning to step 1 restores the taller 430-pixel frame that step 1 uses.
            ExpandFrame()
        ElseIf btnPreStep.Text = "Back to Previous Step" AndAlso btnNextStep.Text = "Create Account" Then
            btnNextStep.Text = "Continue to Next Step"
            CreateAccountStep21.Visible = True
            CreateAccountStep31.Visible = False
            CollapseFrame()
        ElseIf btnPreStep.Text = "Close" AndAlso (btnNextStep.Text = "E-file My Forms" OrElse btnNextStep.Text = "Upload Payers/Recipients") Then
            Me.Close()
        ElseIf btnPreStep.Text = "Close" AndAlso btnNextStep.Visible = False Then
            Me.Close()
        End If
    End Sub


    Private Sub CreateAcount_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' The buttons sit 80 pixels above the bottom in both layouts, at 220 of 300 here and at 350 of
    ''' 430 in ExpandFrame.
    ''' </summary>
    Private Sub CollapseFrame()
        Me.Height = 300
        btnPreStep.Top = 220
        btnNextStep.Top = 220
    End Sub
    Private Sub ExpandFrame()
        Me.Height = 430
        btnPreStep.Top = 350
        btnNextStep.Top = 350
    End Sub
    ''' <summary>
    ''' True enables the filing, progress, status, site and settings menus and disables the account
    ''' menu, and False does the reverse, so exactly one side is usable at a time.
    ''' </summary>
    Private Sub EfileMenu(ByRef bEnable As Boolean)
        MdiHost.mnuEfileAccount.Enabled = Not bEnable
        MdiHost.mnuElectronicFiling.Enabled = bEnable
        MdiHost.mnuEfileProgress.Enabled = bEnable
        MdiHost.mnuEfiledStatus.Enabled = bEnable
        MdiHost.mnuEfileSite.Enabled = bEnable
        MdiHost.mnuEfileSettings.Enabled = bEnable
    End Sub
End Class
