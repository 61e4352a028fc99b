Option Strict On
Option Explicit On

Partial Class IrsForm1099Quc
    Inherits System.Windows.Forms.UserControl

    Public WithEvents txtAmtGrossDistribution As System.Windows.Forms.TextBox
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents txtAccountNumber As System.Windows.Forms.TextBox
    Public WithEvents txtAmtEarnings As System.Windows.Forms.TextBox
    Public WithEvents Label24_12 As System.Windows.Forms.Label
    Public WithEvents txtCompanyName As System.Windows.Forms.TextBox
    Public WithEvents txtRecipientAddressLine2 As System.Windows.Forms.TextBox
    Public WithEvents txtRecipientAddressLine1 As System.Windows.Forms.TextBox
    Public WithEvents Label24_0 As System.Windows.Forms.Label
    Public WithEvents txtAmtFair As System.Windows.Forms.TextBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label46 As System.Windows.Forms.Label
    Public WithEvents Label45 As System.Windows.Forms.Label
    Public WithEvents txtFilerPhone As System.Windows.Forms.TextBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Public WithEvents txtRecipientNameMiddleInitial As System.Windows.Forms.TextBox
    Public WithEvents txtRecipientNameFirst As System.Windows.Forms.TextBox
    Public WithEvents lblInstruction As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Public WithEvents txtTaxpayerNo As System.Windows.Forms.TextBox
    Public WithEvents Label38 As System.Windows.Forms.Label
    Public WithEvents txtFederalNum As System.Windows.Forms.TextBox
    Public WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents chkIsCorrected As System.Windows.Forms.CheckBox
    Friend WithEvents chkIsVoid As System.Windows.Forms.CheckBox
    Public WithEvents lbNotice As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label41 As System.Windows.Forms.Label
    Public WithEvents Label42 As System.Windows.Forms.Label
    Public WithEvents txtRecipientNameLast As System.Windows.Forms.TextBox
    Public WithEvents Label59 As System.Windows.Forms.Label
    Public WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Public WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Public WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Public WithEvents txtRecipientAddressCityStateZip As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Public WithEvents txtFilerName As System.Windows.Forms.TextBox
    Public WithEvents txtFilerAddressLine1 As System.Windows.Forms.TextBox
    Public WithEvents txtFilerAddressLine2 As System.Windows.Forms.TextBox
    Public WithEvents txtFilerAddressCityStateZip As System.Windows.Forms.TextBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Public WithEvents Label40 As System.Windows.Forms.Label
    Public WithEvents txtRecipientNameSuffix As System.Windows.Forms.TextBox
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Public WithEvents txtAmtBasis As System.Windows.Forms.TextBox
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Public WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Public WithEvents Label2 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.chkIsVoid = New System.Windows.Forms.CheckBox()
        Me.chkIsCorrected = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtYear = New System.Windows.Forms.TextBox()
        Me.lblInstruction = New System.Windows.Forms.Label()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txtFilerName = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine2 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.txtFilerPhone = New System.Windows.Forms.TextBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txtFederalNum = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtTaxpayerNo = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtRecipientNameFirst = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txtRecipientNameMiddleInitial = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.txtRecipientNameLast = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.txtRecipientNameSuffix = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtCompanyName = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtRecipientAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtRecipientAddressLine2 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txtRecipientAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtAccountNumber = New System.Windows.Forms.TextBox()
        Me.pnDivider = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtAmtGrossDistribution = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label24_12 = New System.Windows.Forms.Label()
        Me.Label24_0 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtAmtEarnings = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtAmtBasis = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.chkIsTrustee = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.chkIsPrivate = New System.Windows.Forms.CheckBox()
        Me.chkIsState = New System.Windows.Forms.CheckBox()
        Me.chkIsCoverdell = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.chkIsBeneficiary = New System.Windows.Forms.CheckBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cbbDistributionCode = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtDistrubution = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtAmtFair = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lbNotice = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkIsVoid
        '
        Me.chkIsVoid.Location = New System.Drawing.Point(12, 8)
        Me.chkIsVoid.Name = "chkIsVoid"
        Me.chkIsVoid.Size = New System.Drawing.Size(60, 20)
        Me.chkIsVoid.TabIndex = 0
        Me.chkIsVoid.Text = "VOID"
        '
        'chkIsCorrected
        '
        Me.chkIsCorrected.Location = New System.Drawing.Point(80, 8)
        Me.chkIsCorrected.Name = "chkIsCorrected"
        Me.chkIsCorrected.Size = New System.Drawing.Size(100, 20)
        Me.chkIsCorrected.TabIndex = 1
        Me.chkIsCorrected.Text = "CORRECTED"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(190, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(360, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Form 1099-Q  Payments From Qualified Education Programs"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(552, 10)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(76, 16)
        Me.Label21.TabIndex = 3
        Me.Label21.Text = "Tax year 20"
        '
        'txtYear
        '
        Me.txtYear.Location = New System.Drawing.Point(630, 8)
        Me.txtYear.Name = "txtYear"
        Me.txtYear.ReadOnly = True
        Me.txtYear.Size = New System.Drawing.Size(26, 20)
        Me.txtYear.TabIndex = 4
        '
        'lblInstruction
        '
        Me.lblInstruction.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblInstruction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInstruction.ForeColor = System.Drawing.Color.Blue
        Me.lblInstruction.Location = New System.Drawing.Point(666, 10)
        Me.lblInstruction.Name = "lblInstruction"
        Me.lblInstruction.Size = New System.Drawing.Size(82, 16)
        Me.lblInstruction.TabIndex = 5
        Me.lblInstruction.Text = "Instructions"
        '
        'Panel24
        '
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Location = New System.Drawing.Point(12, 31)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(736, 2)
        Me.Panel24.TabIndex = 6
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(12, 36)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(360, 30)
        Me.Label45.TabIndex = 7
        Me.Label45.Text = "PAYER'S name, street address, city or town, state or province, country, ZIP or foreign postal code, and telephone no."
        '
        'txtFilerName
        '
        Me.txtFilerName.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerName.Location = New System.Drawing.Point(12, 68)
        Me.txtFilerName.Name = "txtFilerName"
        Me.txtFilerName.ReadOnly = True
        Me.txtFilerName.Size = New System.Drawing.Size(360, 20)
        Me.txtFilerName.TabIndex = 8
        '
        'txtFilerAddressLine1
        '
        Me.txtFilerAddressLine1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerAddressLine1.Location = New System.Drawing.Point(12, 90)
        Me.txtFilerAddressLine1.Name = "txtFilerAddressLine1"
        Me.txtFilerAddressLine1.ReadOnly = True
        Me.txtFilerAddressLine1.Size = New System.Drawing.Size(360, 20)
        Me.txtFilerAddressLine1.TabIndex = 9
        '
        'txtFilerAddressLine2
        '
        Me.txtFilerAddressLine2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerAddressLine2.Location = New System.Drawing.Point(12, 112)
        Me.txtFilerAddressLine2.Name = "txtFilerAddressLine2"
        Me.txtFilerAddressLine2.ReadOnly = True
        Me.txtFilerAddressLine2.Size = New System.Drawing.Size(360, 20)
        Me.txtFilerAddressLine2.TabIndex = 10
        '
        'txtFilerAddressCityStateZip
        '
        Me.txtFilerAddressCityStateZip.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerAddressCityStateZip.Location = New System.Drawing.Point(12, 134)
        Me.txtFilerAddressCityStateZip.Name = "txtFilerAddressCityStateZip"
        Me.txtFilerAddressCityStateZip.ReadOnly = True
        Me.txtFilerAddressCityStateZip.Size = New System.Drawing.Size(360, 20)
        Me.txtFilerAddressCityStateZip.TabIndex = 11
        '
        'txtFilerPhone
        '
        Me.txtFilerPhone.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerPhone.Location = New System.Drawing.Point(12, 156)
        Me.txtFilerPhone.Name = "txtFilerPhone"
        Me.txtFilerPhone.ReadOnly = True
        Me.txtFilerPhone.Size = New System.Drawing.Size(360, 20)
        Me.txtFilerPhone.TabIndex = 12
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Location = New System.Drawing.Point(12, 178)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(360, 2)
        Me.Panel10.TabIndex = 13
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(12, 182)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(176, 16)
        Me.Label39.TabIndex = 14
        Me.Label39.Text = "PAYER'S TIN"
        '
        'txtFederalNum
        '
        Me.txtFederalNum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFederalNum.Location = New System.Drawing.Point(12, 198)
        Me.txtFederalNum.Name = "txtFederalNum"
        Me.txtFederalNum.ReadOnly = True
        Me.txtFederalNum.Size = New System.Drawing.Size(176, 20)
        Me.txtFederalNum.TabIndex = 15
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(12, 220)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(176, 16)
        Me.Label46.TabIndex = 16
        Me.Label46.Text = "(federal ID number)"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(196, 182)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(176, 16)
        Me.Label38.TabIndex = 17
        Me.Label38.Text = "RECIPIENT'S TIN"
        '
        'txtTaxpayerNo
        '
        Me.txtTaxpayerNo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtTaxpayerNo.Location = New System.Drawing.Point(196, 198)
        Me.txtTaxpayerNo.Name = "txtTaxpayerNo"
        Me.txtTaxpayerNo.ReadOnly = True
        Me.txtTaxpayerNo.Size = New System.Drawing.Size(176, 20)
        Me.txtTaxpayerNo.TabIndex = 18
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(196, 220)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(176, 16)
        Me.Label37.TabIndex = 19
        Me.Label37.Text = "(taxpayer ID number)"
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Location = New System.Drawing.Point(12, 238)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(360, 2)
        Me.Panel11.TabIndex = 20
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 242)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(360, 16)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "RECIPIENT'S name (first, middle initial, last, suffix)"
        '
        'txtRecipientNameFirst
        '
        Me.txtRecipientNameFirst.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientNameFirst.Location = New System.Drawing.Point(12, 260)
        Me.txtRecipientNameFirst.Name = "txtRecipientNameFirst"
        Me.txtRecipientNameFirst.ReadOnly = True
        Me.txtRecipientNameFirst.Size = New System.Drawing.Size(130, 20)
        Me.txtRecipientNameFirst.TabIndex = 22
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(12, 282)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(130, 16)
        Me.Label41.TabIndex = 23
        Me.Label41.Text = "First"
        '
        'txtRecipientNameMiddleInitial
        '
        Me.txtRecipientNameMiddleInitial.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientNameMiddleInitial.Location = New System.Drawing.Point(146, 260)
        Me.txtRecipientNameMiddleInitial.Name = "txtRecipientNameMiddleInitial"
        Me.txtRecipientNameMiddleInitial.ReadOnly = True
        Me.txtRecipientNameMiddleInitial.Size = New System.Drawing.Size(30, 20)
        Me.txtRecipientNameMiddleInitial.TabIndex = 24
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(146, 282)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(30, 16)
        Me.Label42.TabIndex = 25
        Me.Label42.Text = "M.I."
        '
        'txtRecipientNameLast
        '
        Me.txtRecipientNameLast.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientNameLast.Location = New System.Drawing.Point(180, 260)
        Me.txtRecipientNameLast.Name = "txtRecipientNameLast"
        Me.txtRecipientNameLast.ReadOnly = True
        Me.txtRecipientNameLast.Size = New System.Drawing.Size(140, 20)
        Me.txtRecipientNameLast.TabIndex = 26
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(180, 282)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(140, 16)
        Me.Label59.TabIndex = 27
        Me.Label59.Text = "Last"
        '
        'txtRecipientNameSuffix
        '
        Me.txtRecipientNameSuffix.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientNameSuffix.Location = New System.Drawing.Point(324, 260)
        Me.txtRecipientNameSuffix.Name = "txtRecipientNameSuffix"
        Me.txtRecipientNameSuffix.ReadOnly = True
        Me.txtRecipientNameSuffix.Size = New System.Drawing.Size(48, 20)
        Me.txtRecipientNameSuffix.TabIndex = 28
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(324, 282)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(48, 16)
        Me.Label40.TabIndex = 29
        Me.Label40.Text = "Suffix"
        '
        'Panel18
        '
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Location = New System.Drawing.Point(12, 300)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(360, 2)
        Me.Panel18.TabIndex = 30
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(12, 304)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(100, 16)
        Me.Label33.TabIndex = 31
        Me.Label33.Text = "Company name"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(116, 304)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(256, 16)
        Me.Label32.TabIndex = 32
        Me.Label32.Text = "(for a business recipient)"
        '
        'txtCompanyName
        '
        Me.txtCompanyName.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtCompanyName.Location = New System.Drawing.Point(12, 320)
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.ReadOnly = True
        Me.txtCompanyName.Size = New System.Drawing.Size(360, 20)
        Me.txtCompanyName.TabIndex = 33
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(12, 346)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(360, 16)
        Me.Label18.TabIndex = 34
        Me.Label18.Text = "Street address (including apt. no.)"
        '
        'txtRecipientAddressLine1
        '
        Me.txtRecipientAddressLine1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientAddressLine1.Location = New System.Drawing.Point(12, 362)
        Me.txtRecipientAddressLine1.Name = "txtRecipientAddressLine1"
        Me.txtRecipientAddressLine1.ReadOnly = True
        Me.txtRecipientAddressLine1.Size = New System.Drawing.Size(360, 20)
        Me.txtRecipientAddressLine1.TabIndex = 35
        '
        'txtRecipientAddressLine2
        '
        Me.txtRecipientAddressLine2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientAddressLine2.Location = New System.Drawing.Point(12, 384)
        Me.txtRecipientAddressLine2.Name = "txtRecipientAddressLine2"
        Me.txtRecipientAddressLine2.ReadOnly = True
        Me.txtRecipientAddressLine2.Size = New System.Drawing.Size(360, 20)
        Me.txtRecipientAddressLine2.TabIndex = 36
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(12, 410)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(360, 30)
        Me.Label43.TabIndex = 37
        Me.Label43.Text = "City or town, state or province, country, and ZIP or foreign postal code"
        '
        'txtRecipientAddressCityStateZip
        '
        Me.txtRecipientAddressCityStateZip.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientAddressCityStateZip.Location = New System.Drawing.Point(12, 442)
        Me.txtRecipientAddressCityStateZip.Name = "txtRecipientAddressCityStateZip"
        Me.txtRecipientAddressCityStateZip.ReadOnly = True
        Me.txtRecipientAddressCityStateZip.Size = New System.Drawing.Size(360, 20)
        Me.txtRecipientAddressCityStateZip.TabIndex = 38
        '
        'Panel22
        '
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Location = New System.Drawing.Point(12, 464)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(360, 2)
        Me.Panel22.TabIndex = 39
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 468)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(200, 16)
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "Account number (see instructions)"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(216, 468)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(156, 16)
        Me.Label23.TabIndex = 41
        Me.Label23.Text = "(letters and digits only)"
        '
        'txtAccountNumber
        '
        Me.txtAccountNumber.Location = New System.Drawing.Point(12, 484)
        Me.txtAccountNumber.Name = "txtAccountNumber"
        Me.txtAccountNumber.Size = New System.Drawing.Size(360, 20)
        Me.txtAccountNumber.TabIndex = 42
        '
        'pnDivider
        '
        Me.pnDivider.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnDivider.Location = New System.Drawing.Point(380, 36)
        Me.pnDivider.Name = "pnDivider"
        Me.pnDivider.Size = New System.Drawing.Size(2, 494)
        Me.pnDivider.TabIndex = 43
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.txtAmtGrossDistribution)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Location = New System.Drawing.Point(390, 36)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(358, 46)
        Me.Panel1.TabIndex = 44
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(3, 4)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(14, 16)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "1"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(20, 4)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(200, 16)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Gross distribution"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(20, 24)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(14, 16)
        Me.Label22.TabIndex = 2
        Me.Label22.Text = "$"
        '
        'txtAmtGrossDistribution
        '
        Me.txtAmtGrossDistribution.Location = New System.Drawing.Point(36, 22)
        Me.txtAmtGrossDistribution.MaxLength = 16
        Me.txtAmtGrossDistribution.Name = "txtAmtGrossDistribution"
        Me.txtAmtGrossDistribution.Size = New System.Drawing.Size(150, 20)
        Me.txtAmtGrossDistribution.TabIndex = 3
        Me.txtAmtGrossDistribution.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(190, 24)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(160, 16)
        Me.Label24.TabIndex = 4
        Me.Label24.Text = "(earnings plus basis)"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label35)
        Me.Panel2.Controls.Add(Me.txtAmtEarnings)
        Me.Panel2.Controls.Add(Me.Label26)
        Me.Panel2.Controls.Add(Me.Label24_0)
        Me.Panel2.Controls.Add(Me.Label24_12)
        Me.Panel2.Location = New System.Drawing.Point(390, 84)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(358, 46)
        Me.Panel2.TabIndex = 45
        '
        'Label24_12
        '
        Me.Label24_12.Location = New System.Drawing.Point(3, 4)
        Me.Label24_12.Name = "Label24_12"
        Me.Label24_12.Size = New System.Drawing.Size(14, 16)
        Me.Label24_12.TabIndex = 0
        Me.Label24_12.Text = "2"
        '
        'Label24_0
        '
        Me.Label24_0.Location = New System.Drawing.Point(20, 4)
        Me.Label24_0.Name = "Label24_0"
        Me.Label24_0.Size = New System.Drawing.Size(200, 16)
        Me.Label24_0.TabIndex = 1
        Me.Label24_0.Text = "Earnings"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(20, 24)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(14, 16)
        Me.Label26.TabIndex = 2
        Me.Label26.Text = "$"
        '
        'txtAmtEarnings
        '
        Me.txtAmtEarnings.Location = New System.Drawing.Point(36, 22)
        Me.txtAmtEarnings.MaxLength = 16
        Me.txtAmtEarnings.Name = "txtAmtEarnings"
        Me.txtAmtEarnings.Size = New System.Drawing.Size(150, 20)
        Me.txtAmtEarnings.TabIndex = 3
        Me.txtAmtEarnings.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(190, 24)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(160, 16)
        Me.Label35.TabIndex = 4
        Me.Label35.Text = "(may be negative)"
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.txtAmtBasis)
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Controls.Add(Me.Label30)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Location = New System.Drawing.Point(390, 132)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(358, 46)
        Me.Panel3.TabIndex = 46
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(3, 4)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(14, 16)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "3"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(20, 4)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(200, 16)
        Me.Label30.TabIndex = 1
        Me.Label30.Text = "Basis"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(20, 24)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(14, 16)
        Me.Label17.TabIndex = 2
        Me.Label17.Text = "$"
        '
        'txtAmtBasis
        '
        Me.txtAmtBasis.Location = New System.Drawing.Point(36, 22)
        Me.txtAmtBasis.MaxLength = 16
        Me.txtAmtBasis.Name = "txtAmtBasis"
        Me.txtAmtBasis.Size = New System.Drawing.Size(150, 20)
        Me.txtAmtBasis.TabIndex = 3
        Me.txtAmtBasis.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(190, 24)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(160, 16)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "(return of contributions)"
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.chkIsTrustee)
        Me.Panel4.Controls.Add(Me.Label36)
        Me.Panel4.Location = New System.Drawing.Point(390, 180)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(358, 44)
        Me.Panel4.TabIndex = 47
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(3, 4)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(14, 16)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "4"
        '
        'chkIsTrustee
        '
        Me.chkIsTrustee.Location = New System.Drawing.Point(20, 2)
        Me.chkIsTrustee.Name = "chkIsTrustee"
        Me.chkIsTrustee.Size = New System.Drawing.Size(300, 20)
        Me.chkIsTrustee.TabIndex = 1
        Me.chkIsTrustee.Text = "Trustee-to-trustee transfer"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(20, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(330, 16)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "(paid directly to another program or account)"
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label13)
        Me.Panel5.Controls.Add(Me.Label10)
        Me.Panel5.Controls.Add(Me.chkIsCoverdell)
        Me.Panel5.Controls.Add(Me.chkIsState)
        Me.Panel5.Controls.Add(Me.chkIsPrivate)
        Me.Panel5.Controls.Add(Me.Label8)
        Me.Panel5.Controls.Add(Me.Label4)
        Me.Panel5.Location = New System.Drawing.Point(390, 226)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(358, 64)
        Me.Panel5.TabIndex = 48
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(3, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(14, 16)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "5"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(20, 4)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(200, 16)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Check one:"
        '
        'chkIsPrivate
        '
        Me.chkIsPrivate.Location = New System.Drawing.Point(20, 22)
        Me.chkIsPrivate.Name = "chkIsPrivate"
        Me.chkIsPrivate.Size = New System.Drawing.Size(76, 20)
        Me.chkIsPrivate.TabIndex = 2
        Me.chkIsPrivate.Text = "Private"
        '
        'chkIsState
        '
        Me.chkIsState.Location = New System.Drawing.Point(100, 22)
        Me.chkIsState.Name = "chkIsState"
        Me.chkIsState.Size = New System.Drawing.Size(76, 20)
        Me.chkIsState.TabIndex = 3
        Me.chkIsState.Text = "State"
        '
        'chkIsCoverdell
        '
        Me.chkIsCoverdell.Location = New System.Drawing.Point(190, 22)
        Me.chkIsCoverdell.Name = "chkIsCoverdell"
        Me.chkIsCoverdell.Size = New System.Drawing.Size(120, 20)
        Me.chkIsCoverdell.TabIndex = 4
        Me.chkIsCoverdell.Text = "Coverdell ESA"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(20, 44)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(160, 16)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "(section 529 program)"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(190, 44)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(150, 16)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "(section 530)"
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.chkIsBeneficiary)
        Me.Panel6.Controls.Add(Me.Label19)
        Me.Panel6.Location = New System.Drawing.Point(390, 292)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(358, 50)
        Me.Panel6.TabIndex = 49
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(3, 4)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(14, 16)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "6"
        '
        'chkIsBeneficiary
        '
        Me.chkIsBeneficiary.AutoSize = False
        Me.chkIsBeneficiary.Location = New System.Drawing.Point(20, 2)
        Me.chkIsBeneficiary.Name = "chkIsBeneficiary"
        Me.chkIsBeneficiary.Size = New System.Drawing.Size(330, 44)
        Me.chkIsBeneficiary.TabIndex = 1
        Me.chkIsBeneficiary.Text = "If the fair market value (FMV) is shown below, check here if the recipient is not the designated beneficiary"
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.txtDistrubution)
        Me.Panel7.Controls.Add(Me.Label16)
        Me.Panel7.Controls.Add(Me.cbbDistributionCode)
        Me.Panel7.Controls.Add(Me.Label20)
        Me.Panel7.Location = New System.Drawing.Point(390, 344)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(358, 80)
        Me.Panel7.TabIndex = 50
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(4, 4)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(200, 16)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Distribution code"
        '
        'cbbDistributionCode
        '
        Me.cbbDistributionCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbbDistributionCode.FormattingEnabled = True
        Me.cbbDistributionCode.Location = New System.Drawing.Point(4, 22)
        Me.cbbDistributionCode.Name = "cbbDistributionCode"
        Me.cbbDistributionCode.Size = New System.Drawing.Size(150, 21)
        Me.cbbDistributionCode.TabIndex = 1
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(160, 25)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(190, 16)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "(its meaning shows below)"
        '
        'txtDistrubution
        '
        Me.txtDistrubution.Location = New System.Drawing.Point(4, 44)
        Me.txtDistrubution.Name = "txtDistrubution"
        Me.txtDistrubution.Size = New System.Drawing.Size(340, 32)
        Me.txtDistrubution.TabIndex = 3
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label6)
        Me.Panel8.Controls.Add(Me.txtAmtFair)
        Me.Panel8.Controls.Add(Me.Label11)
        Me.Panel8.Controls.Add(Me.Label5)
        Me.Panel8.Location = New System.Drawing.Point(390, 426)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(358, 46)
        Me.Panel8.TabIndex = 51
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(4, 4)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(200, 16)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "FMV on Dec 31"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(20, 24)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(14, 16)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "$"
        '
        'txtAmtFair
        '
        Me.txtAmtFair.Location = New System.Drawing.Point(36, 22)
        Me.txtAmtFair.MaxLength = 16
        Me.txtAmtFair.Name = "txtAmtFair"
        Me.txtAmtFair.Size = New System.Drawing.Size(150, 20)
        Me.txtAmtFair.TabIndex = 2
        Me.txtAmtFair.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(190, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(160, 16)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "(see box 6)"
        '
        'lbNotice
        '
        Me.lbNotice.Location = New System.Drawing.Point(394, 478)
        Me.lbNotice.Name = "lbNotice"
        Me.lbNotice.Size = New System.Drawing.Size(350, 48)
        Me.lbNotice.TabIndex = 52
        '
        'IrsForm1099Quc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lbNotice)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pnDivider)
        Me.Controls.Add(Me.txtAccountNumber)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel22)
        Me.Controls.Add(Me.txtRecipientAddressCityStateZip)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.txtRecipientAddressLine2)
        Me.Controls.Add(Me.txtRecipientAddressLine1)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.txtCompanyName)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Panel18)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.txtRecipientNameSuffix)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.txtRecipientNameLast)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.txtRecipientNameMiddleInitial)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.txtRecipientNameFirst)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.txtTaxpayerNo)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.txtFederalNum)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.txtFilerPhone)
        Me.Controls.Add(Me.txtFilerAddressCityStateZip)
        Me.Controls.Add(Me.txtFilerAddressLine2)
        Me.Controls.Add(Me.txtFilerAddressLine1)
        Me.Controls.Add(Me.txtFilerName)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Panel24)
        Me.Controls.Add(Me.lblInstruction)
        Me.Controls.Add(Me.txtYear)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.chkIsCorrected)
        Me.Controls.Add(Me.chkIsVoid)
        Me.Name = "IrsForm1099Quc"
        Me.Size = New System.Drawing.Size(760, 540)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
