Partial Public Class IrsForm1099OidUc
    Inherits System.Windows.Forms.UserControl

    Public WithEvents txtTaxpayerNo As TextBox
    Public WithEvents txtRecipientNameMiddleInitial As TextBox
    Public WithEvents txtRecipientNameSuffix As TextBox
    Public WithEvents txtRecipientAddressLine1 As TextBox
    Public WithEvents txtRecipientAddressLine2 As TextBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.chkIsVoid = New System.Windows.Forms.CheckBox()
        Me.chkIsCorrected = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtYear = New System.Windows.Forms.TextBox()
        Me.lblInstruction = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtFilerName = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine2 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.txtFilerPhone = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtTaxpayerNo = New System.Windows.Forms.TextBox()
        Me.txtFederalNum = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtRecipientNameFirst = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameMiddleInitial = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameLast = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameSuffix = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtCompanyName = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtRecipientAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtRecipientAddressLine2 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtRecipientAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtAccountNumber = New System.Windows.Forms.TextBox()
        Me.chkIsSecondTaxIdNoticed = New System.Windows.Forms.CheckBox()
        Me.lblTaxCount = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtAmtOriginalIssue = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtAmtPeriodicInterest = New System.Windows.Forms.TextBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label24_17 = New System.Windows.Forms.Label()
        Me.txtAmtPenalty = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtAmtFederalTax = New System.Windows.Forms.TextBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtAmtMaketDiscount = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtAmtAcquisition = New System.Windows.Forms.TextBox()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtDescription1 = New System.Windows.Forms.TextBox()
        Me.txtDescription2 = New System.Windows.Forms.TextBox()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtAmtUsTreasury = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtAmtExpenses = New System.Windows.Forms.TextBox()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txtAmtBondPremium = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.txtAmtExemptOID = New System.Windows.Forms.TextBox()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.txtState1 = New System.Windows.Forms.TextBox()
        Me.txtStateIDNo1 = New System.Windows.Forms.TextBox()
        Me.txtStateTaxWithheld1 = New System.Windows.Forms.TextBox()
        Me.txtState2 = New System.Windows.Forms.TextBox()
        Me.txtStateIDNo2 = New System.Windows.Forms.TextBox()
        Me.txtStateTaxWithheld2 = New System.Windows.Forms.TextBox()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.chkIsFATCA = New System.Windows.Forms.CheckBox()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkIsVoid
        '
        Me.chkIsVoid.Location = New System.Drawing.Point(12, 8)
        Me.chkIsVoid.Name = "chkIsVoid"
        Me.chkIsVoid.Size = New System.Drawing.Size(60, 20)
        Me.chkIsVoid.TabIndex = 0
        Me.chkIsVoid.Text = "VOID"
        Me.chkIsVoid.UseVisualStyleBackColor = True
        '
        'chkIsCorrected
        '
        Me.chkIsCorrected.Location = New System.Drawing.Point(80, 8)
        Me.chkIsCorrected.Name = "chkIsCorrected"
        Me.chkIsCorrected.Size = New System.Drawing.Size(100, 20)
        Me.chkIsCorrected.TabIndex = 1
        Me.chkIsCorrected.Text = "CORRECTED"
        Me.chkIsCorrected.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(190, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(290, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Form 1099-OID  Original Issue Discount"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(496, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 16)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Tax year 20"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtYear
        '
        Me.txtYear.Location = New System.Drawing.Point(586, 8)
        Me.txtYear.MaxLength = 2
        Me.txtYear.Name = "txtYear"
        Me.txtYear.ReadOnly = True
        Me.txtYear.Size = New System.Drawing.Size(28, 20)
        Me.txtYear.TabIndex = 4
        '
        'lblInstruction
        '
        Me.lblInstruction.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblInstruction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInstruction.ForeColor = System.Drawing.Color.Blue
        Me.lblInstruction.Location = New System.Drawing.Point(652, 10)
        Me.lblInstruction.Name = "lblInstruction"
        Me.lblInstruction.Size = New System.Drawing.Size(96, 16)
        Me.lblInstruction.TabIndex = 5
        Me.lblInstruction.Text = "Instructions"
        Me.lblInstruction.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Location = New System.Drawing.Point(12, 31)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(736, 2)
        Me.Panel2.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 36)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(360, 42)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "PAYER'S name, street address, city or town, state or province, country, ZIP or foreign postal code, and telephone no."
        '
        'txtFilerName
        '
        Me.txtFilerName.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerName.Location = New System.Drawing.Point(12, 80)
        Me.txtFilerName.Name = "txtFilerName"
        Me.txtFilerName.ReadOnly = True
        Me.txtFilerName.Size = New System.Drawing.Size(360, 20)
        Me.txtFilerName.TabIndex = 8
        '
        'txtFilerAddressLine1
        '
        Me.txtFilerAddressLine1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerAddressLine1.Location = New System.Drawing.Point(12, 102)
        Me.txtFilerAddressLine1.Name = "txtFilerAddressLine1"
        Me.txtFilerAddressLine1.ReadOnly = True
        Me.txtFilerAddressLine1.Size = New System.Drawing.Size(360, 20)
        Me.txtFilerAddressLine1.TabIndex = 9
        '
        'txtFilerAddressLine2
        '
        Me.txtFilerAddressLine2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerAddressLine2.Location = New System.Drawing.Point(12, 124)
        Me.txtFilerAddressLine2.Name = "txtFilerAddressLine2"
        Me.txtFilerAddressLine2.ReadOnly = True
        Me.txtFilerAddressLine2.Size = New System.Drawing.Size(360, 20)
        Me.txtFilerAddressLine2.TabIndex = 10
        '
        'txtFilerAddressCityStateZip
        '
        Me.txtFilerAddressCityStateZip.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerAddressCityStateZip.Location = New System.Drawing.Point(12, 146)
        Me.txtFilerAddressCityStateZip.Name = "txtFilerAddressCityStateZip"
        Me.txtFilerAddressCityStateZip.ReadOnly = True
        Me.txtFilerAddressCityStateZip.Size = New System.Drawing.Size(360, 20)
        Me.txtFilerAddressCityStateZip.TabIndex = 11
        '
        'txtFilerPhone
        '
        Me.txtFilerPhone.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerPhone.Location = New System.Drawing.Point(12, 168)
        Me.txtFilerPhone.Name = "txtFilerPhone"
        Me.txtFilerPhone.ReadOnly = True
        Me.txtFilerPhone.Size = New System.Drawing.Size(360, 20)
        Me.txtFilerPhone.TabIndex = 12
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 194)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(176, 16)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "PAYER'S TIN"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(196, 194)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(176, 16)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "RECIPIENT'S TIN"
        '
        'txtTaxpayerNo
        '
        Me.txtTaxpayerNo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtTaxpayerNo.Location = New System.Drawing.Point(12, 212)
        Me.txtTaxpayerNo.Name = "txtTaxpayerNo"
        Me.txtTaxpayerNo.ReadOnly = True
        Me.txtTaxpayerNo.Size = New System.Drawing.Size(176, 20)
        Me.txtTaxpayerNo.TabIndex = 15
        '
        'txtFederalNum
        '
        Me.txtFederalNum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFederalNum.Location = New System.Drawing.Point(196, 212)
        Me.txtFederalNum.Name = "txtFederalNum"
        Me.txtFederalNum.ReadOnly = True
        Me.txtFederalNum.Size = New System.Drawing.Size(176, 20)
        Me.txtFederalNum.TabIndex = 16
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(12, 238)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(360, 16)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "RECIPIENT'S name (first, middle initial, last, suffix)"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(12, 256)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(130, 16)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "First"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(146, 256)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(30, 16)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "MI"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(180, 256)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(140, 16)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Last"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(324, 256)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(48, 16)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "Suffix"
        '
        'txtRecipientNameFirst
        '
        Me.txtRecipientNameFirst.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientNameFirst.Location = New System.Drawing.Point(12, 274)
        Me.txtRecipientNameFirst.Name = "txtRecipientNameFirst"
        Me.txtRecipientNameFirst.ReadOnly = True
        Me.txtRecipientNameFirst.Size = New System.Drawing.Size(130, 20)
        Me.txtRecipientNameFirst.TabIndex = 22
        '
        'txtRecipientNameMiddleInitial
        '
        Me.txtRecipientNameMiddleInitial.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientNameMiddleInitial.Location = New System.Drawing.Point(146, 274)
        Me.txtRecipientNameMiddleInitial.Name = "txtRecipientNameMiddleInitial"
        Me.txtRecipientNameMiddleInitial.ReadOnly = True
        Me.txtRecipientNameMiddleInitial.Size = New System.Drawing.Size(30, 20)
        Me.txtRecipientNameMiddleInitial.TabIndex = 23
        '
        'txtRecipientNameLast
        '
        Me.txtRecipientNameLast.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientNameLast.Location = New System.Drawing.Point(180, 274)
        Me.txtRecipientNameLast.Name = "txtRecipientNameLast"
        Me.txtRecipientNameLast.ReadOnly = True
        Me.txtRecipientNameLast.Size = New System.Drawing.Size(140, 20)
        Me.txtRecipientNameLast.TabIndex = 24
        '
        'txtRecipientNameSuffix
        '
        Me.txtRecipientNameSuffix.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientNameSuffix.Location = New System.Drawing.Point(324, 274)
        Me.txtRecipientNameSuffix.Name = "txtRecipientNameSuffix"
        Me.txtRecipientNameSuffix.ReadOnly = True
        Me.txtRecipientNameSuffix.Size = New System.Drawing.Size(48, 20)
        Me.txtRecipientNameSuffix.TabIndex = 25
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(12, 300)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(360, 16)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "Company name"
        '
        'txtCompanyName
        '
        Me.txtCompanyName.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtCompanyName.Location = New System.Drawing.Point(12, 318)
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.ReadOnly = True
        Me.txtCompanyName.Size = New System.Drawing.Size(360, 20)
        Me.txtCompanyName.TabIndex = 27
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(12, 344)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(360, 16)
        Me.Label14.TabIndex = 28
        Me.Label14.Text = "Street address (including apt. no.)"
        '
        'txtRecipientAddressLine1
        '
        Me.txtRecipientAddressLine1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientAddressLine1.Location = New System.Drawing.Point(12, 362)
        Me.txtRecipientAddressLine1.Name = "txtRecipientAddressLine1"
        Me.txtRecipientAddressLine1.ReadOnly = True
        Me.txtRecipientAddressLine1.Size = New System.Drawing.Size(360, 20)
        Me.txtRecipientAddressLine1.TabIndex = 29
        '
        'txtRecipientAddressLine2
        '
        Me.txtRecipientAddressLine2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientAddressLine2.Location = New System.Drawing.Point(12, 384)
        Me.txtRecipientAddressLine2.Name = "txtRecipientAddressLine2"
        Me.txtRecipientAddressLine2.ReadOnly = True
        Me.txtRecipientAddressLine2.Size = New System.Drawing.Size(360, 20)
        Me.txtRecipientAddressLine2.TabIndex = 30
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(12, 410)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(360, 28)
        Me.Label15.TabIndex = 31
        Me.Label15.Text = "City or town, state or province, country, and ZIP or foreign postal code"
        '
        'txtRecipientAddressCityStateZip
        '
        Me.txtRecipientAddressCityStateZip.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientAddressCityStateZip.Location = New System.Drawing.Point(12, 440)
        Me.txtRecipientAddressCityStateZip.Name = "txtRecipientAddressCityStateZip"
        Me.txtRecipientAddressCityStateZip.ReadOnly = True
        Me.txtRecipientAddressCityStateZip.Size = New System.Drawing.Size(360, 20)
        Me.txtRecipientAddressCityStateZip.TabIndex = 32
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(12, 466)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(360, 16)
        Me.Label16.TabIndex = 33
        Me.Label16.Text = "Account number (see instructions)"
        '
        'txtAccountNumber
        '
        Me.txtAccountNumber.Location = New System.Drawing.Point(12, 484)
        Me.txtAccountNumber.Name = "txtAccountNumber"
        Me.txtAccountNumber.Size = New System.Drawing.Size(244, 20)
        Me.txtAccountNumber.TabIndex = 34
        '
        'chkIsSecondTaxIdNoticed
        '
        Me.chkIsSecondTaxIdNoticed.Location = New System.Drawing.Point(264, 484)
        Me.chkIsSecondTaxIdNoticed.Name = "chkIsSecondTaxIdNoticed"
        Me.chkIsSecondTaxIdNoticed.Size = New System.Drawing.Size(108, 20)
        Me.chkIsSecondTaxIdNoticed.TabIndex = 35
        Me.chkIsSecondTaxIdNoticed.Text = "2nd TIN not."
        Me.chkIsSecondTaxIdNoticed.UseVisualStyleBackColor = True
        '
        'lblTaxCount
        '
        Me.lblTaxCount.Location = New System.Drawing.Point(12, 510)
        Me.lblTaxCount.Name = "lblTaxCount"
        Me.lblTaxCount.Size = New System.Drawing.Size(360, 16)
        Me.lblTaxCount.TabIndex = 36
        Me.lblTaxCount.Text = "Click a payer or recipient box to edit it."
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(380, 36)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(2, 494)
        Me.Panel1.TabIndex = 37
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Label17)
        Me.Panel9.Controls.Add(Me.txtAmtOriginalIssue)
        Me.Panel9.Controls.Add(Me.Label20)
        Me.Panel9.Controls.Add(Me.txtAmtPeriodicInterest)
        Me.Panel9.Location = New System.Drawing.Point(390, 36)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(358, 58)
        Me.Panel9.TabIndex = 38
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(4, 3)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(168, 28)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "1 Original issue discount for 2022"
        '
        'txtAmtOriginalIssue
        '
        Me.txtAmtOriginalIssue.Location = New System.Drawing.Point(4, 33)
        Me.txtAmtOriginalIssue.MaxLength = 16
        Me.txtAmtOriginalIssue.Name = "txtAmtOriginalIssue"
        Me.txtAmtOriginalIssue.Size = New System.Drawing.Size(168, 20)
        Me.txtAmtOriginalIssue.TabIndex = 1
        Me.txtAmtOriginalIssue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(184, 3)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(168, 28)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "2 Other periodic interest"
        '
        'txtAmtPeriodicInterest
        '
        Me.txtAmtPeriodicInterest.Location = New System.Drawing.Point(184, 33)
        Me.txtAmtPeriodicInterest.MaxLength = 16
        Me.txtAmtPeriodicInterest.Name = "txtAmtPeriodicInterest"
        Me.txtAmtPeriodicInterest.Size = New System.Drawing.Size(168, 20)
        Me.txtAmtPeriodicInterest.TabIndex = 3
        Me.txtAmtPeriodicInterest.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Label24_17)
        Me.Panel10.Controls.Add(Me.txtAmtPenalty)
        Me.Panel10.Controls.Add(Me.Label27)
        Me.Panel10.Controls.Add(Me.txtAmtFederalTax)
        Me.Panel10.Location = New System.Drawing.Point(390, 98)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(358, 58)
        Me.Panel10.TabIndex = 39
        '
        'Label24_17
        '
        Me.Label24_17.Location = New System.Drawing.Point(4, 3)
        Me.Label24_17.Name = "Label24_17"
        Me.Label24_17.Size = New System.Drawing.Size(168, 28)
        Me.Label24_17.TabIndex = 0
        Me.Label24_17.Text = "3 Early withdrawal penalty"
        '
        'txtAmtPenalty
        '
        Me.txtAmtPenalty.Location = New System.Drawing.Point(4, 33)
        Me.txtAmtPenalty.MaxLength = 16
        Me.txtAmtPenalty.Name = "txtAmtPenalty"
        Me.txtAmtPenalty.Size = New System.Drawing.Size(168, 20)
        Me.txtAmtPenalty.TabIndex = 1
        Me.txtAmtPenalty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(184, 3)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(168, 28)
        Me.Label27.TabIndex = 2
        Me.Label27.Text = "4 Federal income tax withheld"
        '
        'txtAmtFederalTax
        '
        Me.txtAmtFederalTax.Location = New System.Drawing.Point(184, 33)
        Me.txtAmtFederalTax.MaxLength = 16
        Me.txtAmtFederalTax.Name = "txtAmtFederalTax"
        Me.txtAmtFederalTax.Size = New System.Drawing.Size(168, 20)
        Me.txtAmtFederalTax.TabIndex = 3
        Me.txtAmtFederalTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.Label30)
        Me.Panel11.Controls.Add(Me.txtAmtMaketDiscount)
        Me.Panel11.Controls.Add(Me.Label33)
        Me.Panel11.Controls.Add(Me.txtAmtAcquisition)
        Me.Panel11.Location = New System.Drawing.Point(390, 160)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(358, 46)
        Me.Panel11.TabIndex = 40
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(4, 3)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(168, 16)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "5 Market discount"
        '
        'txtAmtMaketDiscount
        '
        Me.txtAmtMaketDiscount.Location = New System.Drawing.Point(4, 21)
        Me.txtAmtMaketDiscount.MaxLength = 16
        Me.txtAmtMaketDiscount.Name = "txtAmtMaketDiscount"
        Me.txtAmtMaketDiscount.Size = New System.Drawing.Size(168, 20)
        Me.txtAmtMaketDiscount.TabIndex = 1
        Me.txtAmtMaketDiscount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(184, 3)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(168, 16)
        Me.Label33.TabIndex = 2
        Me.Label33.Text = "6 Acquisition premium"
        '
        'txtAmtAcquisition
        '
        Me.txtAmtAcquisition.Location = New System.Drawing.Point(184, 21)
        Me.txtAmtAcquisition.MaxLength = 16
        Me.txtAmtAcquisition.Name = "txtAmtAcquisition"
        Me.txtAmtAcquisition.Size = New System.Drawing.Size(168, 20)
        Me.txtAmtAcquisition.TabIndex = 3
        Me.txtAmtAcquisition.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.Label35)
        Me.Panel12.Controls.Add(Me.txtDescription1)
        Me.Panel12.Controls.Add(Me.txtDescription2)
        Me.Panel12.Location = New System.Drawing.Point(390, 210)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(358, 46)
        Me.Panel12.TabIndex = 41
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(4, 3)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(348, 16)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "7 Description"
        '
        'txtDescription1
        '
        Me.txtDescription1.Location = New System.Drawing.Point(4, 21)
        Me.txtDescription1.Name = "txtDescription1"
        Me.txtDescription1.Size = New System.Drawing.Size(168, 20)
        Me.txtDescription1.TabIndex = 1
        '
        'txtDescription2
        '
        Me.txtDescription2.Location = New System.Drawing.Point(184, 21)
        Me.txtDescription2.Name = "txtDescription2"
        Me.txtDescription2.Size = New System.Drawing.Size(168, 20)
        Me.txtDescription2.TabIndex = 2
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.Label36)
        Me.Panel13.Controls.Add(Me.txtAmtUsTreasury)
        Me.Panel13.Controls.Add(Me.Label37)
        Me.Panel13.Controls.Add(Me.txtAmtExpenses)
        Me.Panel13.Location = New System.Drawing.Point(390, 260)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(358, 72)
        Me.Panel13.TabIndex = 42
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(4, 3)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(168, 42)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "8 Original issue discount on U.S. Treasury obligations"
        '
        'txtAmtUsTreasury
        '
        Me.txtAmtUsTreasury.Location = New System.Drawing.Point(4, 47)
        Me.txtAmtUsTreasury.MaxLength = 16
        Me.txtAmtUsTreasury.Name = "txtAmtUsTreasury"
        Me.txtAmtUsTreasury.Size = New System.Drawing.Size(168, 20)
        Me.txtAmtUsTreasury.TabIndex = 1
        Me.txtAmtUsTreasury.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(184, 3)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(168, 42)
        Me.Label37.TabIndex = 2
        Me.Label37.Text = "9 Investment expenses"
        '
        'txtAmtExpenses
        '
        Me.txtAmtExpenses.Location = New System.Drawing.Point(184, 47)
        Me.txtAmtExpenses.MaxLength = 16
        Me.txtAmtExpenses.Name = "txtAmtExpenses"
        Me.txtAmtExpenses.Size = New System.Drawing.Size(168, 20)
        Me.txtAmtExpenses.TabIndex = 3
        Me.txtAmtExpenses.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel15
        '
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.Label45)
        Me.Panel15.Controls.Add(Me.txtAmtBondPremium)
        Me.Panel15.Controls.Add(Me.Label56)
        Me.Panel15.Controls.Add(Me.txtAmtExemptOID)
        Me.Panel15.Location = New System.Drawing.Point(390, 336)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(358, 46)
        Me.Panel15.TabIndex = 43
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(4, 3)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(168, 16)
        Me.Label45.TabIndex = 0
        Me.Label45.Text = "10 Bond premium"
        '
        'txtAmtBondPremium
        '
        Me.txtAmtBondPremium.Location = New System.Drawing.Point(4, 21)
        Me.txtAmtBondPremium.MaxLength = 16
        Me.txtAmtBondPremium.Name = "txtAmtBondPremium"
        Me.txtAmtBondPremium.Size = New System.Drawing.Size(168, 20)
        Me.txtAmtBondPremium.TabIndex = 1
        Me.txtAmtBondPremium.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(184, 3)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(168, 16)
        Me.Label56.TabIndex = 2
        Me.Label56.Text = "11 Tax-exempt OID"
        '
        'txtAmtExemptOID
        '
        Me.txtAmtExemptOID.Location = New System.Drawing.Point(184, 21)
        Me.txtAmtExemptOID.MaxLength = 16
        Me.txtAmtExemptOID.Name = "txtAmtExemptOID"
        Me.txtAmtExemptOID.Size = New System.Drawing.Size(168, 20)
        Me.txtAmtExemptOID.TabIndex = 3
        Me.txtAmtExemptOID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel21
        '
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.Label57)
        Me.Panel21.Controls.Add(Me.Label67)
        Me.Panel21.Controls.Add(Me.Label68)
        Me.Panel21.Controls.Add(Me.txtState1)
        Me.Panel21.Controls.Add(Me.txtStateIDNo1)
        Me.Panel21.Controls.Add(Me.txtStateTaxWithheld1)
        Me.Panel21.Controls.Add(Me.txtState2)
        Me.Panel21.Controls.Add(Me.txtStateIDNo2)
        Me.Panel21.Controls.Add(Me.txtStateTaxWithheld2)
        Me.Panel21.Location = New System.Drawing.Point(390, 386)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(358, 80)
        Me.Panel21.TabIndex = 44
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(4, 3)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(66, 28)
        Me.Label57.TabIndex = 0
        Me.Label57.Text = "12 State"
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(76, 3)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(140, 28)
        Me.Label67.TabIndex = 1
        Me.Label67.Text = "13 State identification no."
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(222, 3)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(130, 28)
        Me.Label68.TabIndex = 2
        Me.Label68.Text = "14 State tax withheld"
        '
        'txtState1
        '
        Me.txtState1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtState1.Location = New System.Drawing.Point(4, 33)
        Me.txtState1.MaxLength = 2
        Me.txtState1.Name = "txtState1"
        Me.txtState1.Size = New System.Drawing.Size(40, 20)
        Me.txtState1.TabIndex = 3
        '
        'txtStateIDNo1
        '
        Me.txtStateIDNo1.Location = New System.Drawing.Point(76, 33)
        Me.txtStateIDNo1.Name = "txtStateIDNo1"
        Me.txtStateIDNo1.Size = New System.Drawing.Size(140, 20)
        Me.txtStateIDNo1.TabIndex = 4
        '
        'txtStateTaxWithheld1
        '
        Me.txtStateTaxWithheld1.Location = New System.Drawing.Point(222, 33)
        Me.txtStateTaxWithheld1.MaxLength = 16
        Me.txtStateTaxWithheld1.Name = "txtStateTaxWithheld1"
        Me.txtStateTaxWithheld1.Size = New System.Drawing.Size(130, 20)
        Me.txtStateTaxWithheld1.TabIndex = 5
        Me.txtStateTaxWithheld1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtState2
        '
        Me.txtState2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtState2.Location = New System.Drawing.Point(4, 55)
        Me.txtState2.MaxLength = 2
        Me.txtState2.Name = "txtState2"
        Me.txtState2.Size = New System.Drawing.Size(40, 20)
        Me.txtState2.TabIndex = 6
        '
        'txtStateIDNo2
        '
        Me.txtStateIDNo2.Location = New System.Drawing.Point(76, 55)
        Me.txtStateIDNo2.Name = "txtStateIDNo2"
        Me.txtStateIDNo2.Size = New System.Drawing.Size(140, 20)
        Me.txtStateIDNo2.TabIndex = 7
        '
        'txtStateTaxWithheld2
        '
        Me.txtStateTaxWithheld2.Location = New System.Drawing.Point(222, 55)
        Me.txtStateTaxWithheld2.MaxLength = 16
        Me.txtStateTaxWithheld2.Name = "txtStateTaxWithheld2"
        Me.txtStateTaxWithheld2.Size = New System.Drawing.Size(130, 20)
        Me.txtStateTaxWithheld2.TabIndex = 8
        Me.txtStateTaxWithheld2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel22
        '
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Controls.Add(Me.chkIsFATCA)
        Me.Panel22.Location = New System.Drawing.Point(390, 470)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(358, 28)
        Me.Panel22.TabIndex = 45
        '
        'chkIsFATCA
        '
        Me.chkIsFATCA.Location = New System.Drawing.Point(4, 3)
        Me.chkIsFATCA.Name = "chkIsFATCA"
        Me.chkIsFATCA.Size = New System.Drawing.Size(220, 20)
        Me.chkIsFATCA.TabIndex = 0
        Me.chkIsFATCA.Text = "FATCA filing requirement"
        Me.chkIsFATCA.UseVisualStyleBackColor = True
        '
        'IrsForm1099OidUc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.chkIsVoid)
        Me.Controls.Add(Me.chkIsCorrected)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtYear)
        Me.Controls.Add(Me.lblInstruction)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtFilerName)
        Me.Controls.Add(Me.txtFilerAddressLine1)
        Me.Controls.Add(Me.txtFilerAddressLine2)
        Me.Controls.Add(Me.txtFilerAddressCityStateZip)
        Me.Controls.Add(Me.txtFilerPhone)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtTaxpayerNo)
        Me.Controls.Add(Me.txtFederalNum)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtRecipientNameFirst)
        Me.Controls.Add(Me.txtRecipientNameMiddleInitial)
        Me.Controls.Add(Me.txtRecipientNameLast)
        Me.Controls.Add(Me.txtRecipientNameSuffix)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtCompanyName)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtRecipientAddressLine1)
        Me.Controls.Add(Me.txtRecipientAddressLine2)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtRecipientAddressCityStateZip)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txtAccountNumber)
        Me.Controls.Add(Me.chkIsSecondTaxIdNoticed)
        Me.Controls.Add(Me.lblTaxCount)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.Panel21)
        Me.Controls.Add(Me.Panel22)
        Me.Name = "IrsForm1099OidUc"
        Me.Size = New System.Drawing.Size(760, 540)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
