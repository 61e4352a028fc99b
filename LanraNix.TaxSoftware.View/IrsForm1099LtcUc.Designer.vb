Partial Class IrsForm1099LtcUc
    Inherits System.Windows.Forms.UserControl

    Public WithEvents Label43 As System.Windows.Forms.Label
    Public WithEvents chkIsTerminally As System.Windows.Forms.CheckBox
    Public WithEvents txtInsuredName1 As System.Windows.Forms.TextBox
    Public WithEvents txtFilerName As System.Windows.Forms.TextBox
    Public WithEvents txtFilerAddressLine1 As System.Windows.Forms.TextBox
    Public WithEvents txtFilerAddressLine2 As System.Windows.Forms.TextBox
    Public WithEvents chkIsPerDiem As System.Windows.Forms.CheckBox
    Public WithEvents txtFilerAddressCityStateZip As System.Windows.Forms.TextBox
    Public WithEvents Label32 As System.Windows.Forms.Label
    Public WithEvents Label46 As System.Windows.Forms.Label
    Public WithEvents Label45 As System.Windows.Forms.Label
    Public WithEvents txtFilerPhone As System.Windows.Forms.TextBox
    Public WithEvents Label51 As System.Windows.Forms.Label
    Public WithEvents lblInstruction As System.Windows.Forms.Label
    Public WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Public WithEvents txtFederalNum As System.Windows.Forms.TextBox
    Public WithEvents Label38 As System.Windows.Forms.Label
    Public WithEvents txtTaxpayerNo As System.Windows.Forms.TextBox
    Public WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Public WithEvents Label34 As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Public WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents txtInsuredTaxId As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Public WithEvents txtAmtDeathBenefits As System.Windows.Forms.TextBox
    Public WithEvents Label24_12 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Public WithEvents txtAccountNumber As System.Windows.Forms.TextBox
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Public WithEvents DtpCertified As System.Windows.Forms.TextBox
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents txtAmtGrossBenefits As System.Windows.Forms.TextBox
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label24_0 As System.Windows.Forms.Label
    Friend WithEvents chkIsCorrected As System.Windows.Forms.CheckBox
    Friend WithEvents chkIsVoid As System.Windows.Forms.CheckBox
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Label36 As System.Windows.Forms.Label
    Public WithEvents chkIsReimbursed As System.Windows.Forms.CheckBox
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents txtInsuredName2 As System.Windows.Forms.TextBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents chkIsChronically As System.Windows.Forms.CheckBox
    Public WithEvents Label6 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.chkIsVoid = New System.Windows.Forms.CheckBox()
        Me.chkIsCorrected = New System.Windows.Forms.CheckBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.txtYear = New System.Windows.Forms.TextBox()
        Me.lblInstruction = New System.Windows.Forms.Label()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtFilerName = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine2 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.txtFilerPhone = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtTaxpayerNo = New System.Windows.Forms.TextBox()
        Me.txtFederalNum = New System.Windows.Forms.TextBox()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtRecipientNameFirst = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameMiddleInitial = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameLast = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameSuffix = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtCompanyName = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtRecipientAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtRecipientAddressLine2 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtRecipientAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtAccountNumber = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.pnDivider = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label24_0 = New System.Windows.Forms.Label()
        Me.txtAmtGrossBenefits = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label24_12 = New System.Windows.Forms.Label()
        Me.txtAmtDeathBenefits = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.chkIsPerDiem = New System.Windows.Forms.CheckBox()
        Me.chkIsReimbursed = New System.Windows.Forms.CheckBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.chkIsQualifiedContract = New System.Windows.Forms.CheckBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.chkIsChronically = New System.Windows.Forms.CheckBox()
        Me.chkIsTerminally = New System.Windows.Forms.CheckBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.DtpCertified = New System.Windows.Forms.TextBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtInsuredTaxId = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtInsuredName1 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtInsuredName2 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtInsuredAddress1 = New System.Windows.Forms.TextBox()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txtInsuredCity = New System.Windows.Forms.TextBox()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.cboInsuredState = New System.Windows.Forms.ComboBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txtInsuredProvince = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.txtInsuredZip = New System.Windows.Forms.TextBox()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel18.SuspendLayout()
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
        'Label15
        '
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label15.Location = New System.Drawing.Point(190, 10)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(370, 16)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "Form 1099-LTC  Long-Term Care and Accelerated Death Benefits"
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(566, 10)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(76, 16)
        Me.Label59.TabIndex = 3
        Me.Label59.Text = "Tax year 20"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtYear
        '
        Me.txtYear.Location = New System.Drawing.Point(644, 8)
        Me.txtYear.Name = "txtYear"
        Me.txtYear.ReadOnly = True
        Me.txtYear.Size = New System.Drawing.Size(24, 20)
        Me.txtYear.TabIndex = 4
        '
        'lblInstruction
        '
        Me.lblInstruction.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblInstruction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInstruction.ForeColor = System.Drawing.Color.Blue
        Me.lblInstruction.Location = New System.Drawing.Point(676, 10)
        Me.lblInstruction.Name = "lblInstruction"
        Me.lblInstruction.Size = New System.Drawing.Size(72, 16)
        Me.lblInstruction.TabIndex = 5
        Me.lblInstruction.Text = "Instructions"
        '
        'Panel20
        '
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Location = New System.Drawing.Point(12, 32)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(736, 1)
        Me.Panel20.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(360, 28)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "PAYER'S name, street address, city or town, state or province, country, ZIP or foreign postal code, and telephone no."
        '
        'txtFilerName
        '
        Me.txtFilerName.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerName.Location = New System.Drawing.Point(12, 66)
        Me.txtFilerName.Name = "txtFilerName"
        Me.txtFilerName.ReadOnly = True
        Me.txtFilerName.Size = New System.Drawing.Size(360, 20)
        Me.txtFilerName.TabIndex = 8
        '
        'txtFilerAddressLine1
        '
        Me.txtFilerAddressLine1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerAddressLine1.Location = New System.Drawing.Point(12, 88)
        Me.txtFilerAddressLine1.Name = "txtFilerAddressLine1"
        Me.txtFilerAddressLine1.ReadOnly = True
        Me.txtFilerAddressLine1.Size = New System.Drawing.Size(360, 20)
        Me.txtFilerAddressLine1.TabIndex = 9
        '
        'txtFilerAddressLine2
        '
        Me.txtFilerAddressLine2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerAddressLine2.Location = New System.Drawing.Point(12, 110)
        Me.txtFilerAddressLine2.Name = "txtFilerAddressLine2"
        Me.txtFilerAddressLine2.ReadOnly = True
        Me.txtFilerAddressLine2.Size = New System.Drawing.Size(360, 20)
        Me.txtFilerAddressLine2.TabIndex = 10
        '
        'txtFilerAddressCityStateZip
        '
        Me.txtFilerAddressCityStateZip.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerAddressCityStateZip.Location = New System.Drawing.Point(12, 132)
        Me.txtFilerAddressCityStateZip.Name = "txtFilerAddressCityStateZip"
        Me.txtFilerAddressCityStateZip.ReadOnly = True
        Me.txtFilerAddressCityStateZip.Size = New System.Drawing.Size(360, 20)
        Me.txtFilerAddressCityStateZip.TabIndex = 11
        '
        'txtFilerPhone
        '
        Me.txtFilerPhone.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerPhone.Location = New System.Drawing.Point(12, 154)
        Me.txtFilerPhone.Name = "txtFilerPhone"
        Me.txtFilerPhone.ReadOnly = True
        Me.txtFilerPhone.Size = New System.Drawing.Size(360, 20)
        Me.txtFilerPhone.TabIndex = 12
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 180)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(176, 16)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "PAYER'S TIN"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(196, 180)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(176, 16)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "RECIPIENT'S TIN"
        '
        'txtTaxpayerNo
        '
        Me.txtTaxpayerNo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtTaxpayerNo.Location = New System.Drawing.Point(12, 196)
        Me.txtTaxpayerNo.Name = "txtTaxpayerNo"
        Me.txtTaxpayerNo.ReadOnly = True
        Me.txtTaxpayerNo.Size = New System.Drawing.Size(176, 20)
        Me.txtTaxpayerNo.TabIndex = 15
        '
        'txtFederalNum
        '
        Me.txtFederalNum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFederalNum.Location = New System.Drawing.Point(196, 196)
        Me.txtFederalNum.Name = "txtFederalNum"
        Me.txtFederalNum.ReadOnly = True
        Me.txtFederalNum.Size = New System.Drawing.Size(176, 20)
        Me.txtFederalNum.TabIndex = 16
        '
        'Panel21
        '
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Location = New System.Drawing.Point(12, 221)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(360, 1)
        Me.Panel21.TabIndex = 17
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 226)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(360, 16)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "RECIPIENT'S name (first, middle initial, last, suffix)"
        '
        'txtRecipientNameFirst
        '
        Me.txtRecipientNameFirst.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientNameFirst.Location = New System.Drawing.Point(12, 242)
        Me.txtRecipientNameFirst.Name = "txtRecipientNameFirst"
        Me.txtRecipientNameFirst.ReadOnly = True
        Me.txtRecipientNameFirst.Size = New System.Drawing.Size(130, 20)
        Me.txtRecipientNameFirst.TabIndex = 19
        '
        'txtRecipientNameMiddleInitial
        '
        Me.txtRecipientNameMiddleInitial.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientNameMiddleInitial.Location = New System.Drawing.Point(146, 242)
        Me.txtRecipientNameMiddleInitial.Name = "txtRecipientNameMiddleInitial"
        Me.txtRecipientNameMiddleInitial.ReadOnly = True
        Me.txtRecipientNameMiddleInitial.Size = New System.Drawing.Size(30, 20)
        Me.txtRecipientNameMiddleInitial.TabIndex = 20
        '
        'txtRecipientNameLast
        '
        Me.txtRecipientNameLast.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientNameLast.Location = New System.Drawing.Point(180, 242)
        Me.txtRecipientNameLast.Name = "txtRecipientNameLast"
        Me.txtRecipientNameLast.ReadOnly = True
        Me.txtRecipientNameLast.Size = New System.Drawing.Size(140, 20)
        Me.txtRecipientNameLast.TabIndex = 21
        '
        'txtRecipientNameSuffix
        '
        Me.txtRecipientNameSuffix.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientNameSuffix.Location = New System.Drawing.Point(324, 242)
        Me.txtRecipientNameSuffix.Name = "txtRecipientNameSuffix"
        Me.txtRecipientNameSuffix.ReadOnly = True
        Me.txtRecipientNameSuffix.Size = New System.Drawing.Size(48, 20)
        Me.txtRecipientNameSuffix.TabIndex = 22
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 264)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(130, 16)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "First"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(146, 264)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 16)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "MI"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(180, 264)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(140, 16)
        Me.Label7.TabIndex = 25
        Me.Label7.Text = "Last"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(324, 264)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 16)
        Me.Label8.TabIndex = 26
        Me.Label8.Text = "Suffix"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(12, 284)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(360, 16)
        Me.Label9.TabIndex = 27
        Me.Label9.Text = "Company name"
        '
        'txtCompanyName
        '
        Me.txtCompanyName.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtCompanyName.Location = New System.Drawing.Point(12, 300)
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.ReadOnly = True
        Me.txtCompanyName.Size = New System.Drawing.Size(360, 20)
        Me.txtCompanyName.TabIndex = 28
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(12, 326)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(360, 16)
        Me.Label10.TabIndex = 29
        Me.Label10.Text = "Street address (including apt. no.)"
        '
        'txtRecipientAddressLine1
        '
        Me.txtRecipientAddressLine1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientAddressLine1.Location = New System.Drawing.Point(12, 342)
        Me.txtRecipientAddressLine1.Name = "txtRecipientAddressLine1"
        Me.txtRecipientAddressLine1.ReadOnly = True
        Me.txtRecipientAddressLine1.Size = New System.Drawing.Size(360, 20)
        Me.txtRecipientAddressLine1.TabIndex = 30
        '
        'txtRecipientAddressLine2
        '
        Me.txtRecipientAddressLine2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientAddressLine2.Location = New System.Drawing.Point(12, 364)
        Me.txtRecipientAddressLine2.Name = "txtRecipientAddressLine2"
        Me.txtRecipientAddressLine2.ReadOnly = True
        Me.txtRecipientAddressLine2.Size = New System.Drawing.Size(360, 20)
        Me.txtRecipientAddressLine2.TabIndex = 31
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(12, 390)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(360, 28)
        Me.Label11.TabIndex = 32
        Me.Label11.Text = "City or town, state or province, country, and ZIP or foreign postal code"
        '
        'txtRecipientAddressCityStateZip
        '
        Me.txtRecipientAddressCityStateZip.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientAddressCityStateZip.Location = New System.Drawing.Point(12, 420)
        Me.txtRecipientAddressCityStateZip.Name = "txtRecipientAddressCityStateZip"
        Me.txtRecipientAddressCityStateZip.ReadOnly = True
        Me.txtRecipientAddressCityStateZip.Size = New System.Drawing.Size(360, 20)
        Me.txtRecipientAddressCityStateZip.TabIndex = 33
        '
        'Panel22
        '
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Location = New System.Drawing.Point(12, 446)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(360, 1)
        Me.Panel22.TabIndex = 34
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(12, 450)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(360, 16)
        Me.Label12.TabIndex = 35
        Me.Label12.Text = "Account number (see instructions)"
        '
        'txtAccountNumber
        '
        Me.txtAccountNumber.Location = New System.Drawing.Point(12, 466)
        Me.txtAccountNumber.Name = "txtAccountNumber"
        Me.txtAccountNumber.Size = New System.Drawing.Size(360, 20)
        Me.txtAccountNumber.TabIndex = 36
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(12, 494)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(360, 16)
        Me.Label13.TabIndex = 37
        Me.Label13.Text = "Click a payer box to change the payer."
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(12, 510)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(360, 16)
        Me.Label14.TabIndex = 38
        Me.Label14.Text = "Click a recipient box to change the recipient."
        '
        'pnDivider
        '
        Me.pnDivider.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnDivider.Location = New System.Drawing.Point(380, 36)
        Me.pnDivider.Name = "pnDivider"
        Me.pnDivider.Size = New System.Drawing.Size(2, 494)
        Me.pnDivider.TabIndex = 39
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label24_0)
        Me.Panel1.Controls.Add(Me.txtAmtGrossBenefits)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Location = New System.Drawing.Point(390, 36)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(358, 42)
        Me.Panel1.TabIndex = 40
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(2, 2)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(16, 16)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "1"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(18, 2)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(328, 16)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "Gross long-term care benefits paid"
        '
        'Label24_0
        '
        Me.Label24_0.Location = New System.Drawing.Point(14, 21)
        Me.Label24_0.Name = "Label24_0"
        Me.Label24_0.Size = New System.Drawing.Size(16, 16)
        Me.Label24_0.TabIndex = 2
        Me.Label24_0.Text = "$"
        '
        'txtAmtGrossBenefits
        '
        Me.txtAmtGrossBenefits.Location = New System.Drawing.Point(30, 18)
        Me.txtAmtGrossBenefits.MaxLength = 16
        Me.txtAmtGrossBenefits.Name = "txtAmtGrossBenefits"
        Me.txtAmtGrossBenefits.Size = New System.Drawing.Size(150, 20)
        Me.txtAmtGrossBenefits.TabIndex = 3
        Me.txtAmtGrossBenefits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(188, 21)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(158, 16)
        Me.Label18.TabIndex = 4
        Me.Label18.Text = "(dollars and cents)"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.Label20)
        Me.Panel2.Controls.Add(Me.Label24_12)
        Me.Panel2.Controls.Add(Me.txtAmtDeathBenefits)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Location = New System.Drawing.Point(390, 80)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(358, 42)
        Me.Panel2.TabIndex = 41
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(2, 2)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(16, 16)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "2"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(18, 2)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(328, 16)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "Accelerated death benefits paid"
        '
        'Label24_12
        '
        Me.Label24_12.Location = New System.Drawing.Point(14, 21)
        Me.Label24_12.Name = "Label24_12"
        Me.Label24_12.Size = New System.Drawing.Size(16, 16)
        Me.Label24_12.TabIndex = 2
        Me.Label24_12.Text = "$"
        '
        'txtAmtDeathBenefits
        '
        Me.txtAmtDeathBenefits.Location = New System.Drawing.Point(30, 18)
        Me.txtAmtDeathBenefits.MaxLength = 16
        Me.txtAmtDeathBenefits.Name = "txtAmtDeathBenefits"
        Me.txtAmtDeathBenefits.Size = New System.Drawing.Size(150, 20)
        Me.txtAmtDeathBenefits.TabIndex = 3
        Me.txtAmtDeathBenefits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(188, 21)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(158, 16)
        Me.Label21.TabIndex = 4
        Me.Label21.Text = "(dollars and cents)"
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label22)
        Me.Panel3.Controls.Add(Me.Label23)
        Me.Panel3.Controls.Add(Me.chkIsPerDiem)
        Me.Panel3.Controls.Add(Me.chkIsReimbursed)
        Me.Panel3.Location = New System.Drawing.Point(390, 124)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(220, 42)
        Me.Panel3.TabIndex = 42
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(2, 2)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(16, 16)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "3"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(18, 2)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(196, 16)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "Check one:"
        '
        'chkIsPerDiem
        '
        Me.chkIsPerDiem.Location = New System.Drawing.Point(18, 18)
        Me.chkIsPerDiem.Name = "chkIsPerDiem"
        Me.chkIsPerDiem.Size = New System.Drawing.Size(70, 20)
        Me.chkIsPerDiem.TabIndex = 2
        Me.chkIsPerDiem.Text = "Per diem"
        '
        'chkIsReimbursed
        '
        Me.chkIsReimbursed.Location = New System.Drawing.Point(90, 18)
        Me.chkIsReimbursed.Name = "chkIsReimbursed"
        Me.chkIsReimbursed.Size = New System.Drawing.Size(126, 20)
        Me.chkIsReimbursed.TabIndex = 3
        Me.chkIsReimbursed.Text = "Reimbursed amount"
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label24)
        Me.Panel4.Controls.Add(Me.Label25)
        Me.Panel4.Controls.Add(Me.chkIsQualifiedContract)
        Me.Panel4.Location = New System.Drawing.Point(612, 124)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(136, 42)
        Me.Panel4.TabIndex = 43
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(2, 2)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(16, 16)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "4"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(18, 2)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(112, 16)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "Check if:"
        '
        'chkIsQualifiedContract
        '
        Me.chkIsQualifiedContract.Location = New System.Drawing.Point(18, 18)
        Me.chkIsQualifiedContract.Name = "chkIsQualifiedContract"
        Me.chkIsQualifiedContract.Size = New System.Drawing.Size(114, 20)
        Me.chkIsQualifiedContract.TabIndex = 2
        Me.chkIsQualifiedContract.Text = "Qualified contract"
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label26)
        Me.Panel5.Controls.Add(Me.Label30)
        Me.Panel5.Controls.Add(Me.chkIsChronically)
        Me.Panel5.Controls.Add(Me.chkIsTerminally)
        Me.Panel5.Location = New System.Drawing.Point(390, 168)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(220, 42)
        Me.Panel5.TabIndex = 44
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(2, 2)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(16, 16)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "5"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(18, 2)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(196, 16)
        Me.Label30.TabIndex = 1
        Me.Label30.Text = "Insured is (check one):"
        '
        'chkIsChronically
        '
        Me.chkIsChronically.Location = New System.Drawing.Point(18, 18)
        Me.chkIsChronically.Name = "chkIsChronically"
        Me.chkIsChronically.Size = New System.Drawing.Size(96, 20)
        Me.chkIsChronically.TabIndex = 2
        Me.chkIsChronically.Text = "Chronically ill"
        '
        'chkIsTerminally
        '
        Me.chkIsTerminally.Location = New System.Drawing.Point(116, 18)
        Me.chkIsTerminally.Name = "chkIsTerminally"
        Me.chkIsTerminally.Size = New System.Drawing.Size(100, 20)
        Me.chkIsTerminally.TabIndex = 3
        Me.chkIsTerminally.Text = "Terminally ill"
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label32)
        Me.Panel6.Controls.Add(Me.DtpCertified)
        Me.Panel6.Location = New System.Drawing.Point(612, 168)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(136, 42)
        Me.Panel6.TabIndex = 45
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(4, 2)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(120, 16)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "Date certified"
        '
        'DtpCertified
        '
        Me.DtpCertified.Location = New System.Drawing.Point(4, 18)
        Me.DtpCertified.MaxLength = 10
        Me.DtpCertified.Name = "DtpCertified"
        Me.DtpCertified.Size = New System.Drawing.Size(80, 20)
        Me.DtpCertified.TabIndex = 1
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label33)
        Me.Panel8.Controls.Add(Me.txtInsuredTaxId)
        Me.Panel8.Controls.Add(Me.Label34)
        Me.Panel8.Location = New System.Drawing.Point(390, 212)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(358, 42)
        Me.Panel8.TabIndex = 46
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(4, 2)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(340, 16)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "INSURED'S taxpayer identification no."
        '
        'txtInsuredTaxId
        '
        Me.txtInsuredTaxId.Location = New System.Drawing.Point(4, 18)
        Me.txtInsuredTaxId.MaxLength = 11
        Me.txtInsuredTaxId.Name = "txtInsuredTaxId"
        Me.txtInsuredTaxId.Size = New System.Drawing.Size(176, 20)
        Me.txtInsuredTaxId.TabIndex = 1
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(186, 21)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(160, 16)
        Me.Label34.TabIndex = 2
        Me.Label34.Text = "XXX-XX-XXXX"
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Label35)
        Me.Panel10.Controls.Add(Me.txtInsuredName1)
        Me.Panel10.Controls.Add(Me.Label36)
        Me.Panel10.Controls.Add(Me.txtInsuredName2)
        Me.Panel10.Controls.Add(Me.Label37)
        Me.Panel10.Location = New System.Drawing.Point(390, 256)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(358, 64)
        Me.Panel10.TabIndex = 47
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(4, 2)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(340, 16)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "INSURED'S name"
        '
        'txtInsuredName1
        '
        Me.txtInsuredName1.Location = New System.Drawing.Point(4, 18)
        Me.txtInsuredName1.Name = "txtInsuredName1"
        Me.txtInsuredName1.Size = New System.Drawing.Size(290, 20)
        Me.txtInsuredName1.TabIndex = 1
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(298, 21)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(52, 16)
        Me.Label36.TabIndex = 2
        Me.Label36.Text = "Line 1"
        '
        'txtInsuredName2
        '
        Me.txtInsuredName2.Location = New System.Drawing.Point(4, 40)
        Me.txtInsuredName2.Name = "txtInsuredName2"
        Me.txtInsuredName2.Size = New System.Drawing.Size(290, 20)
        Me.txtInsuredName2.TabIndex = 3
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(298, 43)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(52, 16)
        Me.Label37.TabIndex = 4
        Me.Label37.Text = "Line 2"
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.Label38)
        Me.Panel11.Controls.Add(Me.txtInsuredAddress1)
        Me.Panel11.Location = New System.Drawing.Point(390, 322)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(358, 42)
        Me.Panel11.TabIndex = 48
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(4, 2)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(340, 16)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "Street address (including apt. no.)"
        '
        'txtInsuredAddress1
        '
        Me.txtInsuredAddress1.Location = New System.Drawing.Point(4, 18)
        Me.txtInsuredAddress1.Name = "txtInsuredAddress1"
        Me.txtInsuredAddress1.Size = New System.Drawing.Size(348, 20)
        Me.txtInsuredAddress1.TabIndex = 1
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.Label39)
        Me.Panel12.Controls.Add(Me.txtInsuredCity)
        Me.Panel12.Location = New System.Drawing.Point(390, 366)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(358, 42)
        Me.Panel12.TabIndex = 49
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(4, 2)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(340, 16)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = "City or town"
        '
        'txtInsuredCity
        '
        Me.txtInsuredCity.Location = New System.Drawing.Point(4, 18)
        Me.txtInsuredCity.Name = "txtInsuredCity"
        Me.txtInsuredCity.Size = New System.Drawing.Size(348, 20)
        Me.txtInsuredCity.TabIndex = 1
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.Label41)
        Me.Panel13.Controls.Add(Me.cboInsuredState)
        Me.Panel13.Controls.Add(Me.Label43)
        Me.Panel13.Location = New System.Drawing.Point(390, 410)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(120, 42)
        Me.Panel13.TabIndex = 50
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(4, 2)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(110, 16)
        Me.Label41.TabIndex = 0
        Me.Label41.Text = "State"
        '
        'cboInsuredState
        '
        Me.cboInsuredState.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboInsuredState.FormattingEnabled = True
        Me.cboInsuredState.Location = New System.Drawing.Point(4, 18)
        Me.cboInsuredState.Name = "cboInsuredState"
        Me.cboInsuredState.Size = New System.Drawing.Size(60, 21)
        Me.cboInsuredState.TabIndex = 1
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(68, 21)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(46, 16)
        Me.Label43.TabIndex = 2
        Me.Label43.Text = "(if any)"
        '
        'Panel16
        '
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.Label45)
        Me.Panel16.Controls.Add(Me.txtInsuredProvince)
        Me.Panel16.Controls.Add(Me.Label46)
        Me.Panel16.Location = New System.Drawing.Point(512, 410)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(236, 42)
        Me.Panel16.TabIndex = 51
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(4, 2)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(226, 16)
        Me.Label45.TabIndex = 0
        Me.Label45.Text = "Province"
        '
        'txtInsuredProvince
        '
        Me.txtInsuredProvince.Location = New System.Drawing.Point(4, 18)
        Me.txtInsuredProvince.Name = "txtInsuredProvince"
        Me.txtInsuredProvince.Size = New System.Drawing.Size(146, 20)
        Me.txtInsuredProvince.TabIndex = 1
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(154, 21)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(76, 16)
        Me.Label46.TabIndex = 2
        Me.Label46.Text = "(if any)"
        '
        'Panel18
        '
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.Label51)
        Me.Panel18.Controls.Add(Me.txtInsuredZip)
        Me.Panel18.Location = New System.Drawing.Point(390, 454)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(358, 42)
        Me.Panel18.TabIndex = 52
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(4, 2)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(340, 16)
        Me.Label51.TabIndex = 0
        Me.Label51.Text = "ZIP or foreign postal code"
        '
        'txtInsuredZip
        '
        Me.txtInsuredZip.Location = New System.Drawing.Point(4, 18)
        Me.txtInsuredZip.Name = "txtInsuredZip"
        Me.txtInsuredZip.Size = New System.Drawing.Size(120, 20)
        Me.txtInsuredZip.TabIndex = 1
        '
        'Panel24
        '
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Location = New System.Drawing.Point(390, 500)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(358, 1)
        Me.Panel24.TabIndex = 53
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(390, 506)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(358, 16)
        Me.Label56.TabIndex = 54
        Me.Label56.Text = "Date certified: MM/DD/YYYY"
        '
        'IrsForm1099LtcUc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.chkIsVoid)
        Me.Controls.Add(Me.chkIsCorrected)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.txtYear)
        Me.Controls.Add(Me.lblInstruction)
        Me.Controls.Add(Me.Panel20)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtFilerName)
        Me.Controls.Add(Me.txtFilerAddressLine1)
        Me.Controls.Add(Me.txtFilerAddressLine2)
        Me.Controls.Add(Me.txtFilerAddressCityStateZip)
        Me.Controls.Add(Me.txtFilerPhone)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtTaxpayerNo)
        Me.Controls.Add(Me.txtFederalNum)
        Me.Controls.Add(Me.Panel21)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtRecipientNameFirst)
        Me.Controls.Add(Me.txtRecipientNameMiddleInitial)
        Me.Controls.Add(Me.txtRecipientNameLast)
        Me.Controls.Add(Me.txtRecipientNameSuffix)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtCompanyName)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtRecipientAddressLine1)
        Me.Controls.Add(Me.txtRecipientAddressLine2)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtRecipientAddressCityStateZip)
        Me.Controls.Add(Me.Panel22)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtAccountNumber)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.pnDivider)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.Panel18)
        Me.Controls.Add(Me.Panel24)
        Me.Controls.Add(Me.Label56)
        Me.Name = "IrsForm1099LtcUc"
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
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
