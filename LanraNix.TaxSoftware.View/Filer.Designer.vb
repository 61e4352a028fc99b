<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Filer
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpPayer = New System.Windows.Forms.GroupBox()
        Me.lblName1 = New System.Windows.Forms.Label()
        Me.txtName1 = New System.Windows.Forms.TextBox()
        Me.lblName2 = New System.Windows.Forms.Label()
        Me.txtName2 = New System.Windows.Forms.TextBox()
        Me.lblContact = New System.Windows.Forms.Label()
        Me.txtContact = New System.Windows.Forms.TextBox()
        Me.lblOfficeCode = New System.Windows.Forms.Label()
        Me.txtOfficeCode = New System.Windows.Forms.TextBox()
        Me.lblStateId = New System.Windows.Forms.Label()
        Me.txtStateId = New System.Windows.Forms.TextBox()
        Me.lblKindOfPayer = New System.Windows.Forms.Label()
        Me.cboKindOfPayer = New System.Windows.Forms.ComboBox()
        Me.lblKindOfEmployer = New System.Windows.Forms.Label()
        Me.cboKindOfEmployer = New System.Windows.Forms.ComboBox()
        Me.grpRecipient = New System.Windows.Forms.GroupBox()
        Me.lblFirst = New System.Windows.Forms.Label()
        Me.txtFirst = New System.Windows.Forms.TextBox()
        Me.lblMiddle = New System.Windows.Forms.Label()
        Me.txtMiddle = New System.Windows.Forms.TextBox()
        Me.lblLast = New System.Windows.Forms.Label()
        Me.txtLast = New System.Windows.Forms.TextBox()
        Me.lblSuffix = New System.Windows.Forms.Label()
        Me.txtSuffix = New System.Windows.Forms.TextBox()
        Me.lblCompany = New System.Windows.Forms.Label()
        Me.txtCompany = New System.Windows.Forms.TextBox()
        Me.lblTaxId = New System.Windows.Forms.Label()
        Me.txtTaxId = New System.Windows.Forms.TextBox()
        Me.lblAddress1 = New System.Windows.Forms.Label()
        Me.txtAddress1 = New System.Windows.Forms.TextBox()
        Me.lblAddress2 = New System.Windows.Forms.Label()
        Me.txtAddress2 = New System.Windows.Forms.TextBox()
        Me.lblCity = New System.Windows.Forms.Label()
        Me.txtCity = New System.Windows.Forms.TextBox()
        Me.lblState = New System.Windows.Forms.Label()
        Me.txtState = New System.Windows.Forms.TextBox()
        Me.lblCountry = New System.Windows.Forms.Label()
        Me.txtCountry = New System.Windows.Forms.TextBox()
        Me.lblPostal = New System.Windows.Forms.Label()
        Me.txtPostal = New System.Windows.Forms.TextBox()
        Me.lblPhone = New System.Windows.Forms.Label()
        Me.txtPhone = New System.Windows.Forms.TextBox()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.grpPayer.SuspendLayout()
        Me.grpRecipient.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpPayer
        '
        Me.grpPayer.Location = New System.Drawing.Point(12, 8)
        Me.grpPayer.Size = New System.Drawing.Size(436, 212)
        Me.grpPayer.Text = "Payer"
        Me.grpPayer.TabIndex = 0
        Me.grpPayer.Name = "grpPayer"
        Me.grpPayer.Controls.Add(Me.cboKindOfEmployer)
        Me.grpPayer.Controls.Add(Me.lblKindOfEmployer)
        Me.grpPayer.Controls.Add(Me.cboKindOfPayer)
        Me.grpPayer.Controls.Add(Me.lblKindOfPayer)
        Me.grpPayer.Controls.Add(Me.txtStateId)
        Me.grpPayer.Controls.Add(Me.lblStateId)
        Me.grpPayer.Controls.Add(Me.txtOfficeCode)
        Me.grpPayer.Controls.Add(Me.lblOfficeCode)
        Me.grpPayer.Controls.Add(Me.txtContact)
        Me.grpPayer.Controls.Add(Me.lblContact)
        Me.grpPayer.Controls.Add(Me.txtName2)
        Me.grpPayer.Controls.Add(Me.lblName2)
        Me.grpPayer.Controls.Add(Me.txtName1)
        Me.grpPayer.Controls.Add(Me.lblName1)
        '
        'lblName1
        '
        Me.lblName1.Location = New System.Drawing.Point(10, 25)
        Me.lblName1.Size = New System.Drawing.Size(124, 16)
        Me.lblName1.Text = "Name"
        Me.lblName1.TabIndex = 0
        Me.lblName1.Name = "lblName1"
        '
        'txtName1
        '
        Me.txtName1.Location = New System.Drawing.Point(136, 22)
        Me.txtName1.Size = New System.Drawing.Size(286, 20)
        Me.txtName1.TabIndex = 1
        Me.txtName1.MaxLength = 50
        Me.txtName1.Name = "txtName1"
        '
        'lblName2
        '
        Me.lblName2.Location = New System.Drawing.Point(10, 51)
        Me.lblName2.Size = New System.Drawing.Size(124, 16)
        Me.lblName2.Text = "Name line 2"
        Me.lblName2.TabIndex = 2
        Me.lblName2.Name = "lblName2"
        '
        'txtName2
        '
        Me.txtName2.Location = New System.Drawing.Point(136, 48)
        Me.txtName2.Size = New System.Drawing.Size(286, 20)
        Me.txtName2.TabIndex = 3
        Me.txtName2.MaxLength = 50
        Me.txtName2.Name = "txtName2"
        '
        'lblContact
        '
        Me.lblContact.Location = New System.Drawing.Point(10, 77)
        Me.lblContact.Size = New System.Drawing.Size(124, 16)
        Me.lblContact.Text = "Contact name"
        Me.lblContact.TabIndex = 4
        Me.lblContact.Name = "lblContact"
        '
        'txtContact
        '
        Me.txtContact.Location = New System.Drawing.Point(136, 74)
        Me.txtContact.Size = New System.Drawing.Size(286, 20)
        Me.txtContact.TabIndex = 5
        Me.txtContact.MaxLength = 50
        Me.txtContact.Name = "txtContact"
        '
        'lblOfficeCode
        '
        Me.lblOfficeCode.Location = New System.Drawing.Point(10, 103)
        Me.lblOfficeCode.Size = New System.Drawing.Size(124, 16)
        Me.lblOfficeCode.Text = "Office code"
        Me.lblOfficeCode.TabIndex = 6
        Me.lblOfficeCode.Name = "lblOfficeCode"
        '
        'txtOfficeCode
        '
        Me.txtOfficeCode.Location = New System.Drawing.Point(136, 100)
        Me.txtOfficeCode.Size = New System.Drawing.Size(286, 20)
        Me.txtOfficeCode.TabIndex = 7
        Me.txtOfficeCode.MaxLength = 10
        Me.txtOfficeCode.Name = "txtOfficeCode"
        '
        'lblStateId
        '
        Me.lblStateId.Location = New System.Drawing.Point(10, 129)
        Me.lblStateId.Size = New System.Drawing.Size(124, 16)
        Me.lblStateId.Text = "State ID no."
        Me.lblStateId.TabIndex = 8
        Me.lblStateId.Name = "lblStateId"
        '
        'txtStateId
        '
        Me.txtStateId.Location = New System.Drawing.Point(136, 126)
        Me.txtStateId.Size = New System.Drawing.Size(286, 20)
        Me.txtStateId.TabIndex = 9
        Me.txtStateId.MaxLength = 20
        Me.txtStateId.Name = "txtStateId"
        '
        'lblKindOfPayer
        '
        Me.lblKindOfPayer.Location = New System.Drawing.Point(10, 155)
        Me.lblKindOfPayer.Size = New System.Drawing.Size(124, 16)
        Me.lblKindOfPayer.Text = "Kind of payer"
        Me.lblKindOfPayer.TabIndex = 10
        Me.lblKindOfPayer.Name = "lblKindOfPayer"
        '
        'cboKindOfPayer
        '
        Me.cboKindOfPayer.Location = New System.Drawing.Point(136, 152)
        Me.cboKindOfPayer.Size = New System.Drawing.Size(286, 20)
        Me.cboKindOfPayer.TabIndex = 11
        Me.cboKindOfPayer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKindOfPayer.Name = "cboKindOfPayer"
        '
        'lblKindOfEmployer
        '
        Me.lblKindOfEmployer.Location = New System.Drawing.Point(10, 181)
        Me.lblKindOfEmployer.Size = New System.Drawing.Size(124, 16)
        Me.lblKindOfEmployer.Text = "Kind of employer"
        Me.lblKindOfEmployer.TabIndex = 12
        Me.lblKindOfEmployer.Name = "lblKindOfEmployer"
        '
        'cboKindOfEmployer
        '
        Me.cboKindOfEmployer.Location = New System.Drawing.Point(136, 178)
        Me.cboKindOfEmployer.Size = New System.Drawing.Size(286, 20)
        Me.cboKindOfEmployer.TabIndex = 13
        Me.cboKindOfEmployer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKindOfEmployer.Name = "cboKindOfEmployer"
        '
        'grpRecipient
        '
        Me.grpRecipient.Location = New System.Drawing.Point(12, 8)
        Me.grpRecipient.Size = New System.Drawing.Size(436, 212)
        Me.grpRecipient.Text = "Recipient"
        Me.grpRecipient.TabIndex = 1
        Me.grpRecipient.Name = "grpRecipient"
        Me.grpRecipient.Controls.Add(Me.txtCompany)
        Me.grpRecipient.Controls.Add(Me.lblCompany)
        Me.grpRecipient.Controls.Add(Me.txtSuffix)
        Me.grpRecipient.Controls.Add(Me.lblSuffix)
        Me.grpRecipient.Controls.Add(Me.txtLast)
        Me.grpRecipient.Controls.Add(Me.lblLast)
        Me.grpRecipient.Controls.Add(Me.txtMiddle)
        Me.grpRecipient.Controls.Add(Me.lblMiddle)
        Me.grpRecipient.Controls.Add(Me.txtFirst)
        Me.grpRecipient.Controls.Add(Me.lblFirst)
        '
        'lblFirst
        '
        Me.lblFirst.Location = New System.Drawing.Point(10, 25)
        Me.lblFirst.Size = New System.Drawing.Size(124, 16)
        Me.lblFirst.Text = "First name"
        Me.lblFirst.TabIndex = 14
        Me.lblFirst.Name = "lblFirst"
        '
        'txtFirst
        '
        Me.txtFirst.Location = New System.Drawing.Point(136, 22)
        Me.txtFirst.Size = New System.Drawing.Size(286, 20)
        Me.txtFirst.TabIndex = 15
        Me.txtFirst.MaxLength = 20
        Me.txtFirst.Name = "txtFirst"
        '
        'lblMiddle
        '
        Me.lblMiddle.Location = New System.Drawing.Point(10, 51)
        Me.lblMiddle.Size = New System.Drawing.Size(124, 16)
        Me.lblMiddle.Text = "Middle initial"
        Me.lblMiddle.TabIndex = 16
        Me.lblMiddle.Name = "lblMiddle"
        '
        'txtMiddle
        '
        Me.txtMiddle.Location = New System.Drawing.Point(136, 48)
        Me.txtMiddle.Size = New System.Drawing.Size(286, 20)
        Me.txtMiddle.TabIndex = 17
        Me.txtMiddle.MaxLength = 1
        Me.txtMiddle.Name = "txtMiddle"
        '
        'lblLast
        '
        Me.lblLast.Location = New System.Drawing.Point(10, 77)
        Me.lblLast.Size = New System.Drawing.Size(124, 16)
        Me.lblLast.Text = "Last name"
        Me.lblLast.TabIndex = 18
        Me.lblLast.Name = "lblLast"
        '
        'txtLast
        '
        Me.txtLast.Location = New System.Drawing.Point(136, 74)
        Me.txtLast.Size = New System.Drawing.Size(286, 20)
        Me.txtLast.TabIndex = 19
        Me.txtLast.MaxLength = 30
        Me.txtLast.Name = "txtLast"
        '
        'lblSuffix
        '
        Me.lblSuffix.Location = New System.Drawing.Point(10, 103)
        Me.lblSuffix.Size = New System.Drawing.Size(124, 16)
        Me.lblSuffix.Text = "Suffix"
        Me.lblSuffix.TabIndex = 20
        Me.lblSuffix.Name = "lblSuffix"
        '
        'txtSuffix
        '
        Me.txtSuffix.Location = New System.Drawing.Point(136, 100)
        Me.txtSuffix.Size = New System.Drawing.Size(286, 20)
        Me.txtSuffix.TabIndex = 21
        Me.txtSuffix.MaxLength = 4
        Me.txtSuffix.Name = "txtSuffix"
        '
        'lblCompany
        '
        Me.lblCompany.Location = New System.Drawing.Point(10, 129)
        Me.lblCompany.Size = New System.Drawing.Size(124, 16)
        Me.lblCompany.Text = "Company name"
        Me.lblCompany.TabIndex = 22
        Me.lblCompany.Name = "lblCompany"
        '
        'txtCompany
        '
        Me.txtCompany.Location = New System.Drawing.Point(136, 126)
        Me.txtCompany.Size = New System.Drawing.Size(286, 20)
        Me.txtCompany.TabIndex = 23
        Me.txtCompany.MaxLength = 50
        Me.txtCompany.Name = "txtCompany"
        '
        'lblTaxId
        '
        Me.lblTaxId.Location = New System.Drawing.Point(22, 233)
        Me.lblTaxId.Size = New System.Drawing.Size(124, 16)
        Me.lblTaxId.Text = "TIN"
        Me.lblTaxId.TabIndex = 24
        Me.lblTaxId.Name = "lblTaxId"
        '
        'txtTaxId
        '
        Me.txtTaxId.Location = New System.Drawing.Point(148, 230)
        Me.txtTaxId.Size = New System.Drawing.Size(286, 20)
        Me.txtTaxId.TabIndex = 25
        Me.txtTaxId.MaxLength = 11
        Me.txtTaxId.Name = "txtTaxId"
        '
        'lblAddress1
        '
        Me.lblAddress1.Location = New System.Drawing.Point(22, 259)
        Me.lblAddress1.Size = New System.Drawing.Size(124, 16)
        Me.lblAddress1.Text = "Street address"
        Me.lblAddress1.TabIndex = 26
        Me.lblAddress1.Name = "lblAddress1"
        '
        'txtAddress1
        '
        Me.txtAddress1.Location = New System.Drawing.Point(148, 256)
        Me.txtAddress1.Size = New System.Drawing.Size(286, 20)
        Me.txtAddress1.TabIndex = 27
        Me.txtAddress1.MaxLength = 40
        Me.txtAddress1.Name = "txtAddress1"
        '
        'lblAddress2
        '
        Me.lblAddress2.Location = New System.Drawing.Point(22, 285)
        Me.lblAddress2.Size = New System.Drawing.Size(124, 16)
        Me.lblAddress2.Text = "Address line 2"
        Me.lblAddress2.TabIndex = 28
        Me.lblAddress2.Name = "lblAddress2"
        '
        'txtAddress2
        '
        Me.txtAddress2.Location = New System.Drawing.Point(148, 282)
        Me.txtAddress2.Size = New System.Drawing.Size(286, 20)
        Me.txtAddress2.TabIndex = 29
        Me.txtAddress2.MaxLength = 40
        Me.txtAddress2.Name = "txtAddress2"
        '
        'lblCity
        '
        Me.lblCity.Location = New System.Drawing.Point(22, 311)
        Me.lblCity.Size = New System.Drawing.Size(124, 16)
        Me.lblCity.Text = "City or town"
        Me.lblCity.TabIndex = 30
        Me.lblCity.Name = "lblCity"
        '
        'txtCity
        '
        Me.txtCity.Location = New System.Drawing.Point(148, 308)
        Me.txtCity.Size = New System.Drawing.Size(286, 20)
        Me.txtCity.TabIndex = 31
        Me.txtCity.MaxLength = 40
        Me.txtCity.Name = "txtCity"
        '
        'lblState
        '
        Me.lblState.Location = New System.Drawing.Point(22, 337)
        Me.lblState.Size = New System.Drawing.Size(124, 16)
        Me.lblState.Text = "State or province"
        Me.lblState.TabIndex = 32
        Me.lblState.Name = "lblState"
        '
        'txtState
        '
        Me.txtState.Location = New System.Drawing.Point(148, 334)
        Me.txtState.Size = New System.Drawing.Size(286, 20)
        Me.txtState.TabIndex = 33
        Me.txtState.MaxLength = 30
        Me.txtState.Name = "txtState"
        '
        'lblCountry
        '
        Me.lblCountry.Location = New System.Drawing.Point(22, 363)
        Me.lblCountry.Size = New System.Drawing.Size(124, 16)
        Me.lblCountry.Text = "Country code"
        Me.lblCountry.TabIndex = 34
        Me.lblCountry.Name = "lblCountry"
        '
        'txtCountry
        '
        Me.txtCountry.Location = New System.Drawing.Point(148, 360)
        Me.txtCountry.Size = New System.Drawing.Size(286, 20)
        Me.txtCountry.TabIndex = 35
        Me.txtCountry.MaxLength = 2
        Me.txtCountry.Name = "txtCountry"
        '
        'lblPostal
        '
        Me.lblPostal.Location = New System.Drawing.Point(22, 389)
        Me.lblPostal.Size = New System.Drawing.Size(124, 16)
        Me.lblPostal.Text = "ZIP or postal code"
        Me.lblPostal.TabIndex = 36
        Me.lblPostal.Name = "lblPostal"
        '
        'txtPostal
        '
        Me.txtPostal.Location = New System.Drawing.Point(148, 386)
        Me.txtPostal.Size = New System.Drawing.Size(286, 20)
        Me.txtPostal.TabIndex = 37
        Me.txtPostal.MaxLength = 15
        Me.txtPostal.Name = "txtPostal"
        '
        'lblPhone
        '
        Me.lblPhone.Location = New System.Drawing.Point(22, 415)
        Me.lblPhone.Size = New System.Drawing.Size(124, 16)
        Me.lblPhone.Text = "Phone"
        Me.lblPhone.TabIndex = 38
        Me.lblPhone.Name = "lblPhone"
        '
        'txtPhone
        '
        Me.txtPhone.Location = New System.Drawing.Point(148, 412)
        Me.txtPhone.Size = New System.Drawing.Size(286, 20)
        Me.txtPhone.TabIndex = 39
        Me.txtPhone.MaxLength = 15
        Me.txtPhone.Name = "txtPhone"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(292, 446)
        Me.btnOk.Size = New System.Drawing.Size(75, 27)
        Me.btnOk.Text = "Save"
        Me.btnOk.TabIndex = 40
        Me.btnOk.Name = "btnOk"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(373, 446)
        Me.btnCancel.Size = New System.Drawing.Size(75, 27)
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.TabIndex = 41
        Me.btnCancel.Name = "btnCancel"
        '
        'Filer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(460, 485)
        Me.AcceptButton = Me.btnOk
        Me.CancelButton = Me.btnCancel
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Payer"
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.txtPhone)
        Me.Controls.Add(Me.lblPhone)
        Me.Controls.Add(Me.txtPostal)
        Me.Controls.Add(Me.lblPostal)
        Me.Controls.Add(Me.txtCountry)
        Me.Controls.Add(Me.lblCountry)
        Me.Controls.Add(Me.txtState)
        Me.Controls.Add(Me.lblState)
        Me.Controls.Add(Me.txtCity)
        Me.Controls.Add(Me.lblCity)
        Me.Controls.Add(Me.txtAddress2)
        Me.Controls.Add(Me.lblAddress2)
        Me.Controls.Add(Me.txtAddress1)
        Me.Controls.Add(Me.lblAddress1)
        Me.Controls.Add(Me.txtTaxId)
        Me.Controls.Add(Me.lblTaxId)
        Me.Controls.Add(Me.grpRecipient)
        Me.Controls.Add(Me.grpPayer)
        Me.Name = "Filer"
        Me.grpPayer.ResumeLayout(False)
        Me.grpPayer.PerformLayout()
        Me.grpRecipient.ResumeLayout(False)
        Me.grpRecipient.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents grpPayer As System.Windows.Forms.GroupBox
    Friend WithEvents lblName1 As System.Windows.Forms.Label
    Friend WithEvents txtName1 As System.Windows.Forms.TextBox
    Friend WithEvents lblName2 As System.Windows.Forms.Label
    Friend WithEvents txtName2 As System.Windows.Forms.TextBox
    Friend WithEvents lblContact As System.Windows.Forms.Label
    Friend WithEvents txtContact As System.Windows.Forms.TextBox
    Friend WithEvents lblOfficeCode As System.Windows.Forms.Label
    Friend WithEvents txtOfficeCode As System.Windows.Forms.TextBox
    Friend WithEvents lblStateId As System.Windows.Forms.Label
    Friend WithEvents txtStateId As System.Windows.Forms.TextBox
    Friend WithEvents lblKindOfPayer As System.Windows.Forms.Label
    Friend WithEvents cboKindOfPayer As System.Windows.Forms.ComboBox
    Friend WithEvents lblKindOfEmployer As System.Windows.Forms.Label
    Friend WithEvents cboKindOfEmployer As System.Windows.Forms.ComboBox
    Friend WithEvents grpRecipient As System.Windows.Forms.GroupBox
    Friend WithEvents lblFirst As System.Windows.Forms.Label
    Friend WithEvents txtFirst As System.Windows.Forms.TextBox
    Friend WithEvents lblMiddle As System.Windows.Forms.Label
    Friend WithEvents txtMiddle As System.Windows.Forms.TextBox
    Friend WithEvents lblLast As System.Windows.Forms.Label
    Friend WithEvents txtLast As System.Windows.Forms.TextBox
    Friend WithEvents lblSuffix As System.Windows.Forms.Label
    Friend WithEvents txtSuffix As System.Windows.Forms.TextBox
    Friend WithEvents lblCompany As System.Windows.Forms.Label
    Friend WithEvents txtCompany As System.Windows.Forms.TextBox
    Friend WithEvents lblTaxId As System.Windows.Forms.Label
    Friend WithEvents txtTaxId As System.Windows.Forms.TextBox
    Friend WithEvents lblAddress1 As System.Windows.Forms.Label
    Friend WithEvents txtAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents lblAddress2 As System.Windows.Forms.Label
    Friend WithEvents txtAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents lblCity As System.Windows.Forms.Label
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    Friend WithEvents lblState As System.Windows.Forms.Label
    Friend WithEvents txtState As System.Windows.Forms.TextBox
    Friend WithEvents lblCountry As System.Windows.Forms.Label
    Friend WithEvents txtCountry As System.Windows.Forms.TextBox
    Friend WithEvents lblPostal As System.Windows.Forms.Label
    Friend WithEvents txtPostal As System.Windows.Forms.TextBox
    Friend WithEvents lblPhone As System.Windows.Forms.Label
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
