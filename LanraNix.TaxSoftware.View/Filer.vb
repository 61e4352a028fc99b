' Edits either a payer or one of its recipients in a single dialog. The constructor picks which
' field group shows and supplies empty view models when none are given. Load copies the view model
' into the boxes through GetData, and OK runs SaveData, which checks the boxes, writes them back
' into the view model and saves it. The dialog closes with OK only when SaveData returns no
' messages; otherwise the messages appear together in one box. DataList opens it to create the
' first payer, filling both kind combo boxes before ShowDialog so that GetData can select stored
' values.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

''' <summary>
''' The payer or recipient dialog: it shows the payer (FFiler) or a recipient of the payer
''' (F1099Recipient, a new one when none is given) and saves it to the database.
''' </summary>
Public Class Filer
    ''' <summary>
    ''' Decides which group of boxes is visible and which view model GetData and SaveData read and
    ''' write.
    ''' </summary>
    Public Enum EntityTypeEnum
        FFiler
        F1099Recipient
    End Enum

    ''' <summary>
    ''' "save": SaveData saves what passes its checks; "return": it only returns their messages.
    ''' </summary>
    Public CheckSave As String = "save"
    Private ReadOnly _filerVm As FilerVm
    Private ReadOnly _recipientVm As RecipientVm
    Private ReadOnly _entityType As EntityTypeEnum

    ''' <summary>
    ''' Either view model may be Nothing. A new FilerVm takes the place of a missing payer, and a
    ''' missing recipient is created with that payer as its ParentFilerVm.
    ''' </summary>
    Sub New(mdiHostVm As MdiHostVm, filer As FilerVm, recipient As RecipientVm, entityType As EntityTypeEnum)
        InitializeComponent()
        _entityType = entityType
        _filerVm = If(filer, New FilerVm)
        _recipientVm = If(recipient, New RecipientVm With {.ParentFilerVm = _filerVm})
        ' The tax id, phone and address boxes serve both types, so only the name fields differ
        ' between the two groups.
        grpPayer.Visible = entityType = EntityTypeEnum.FFiler
        grpRecipient.Visible = entityType = EntityTypeEnum.F1099Recipient
        Text = If(entityType = EntityTypeEnum.FFiler, "Payer", "Recipient")
    End Sub

    ''' <summary>
    ''' Shows the values of the payer or the recipient.
    ''' </summary>
    Public Sub GetData()
        Dim address As AddressInfo
        If _entityType = EntityTypeEnum.FFiler Then
            txtName1.Text = _filerVm.EntityName1
            txtName2.Text = _filerVm.EntityName2
            txtContact.Text = _filerVm.ContactPerson
            txtOfficeCode.Text = _filerVm.OfficeLocationCode
            txtStateId.Text = _filerVm.StateId
            ' The stored value is selected only when the combo already has a list, as DataList
            ' binds before showing, and a value is stored; otherwise the combo keeps its own
            ' selection.
            If cboKindOfPayer.DataSource IsNot Nothing AndAlso Not String.IsNullOrEmpty(_filerVm.KindOfPayer) Then cboKindOfPayer.SelectedValue = _filerVm.KindOfPayer
            If cboKindOfEmployer.DataSource IsNot Nothing AndAlso Not String.IsNullOrEmpty(_filerVm.KindOfEmployer) Then cboKindOfEmployer.SelectedValue = _filerVm.KindOfEmployer
            txtTaxId.Text = _filerVm.TaxId
            txtPhone.Text = _filerVm.Phone.Number
            address = _filerVm.EntityAddress
        Else
            txtFirst.Text = _recipientVm.PersonNameFirst
            txtMiddle.Text = _recipientVm.PersonNameMiddle
            txtLast.Text = _recipientVm.PersonNameLast
            txtSuffix.Text = _recipientVm.PersonNameSuffix
            txtCompany.Text = _recipientVm.EntityName2
            txtTaxId.Text = _recipientVm.TaxId
            txtPhone.Text = _recipientVm.Phone.Number
            address = _recipientVm.EntityAddress
        End If
        ' Both branches leave their address in address, so this one block fills the shared boxes.
        txtAddress1.Text = address.AddressLine1
        txtAddress2.Text = address.AddressLine2
        txtCity.Text = address.City
        txtState.Text = address.StateOrProvince
        ' A blank country shows as "US", so SaveData's two-letter state check applies unless
        ' another country is typed.
        txtCountry.Text = If(String.IsNullOrEmpty(address.CountryCode), "US", address.CountryCode)
        txtPostal.Text = address.PostalCode
    End Sub

    ''' <summary>
    ''' The messages of the fields that can't be saved. When there are none and CheckSave is
    ''' "save", the payer or recipient is saved.
    ''' </summary>
    Public Function SaveData() As List(Of String)
        Dim messages As New List(Of String)
        ' Every check runs without stopping, so the list holds all problems at once, in field
        ' order.
        If _entityType = EntityTypeEnum.FFiler AndAlso String.IsNullOrWhiteSpace(txtName1.Text) Then messages.Add("Enter the payer's name.")
        ' A recipient needs a last name or a company name; a blank last name passes as long as the
        ' company box has text.
        If _entityType = EntityTypeEnum.F1099Recipient AndAlso String.IsNullOrWhiteSpace(txtLast.Text) AndAlso String.IsNullOrWhiteSpace(txtCompany.Text) Then
            messages.Add("Enter the recipient's last name or company name.")
        End If
        If Not ValidationTaxId.IsValidTaxId(txtTaxId.Text, True, True) Then messages.Add("Enter a valid taxpayer identification number (9 digits).")
        If String.IsNullOrWhiteSpace(txtAddress1.Text) Then messages.Add("Enter the street address.")
        If String.IsNullOrWhiteSpace(txtCity.Text) Then messages.Add("Enter the city or town.")
        ' The country is trimmed and upper-cased before the comparison, so " us " counts as US.
        ' With that country, "CA" passes and "Calif" fails.
        If txtCountry.Text.Trim.ToUpper = "US" AndAlso txtState.Text.Trim.Length <> 2 Then messages.Add("Enter the two-letter state.")
        If String.IsNullOrWhiteSpace(txtPostal.Text) Then messages.Add("Enter the ZIP or postal code.")
        ' When CheckSave is not "save", nothing is written to the view model or saved, even when
        ' the list is empty.
        If messages.Count > 0 OrElse CheckSave <> "save" Then Return messages

        ' All values are trimmed, and state, country and postal code are also upper-cased, so "ca"
        ' is stored as "CA".
        Dim address As New AddressInfo With {.AddressLine1 = txtAddress1.Text.Trim, .AddressLine2 = txtAddress2.Text.Trim, .City = txtCity.Text.Trim,
            .StateOrProvince = txtState.Text.Trim.ToUpper, .CountryCode = txtCountry.Text.Trim.ToUpper, .PostalCode = txtPostal.Text.Trim.ToUpper}
        If _entityType = EntityTypeEnum.FFiler Then
            _filerVm.EntityName1 = txtName1.Text.Trim
            _filerVm.EntityName2 = txtName2.Text.Trim
            _filerVm.ContactPerson = txtContact.Text.Trim
            _filerVm.OfficeLocationCode = txtOfficeCode.Text.Trim
            _filerVm.StateId = txtStateId.Text.Trim.ToUpper
            _filerVm.KindOfPayer = CStr(cboKindOfPayer.SelectedValue)
            _filerVm.KindOfEmployer = CStr(cboKindOfEmployer.SelectedValue)
            _filerVm.TaxId = txtTaxId.Text.Trim
            _filerVm.Phone.Number = txtPhone.Text.Trim
            _filerVm.EntityAddress = address
            _filerVm.Save()
        Else
            _recipientVm.PersonNameFirst = txtFirst.Text.Trim
            _recipientVm.PersonNameMiddle = txtMiddle.Text.Trim.ToUpper
            _recipientVm.PersonNameLast = txtLast.Text.Trim
            _recipientVm.PersonNameSuffix = txtSuffix.Text.Trim
            _recipientVm.EntityName2 = txtCompany.Text.Trim
            ' ParentCompany mirrors the company name, the same pair the 1099-LTC panel's FillData
            ' sets from EntityName2.
            _recipientVm.ParentCompany = _recipientVm.EntityName2
            _recipientVm.TaxId = txtTaxId.Text.Trim
            _recipientVm.Phone.Number = txtPhone.Text.Trim
            _recipientVm.EntityAddress = address
            _recipientVm.Save()
        End If
        Return messages
    End Function

    ''' <summary>
    ''' Load runs on ShowDialog, after DataList has bound the combos, so GetData can select their
    ''' stored values.
    ''' </summary>
    Private Sub Filer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GetData()
    End Sub

    ''' <summary>
    ''' Setting DialogResult to OK ends ShowDialog. An empty list also closes the dialog when
    ''' CheckSave is not "save", even though nothing was saved then.
    ''' </summary>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Dim messages As List(Of String) = SaveData()
        If messages.Count = 0 Then
            DialogResult = DialogResult.OK
        Else
            ' The messages appear one per line in a single box, titled with the dialog's Payer or
            ' Recipient text.
            MsgBox(String.Join(vbNewLine, messages), MsgBoxStyle.Exclamation, Text)
        End If
    End Sub
End Class
