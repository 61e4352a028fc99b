Partial Class IrsForm3922Uc
    Inherits System.Windows.Forms.UserControl

    Public WithEvents Label2 As Label
    Public WithEvents Label4 As Label
    Public WithEvents Label8 As Label
    Public WithEvents Label36 As Label
    Public WithEvents txtDategranted As TextBox
    Public WithEvents Label25 As Label
    Friend WithEvents Panel1 As Panel
    Public WithEvents Label9 As Label
    Friend WithEvents chkIsCorrected As CheckBox
    Friend WithEvents chkIsVoid As CheckBox
    Public WithEvents Label15 As Label
    Public WithEvents lblInstruction As Label
    Friend WithEvents Panel24 As Panel
    Public WithEvents Label10 As Label
    Public WithEvents Label6 As Label
    Public WithEvents Label22 As Label
    Public WithEvents Label3 As Label
    Friend WithEvents Panel3 As Panel
    Public WithEvents txtTaxpayerNo As TextBox
    Public WithEvents Label38 As Label
    Public WithEvents txtFederalNum As TextBox
    Public WithEvents Label39 As Label
    Friend WithEvents Panel4 As Panel
    Public WithEvents Label42 As Label
    Public WithEvents Label40 As Label
    Public WithEvents Label59 As Label
    Public WithEvents txtAccountNumber As TextBox
    Public WithEvents txtAmtDeterminedOption As TextBox
    Public WithEvents Label20 As Label
    Public WithEvents Label21 As Label
    Public WithEvents Label46 As Label
    Friend WithEvents Panel11 As Panel
    Public WithEvents txtAmtFMVGrant As TextBox
    Public WithEvents Label12 As Label
    Public WithEvents Label11 As Label
    Public WithEvents Label1 As Label
    Public WithEvents txtAmtExercisePrice As TextBox
    Public WithEvents Label17 As Label
    Friend WithEvents Panel12 As Panel
    Public WithEvents Label18 As Label
    Friend WithEvents Panel8 As Panel
    Public WithEvents Label45 As Label
    Public WithEvents txtDateExercised As TextBox
    Friend WithEvents Panel13 As Panel
    Public WithEvents Label43 As Label
    Friend WithEvents Panel19 As Panel
    Friend WithEvents Panel5 As Panel
    Public WithEvents Label5 As Label
    Public WithEvents txtFilerName As TextBox
    Public WithEvents txtFilerAddressLine1 As TextBox
    Public WithEvents txtFilerAddressLine2 As TextBox
    Public WithEvents txtFilerAddressCityStateZip As TextBox
    Public WithEvents txtFilerPhone As TextBox
    Friend WithEvents Panel2 As Panel
    Public WithEvents txtAmtFMVExercise As TextBox
    Public WithEvents Label13 As Label
    Public WithEvents Label14 As Label
    Public WithEvents Label16 As Label
    Friend WithEvents Panel18 As Panel
    Public WithEvents txtRecipientAddressLine2 As TextBox
    Public WithEvents Label41 As Label
    Public WithEvents txtRecipientAddressLine1 As TextBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.chkIsVoid = New System.Windows.Forms.CheckBox()
        Me.chkIsCorrected = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblInstruction = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtFilerName = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine2 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.txtFilerPhone = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtTaxpayerNo = New System.Windows.Forms.TextBox()
        Me.txtFederalNum = New System.Windows.Forms.TextBox()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtRecipientNameFirst = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameMiddleInitial = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameLast = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameSuffix = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtRecipientAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtRecipientAddressLine2 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtRecipientAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtAccountNumber = New System.Windows.Forms.TextBox()
        Me.pnDivider = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtDategranted = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtDateExercised = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtAmtFMVGrant = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtAmtFMVExercise = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtAmtExercisePrice = New System.Windows.Forms.TextBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtNumberOfShares = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txtDateTransferred = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.txtAmtDeterminedOption = New System.Windows.Forms.TextBox()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel11.SuspendLayout()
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
        Me.Label1.Location = New System.Drawing.Point(190, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(470, 30)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Form 3922  Transfer of Stock Acquired Through an Employee Stock Purchase Plan Under Section 423(c)"
        '
        'lblInstruction
        '
        Me.lblInstruction.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblInstruction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInstruction.ForeColor = System.Drawing.Color.Blue
        Me.lblInstruction.Location = New System.Drawing.Point(668, 10)
        Me.lblInstruction.Name = "lblInstruction"
        Me.lblInstruction.Size = New System.Drawing.Size(80, 16)
        Me.lblInstruction.TabIndex = 3
        Me.lblInstruction.Text = "Instructions"
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Location = New System.Drawing.Point(12, 33)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(736, 2)
        Me.Panel12.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(360, 32)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "CORPORATION'S name, street address, city or town, state or province, country, ZIP or foreign postal code, and telephone no."
        '
        'txtFilerName
        '
        Me.txtFilerName.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerName.Location = New System.Drawing.Point(12, 76)
        Me.txtFilerName.Name = "txtFilerName"
        Me.txtFilerName.ReadOnly = True
        Me.txtFilerName.Size = New System.Drawing.Size(360, 20)
        Me.txtFilerName.TabIndex = 6
        '
        'txtFilerAddressLine1
        '
        Me.txtFilerAddressLine1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerAddressLine1.Location = New System.Drawing.Point(12, 98)
        Me.txtFilerAddressLine1.Name = "txtFilerAddressLine1"
        Me.txtFilerAddressLine1.ReadOnly = True
        Me.txtFilerAddressLine1.Size = New System.Drawing.Size(360, 20)
        Me.txtFilerAddressLine1.TabIndex = 7
        '
        'txtFilerAddressLine2
        '
        Me.txtFilerAddressLine2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerAddressLine2.Location = New System.Drawing.Point(12, 120)
        Me.txtFilerAddressLine2.Name = "txtFilerAddressLine2"
        Me.txtFilerAddressLine2.ReadOnly = True
        Me.txtFilerAddressLine2.Size = New System.Drawing.Size(360, 20)
        Me.txtFilerAddressLine2.TabIndex = 8
        '
        'txtFilerAddressCityStateZip
        '
        Me.txtFilerAddressCityStateZip.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerAddressCityStateZip.Location = New System.Drawing.Point(12, 142)
        Me.txtFilerAddressCityStateZip.Name = "txtFilerAddressCityStateZip"
        Me.txtFilerAddressCityStateZip.ReadOnly = True
        Me.txtFilerAddressCityStateZip.Size = New System.Drawing.Size(360, 20)
        Me.txtFilerAddressCityStateZip.TabIndex = 9
        '
        'txtFilerPhone
        '
        Me.txtFilerPhone.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerPhone.Location = New System.Drawing.Point(12, 164)
        Me.txtFilerPhone.Name = "txtFilerPhone"
        Me.txtFilerPhone.ReadOnly = True
        Me.txtFilerPhone.Size = New System.Drawing.Size(360, 20)
        Me.txtFilerPhone.TabIndex = 10
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 188)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(360, 16)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Click a CORPORATION box to change the corporation."
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Location = New System.Drawing.Point(12, 210)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(360, 2)
        Me.Panel13.TabIndex = 12
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 216)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(176, 16)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "CORPORATION'S TIN"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(196, 216)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(176, 16)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "EMPLOYEE'S TIN"
        '
        'txtTaxpayerNo
        '
        Me.txtTaxpayerNo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtTaxpayerNo.Location = New System.Drawing.Point(12, 234)
        Me.txtTaxpayerNo.Name = "txtTaxpayerNo"
        Me.txtTaxpayerNo.ReadOnly = True
        Me.txtTaxpayerNo.Size = New System.Drawing.Size(176, 20)
        Me.txtTaxpayerNo.TabIndex = 15
        '
        'txtFederalNum
        '
        Me.txtFederalNum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFederalNum.Location = New System.Drawing.Point(196, 234)
        Me.txtFederalNum.Name = "txtFederalNum"
        Me.txtFederalNum.ReadOnly = True
        Me.txtFederalNum.Size = New System.Drawing.Size(176, 20)
        Me.txtFederalNum.TabIndex = 16
        '
        'Panel18
        '
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Location = New System.Drawing.Point(12, 260)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(360, 2)
        Me.Panel18.TabIndex = 17
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(12, 266)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(360, 16)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "EMPLOYEE'S name (first, middle initial, last, suffix)"
        '
        'txtRecipientNameFirst
        '
        Me.txtRecipientNameFirst.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientNameFirst.Location = New System.Drawing.Point(12, 284)
        Me.txtRecipientNameFirst.Name = "txtRecipientNameFirst"
        Me.txtRecipientNameFirst.ReadOnly = True
        Me.txtRecipientNameFirst.Size = New System.Drawing.Size(130, 20)
        Me.txtRecipientNameFirst.TabIndex = 19
        '
        'txtRecipientNameMiddleInitial
        '
        Me.txtRecipientNameMiddleInitial.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientNameMiddleInitial.Location = New System.Drawing.Point(146, 284)
        Me.txtRecipientNameMiddleInitial.Name = "txtRecipientNameMiddleInitial"
        Me.txtRecipientNameMiddleInitial.ReadOnly = True
        Me.txtRecipientNameMiddleInitial.Size = New System.Drawing.Size(30, 20)
        Me.txtRecipientNameMiddleInitial.TabIndex = 20
        '
        'txtRecipientNameLast
        '
        Me.txtRecipientNameLast.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientNameLast.Location = New System.Drawing.Point(180, 284)
        Me.txtRecipientNameLast.Name = "txtRecipientNameLast"
        Me.txtRecipientNameLast.ReadOnly = True
        Me.txtRecipientNameLast.Size = New System.Drawing.Size(140, 20)
        Me.txtRecipientNameLast.TabIndex = 21
        '
        'txtRecipientNameSuffix
        '
        Me.txtRecipientNameSuffix.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientNameSuffix.Location = New System.Drawing.Point(324, 284)
        Me.txtRecipientNameSuffix.Name = "txtRecipientNameSuffix"
        Me.txtRecipientNameSuffix.ReadOnly = True
        Me.txtRecipientNameSuffix.Size = New System.Drawing.Size(48, 20)
        Me.txtRecipientNameSuffix.TabIndex = 22
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(12, 306)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(130, 16)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "First"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(146, 306)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(30, 16)
        Me.Label9.TabIndex = 24
        Me.Label9.Text = "M.I."
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(180, 306)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(140, 16)
        Me.Label10.TabIndex = 25
        Me.Label10.Text = "Last"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(324, 306)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 16)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "Suffix"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(12, 328)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(360, 16)
        Me.Label12.TabIndex = 27
        Me.Label12.Text = "Street address (including apt. no.)"
        '
        'txtRecipientAddressLine1
        '
        Me.txtRecipientAddressLine1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientAddressLine1.Location = New System.Drawing.Point(12, 346)
        Me.txtRecipientAddressLine1.Name = "txtRecipientAddressLine1"
        Me.txtRecipientAddressLine1.ReadOnly = True
        Me.txtRecipientAddressLine1.Size = New System.Drawing.Size(360, 20)
        Me.txtRecipientAddressLine1.TabIndex = 28
        '
        'txtRecipientAddressLine2
        '
        Me.txtRecipientAddressLine2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientAddressLine2.Location = New System.Drawing.Point(12, 368)
        Me.txtRecipientAddressLine2.Name = "txtRecipientAddressLine2"
        Me.txtRecipientAddressLine2.ReadOnly = True
        Me.txtRecipientAddressLine2.Size = New System.Drawing.Size(360, 20)
        Me.txtRecipientAddressLine2.TabIndex = 29
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(12, 394)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(360, 32)
        Me.Label13.TabIndex = 30
        Me.Label13.Text = "City or town, state or province, country, and ZIP or foreign postal code"
        '
        'txtRecipientAddressCityStateZip
        '
        Me.txtRecipientAddressCityStateZip.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientAddressCityStateZip.Location = New System.Drawing.Point(12, 428)
        Me.txtRecipientAddressCityStateZip.Name = "txtRecipientAddressCityStateZip"
        Me.txtRecipientAddressCityStateZip.ReadOnly = True
        Me.txtRecipientAddressCityStateZip.Size = New System.Drawing.Size(360, 20)
        Me.txtRecipientAddressCityStateZip.TabIndex = 31
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(12, 450)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(360, 16)
        Me.Label14.TabIndex = 32
        Me.Label14.Text = "Click an EMPLOYEE box to change the employee."
        '
        'Panel19
        '
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Location = New System.Drawing.Point(12, 472)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(360, 2)
        Me.Panel19.TabIndex = 33
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(12, 478)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(360, 16)
        Me.Label15.TabIndex = 34
        Me.Label15.Text = "Account number (see instructions)"
        '
        'txtAccountNumber
        '
        Me.txtAccountNumber.Location = New System.Drawing.Point(12, 496)
        Me.txtAccountNumber.Name = "txtAccountNumber"
        Me.txtAccountNumber.Size = New System.Drawing.Size(360, 20)
        Me.txtAccountNumber.TabIndex = 35
        '
        'pnDivider
        '
        Me.pnDivider.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnDivider.Location = New System.Drawing.Point(380, 36)
        Me.pnDivider.Name = "pnDivider"
        Me.pnDivider.Size = New System.Drawing.Size(2, 494)
        Me.pnDivider.TabIndex = 36
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.txtDategranted)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Location = New System.Drawing.Point(390, 40)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(358, 50)
        Me.Panel1.TabIndex = 37
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(4, 4)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(16, 16)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "1"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(22, 4)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(330, 16)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "Date option granted"
        '
        'txtDategranted
        '
        Me.txtDategranted.Location = New System.Drawing.Point(22, 24)
        Me.txtDategranted.Name = "txtDategranted"
        Me.txtDategranted.Size = New System.Drawing.Size(100, 20)
        Me.txtDategranted.TabIndex = 2
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(130, 26)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(120, 16)
        Me.Label18.TabIndex = 3
        Me.Label18.Text = "(MM/DD/YYYY)"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label20)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.txtDateExercised)
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Location = New System.Drawing.Point(390, 96)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(358, 50)
        Me.Panel2.TabIndex = 38
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(4, 4)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(16, 16)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "2"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(22, 4)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(330, 16)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "Date option exercised"
        '
        'txtDateExercised
        '
        Me.txtDateExercised.Location = New System.Drawing.Point(22, 24)
        Me.txtDateExercised.Name = "txtDateExercised"
        Me.txtDateExercised.Size = New System.Drawing.Size(100, 20)
        Me.txtDateExercised.TabIndex = 2
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(130, 26)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(120, 16)
        Me.Label22.TabIndex = 3
        Me.Label22.Text = "(MM/DD/YYYY)"
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label23)
        Me.Panel3.Controls.Add(Me.Label24)
        Me.Panel3.Controls.Add(Me.Label25)
        Me.Panel3.Controls.Add(Me.txtAmtFMVGrant)
        Me.Panel3.Location = New System.Drawing.Point(390, 152)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(358, 50)
        Me.Panel3.TabIndex = 39
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(4, 4)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(16, 16)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "3"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(22, 4)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(330, 16)
        Me.Label24.TabIndex = 1
        Me.Label24.Text = "Fair market value per share on grant date"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(22, 26)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(12, 16)
        Me.Label25.TabIndex = 2
        Me.Label25.Text = "$"
        '
        'txtAmtFMVGrant
        '
        Me.txtAmtFMVGrant.Location = New System.Drawing.Point(36, 24)
        Me.txtAmtFMVGrant.MaxLength = 16
        Me.txtAmtFMVGrant.Name = "txtAmtFMVGrant"
        Me.txtAmtFMVGrant.Size = New System.Drawing.Size(150, 20)
        Me.txtAmtFMVGrant.TabIndex = 3
        Me.txtAmtFMVGrant.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label26)
        Me.Panel4.Controls.Add(Me.Label27)
        Me.Panel4.Controls.Add(Me.Label28)
        Me.Panel4.Controls.Add(Me.txtAmtFMVExercise)
        Me.Panel4.Location = New System.Drawing.Point(390, 208)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(358, 50)
        Me.Panel4.TabIndex = 40
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(4, 4)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(16, 16)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "4"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(22, 4)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(330, 16)
        Me.Label27.TabIndex = 1
        Me.Label27.Text = "Fair market value per share on exercise date"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(22, 26)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(12, 16)
        Me.Label28.TabIndex = 2
        Me.Label28.Text = "$"
        '
        'txtAmtFMVExercise
        '
        Me.txtAmtFMVExercise.Location = New System.Drawing.Point(36, 24)
        Me.txtAmtFMVExercise.MaxLength = 16
        Me.txtAmtFMVExercise.Name = "txtAmtFMVExercise"
        Me.txtAmtFMVExercise.Size = New System.Drawing.Size(150, 20)
        Me.txtAmtFMVExercise.TabIndex = 3
        Me.txtAmtFMVExercise.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label29)
        Me.Panel5.Controls.Add(Me.Label30)
        Me.Panel5.Controls.Add(Me.Label31)
        Me.Panel5.Controls.Add(Me.txtAmtExercisePrice)
        Me.Panel5.Location = New System.Drawing.Point(390, 264)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(358, 50)
        Me.Panel5.TabIndex = 41
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(4, 4)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(16, 16)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "5"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(22, 4)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(330, 16)
        Me.Label30.TabIndex = 1
        Me.Label30.Text = "Exercise price paid per share"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(22, 26)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(12, 16)
        Me.Label31.TabIndex = 2
        Me.Label31.Text = "$"
        '
        'txtAmtExercisePrice
        '
        Me.txtAmtExercisePrice.Location = New System.Drawing.Point(36, 24)
        Me.txtAmtExercisePrice.MaxLength = 16
        Me.txtAmtExercisePrice.Name = "txtAmtExercisePrice"
        Me.txtAmtExercisePrice.Size = New System.Drawing.Size(150, 20)
        Me.txtAmtExercisePrice.TabIndex = 3
        Me.txtAmtExercisePrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label36)
        Me.Panel6.Controls.Add(Me.Label38)
        Me.Panel6.Controls.Add(Me.txtNumberOfShares)
        Me.Panel6.Controls.Add(Me.Label39)
        Me.Panel6.Location = New System.Drawing.Point(390, 320)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(358, 50)
        Me.Panel6.TabIndex = 42
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(4, 4)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(16, 16)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "6"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(22, 4)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(330, 16)
        Me.Label38.TabIndex = 1
        Me.Label38.Text = "No. of shares transferred"
        '
        'txtNumberOfShares
        '
        Me.txtNumberOfShares.Location = New System.Drawing.Point(22, 24)
        Me.txtNumberOfShares.Name = "txtNumberOfShares"
        Me.txtNumberOfShares.Size = New System.Drawing.Size(150, 20)
        Me.txtNumberOfShares.TabIndex = 2
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(180, 26)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(120, 16)
        Me.Label39.TabIndex = 3
        Me.Label39.Text = "(digits only)"
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label40)
        Me.Panel8.Controls.Add(Me.Label41)
        Me.Panel8.Controls.Add(Me.txtDateTransferred)
        Me.Panel8.Controls.Add(Me.Label42)
        Me.Panel8.Location = New System.Drawing.Point(390, 376)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(358, 50)
        Me.Panel8.TabIndex = 43
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(4, 4)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(16, 16)
        Me.Label40.TabIndex = 0
        Me.Label40.Text = "7"
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(22, 4)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(330, 16)
        Me.Label41.TabIndex = 1
        Me.Label41.Text = "Date legal title transferred"
        '
        'txtDateTransferred
        '
        Me.txtDateTransferred.Location = New System.Drawing.Point(22, 24)
        Me.txtDateTransferred.Name = "txtDateTransferred"
        Me.txtDateTransferred.Size = New System.Drawing.Size(100, 20)
        Me.txtDateTransferred.TabIndex = 2
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(130, 26)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(120, 16)
        Me.Label42.TabIndex = 3
        Me.Label42.Text = "(MM/DD/YYYY)"
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.Label43)
        Me.Panel11.Controls.Add(Me.Label45)
        Me.Panel11.Controls.Add(Me.Label46)
        Me.Panel11.Controls.Add(Me.txtAmtDeterminedOption)
        Me.Panel11.Location = New System.Drawing.Point(390, 432)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(358, 66)
        Me.Panel11.TabIndex = 44
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(4, 4)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(16, 16)
        Me.Label43.TabIndex = 0
        Me.Label43.Text = "8"
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(22, 4)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(330, 32)
        Me.Label45.TabIndex = 1
        Me.Label45.Text = "Exercise price per share determined as if the option was exercised on the date shown in box 1"
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(22, 42)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(12, 16)
        Me.Label46.TabIndex = 2
        Me.Label46.Text = "$"
        '
        'txtAmtDeterminedOption
        '
        Me.txtAmtDeterminedOption.Location = New System.Drawing.Point(36, 40)
        Me.txtAmtDeterminedOption.MaxLength = 16
        Me.txtAmtDeterminedOption.Name = "txtAmtDeterminedOption"
        Me.txtAmtDeterminedOption.Size = New System.Drawing.Size(150, 20)
        Me.txtAmtDeterminedOption.TabIndex = 3
        Me.txtAmtDeterminedOption.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel24
        '
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Location = New System.Drawing.Point(390, 504)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(358, 2)
        Me.Panel24.TabIndex = 45
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(390, 510)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(358, 16)
        Me.Label59.TabIndex = 46
        Me.Label59.Text = "Amounts in dollars and cents, for example 1,234.56"
        '
        'IrsForm3922Uc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.chkIsVoid)
        Me.Controls.Add(Me.chkIsCorrected)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblInstruction)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtFilerName)
        Me.Controls.Add(Me.txtFilerAddressLine1)
        Me.Controls.Add(Me.txtFilerAddressLine2)
        Me.Controls.Add(Me.txtFilerAddressCityStateZip)
        Me.Controls.Add(Me.txtFilerPhone)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtTaxpayerNo)
        Me.Controls.Add(Me.txtFederalNum)
        Me.Controls.Add(Me.Panel18)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtRecipientNameFirst)
        Me.Controls.Add(Me.txtRecipientNameMiddleInitial)
        Me.Controls.Add(Me.txtRecipientNameLast)
        Me.Controls.Add(Me.txtRecipientNameSuffix)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtRecipientAddressLine1)
        Me.Controls.Add(Me.txtRecipientAddressLine2)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtRecipientAddressCityStateZip)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Panel19)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtAccountNumber)
        Me.Controls.Add(Me.pnDivider)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel24)
        Me.Controls.Add(Me.Label59)
        Me.Name = "IrsForm3922Uc"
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
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
