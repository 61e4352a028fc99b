Partial Class IrsForm1095Buc
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        '
        'txtEmployerState
        '
        Me.txtEmployerState.BackColor = System.Drawing.Color.White
        Me.txtEmployerState.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtEmployerState.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtEmployerState.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEmployerState.Location = New System.Drawing.Point(485, 294)
        Me.txtEmployerState.Margin = New System.Windows.Forms.Padding(4)
        Me.txtEmployerState.MaxLength = 24
        Me.txtEmployerState.Name = "txtEmployerState"
        Me.txtEmployerState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEmployerState.Size = New System.Drawing.Size(220, 17)
        Me.txtEmployerState.TabIndex = 5
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(503, 276)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(98, 15)
        Me.Label29.TabIndex = 1529
        Me.Label29.Text = "State or province"
        '
        'txtEmployerCity
        '
        Me.txtEmployerCity.AcceptsReturn = True
        Me.txtEmployerCity.BackColor = System.Drawing.Color.White
        Me.txtEmployerCity.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtEmployerCity.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtEmployerCity.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEmployerCity.Location = New System.Drawing.Point(285, 294)
        Me.txtEmployerCity.Margin = New System.Windows.Forms.Padding(4)
        Me.txtEmployerCity.MaxLength = 29
        Me.txtEmployerCity.Name = "txtEmployerCity"
        Me.txtEmployerCity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEmployerCity.Size = New System.Drawing.Size(180, 17)
        Me.txtEmployerCity.TabIndex = 4
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(303, 276)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(70, 15)
        Me.Label25.TabIndex = 1526
        Me.Label25.Text = "City or town"
        '
        'txtEmployerName
        '
        Me.txtEmployerName.AcceptsReturn = True
        Me.txtEmployerName.BackColor = System.Drawing.Color.White
        Me.txtEmployerName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtEmployerName.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtEmployerName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEmployerName.Location = New System.Drawing.Point(8, 250)
        Me.txtEmployerName.Margin = New System.Windows.Forms.Padding(4)
        Me.txtEmployerName.MaxLength = 40
        Me.txtEmployerName.Name = "txtEmployerName"
        Me.txtEmployerName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEmployerName.Size = New System.Drawing.Size(457, 17)
        Me.txtEmployerName.TabIndex = 1
        '
        'txtRecipientAddressLine1
        '
        Me.txtRecipientAddressLine1.AcceptsReturn = True
        Me.txtRecipientAddressLine1.BackColor = System.Drawing.Color.White
        Me.txtRecipientAddressLine1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecipientAddressLine1.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtRecipientAddressLine1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipientAddressLine1.Location = New System.Drawing.Point(8, 97)
        Me.txtRecipientAddressLine1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRecipientAddressLine1.MaxLength = 40
        Me.txtRecipientAddressLine1.Name = "txtRecipientAddressLine1"
        Me.txtRecipientAddressLine1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientAddressLine1.Size = New System.Drawing.Size(260, 17)
        Me.txtRecipientAddressLine1.TabIndex = 2006
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(25, 231)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(94, 15)
        Me.Label19.TabIndex = 1517
        Me.Label19.Text = "Employer name"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(25, 368)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(41, 15)
        Me.Label45.TabIndex = 1536
        Me.Label45.Text = "Name"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(25, 276)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(245, 15)
        Me.Label23.TabIndex = 1523
        Me.Label23.Text = "Street address (including room or suite no.)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(303, 411)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(70, 15)
        Me.Label1.TabIndex = 1545
        Me.Label1.Text = "City or town"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(503, 411)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(98, 15)
        Me.Label34.TabIndex = 1548
        Me.Label34.Text = "State or province"
        '
        'cboCountry
        '
        Me.cboCountry.BackColor = System.Drawing.Color.White
        Me.cboCountry.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCountry.DropDownWidth = 350
        Me.cboCountry.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.cboCountry.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboCountry.Location = New System.Drawing.Point(723, 293)
        Me.cboCountry.Margin = New System.Windows.Forms.Padding(4)
        Me.cboCountry.MaxDropDownItems = 15
        Me.cboCountry.Name = "cboCountry"
        Me.cboCountry.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboCountry.Size = New System.Drawing.Size(165, 25)
        Me.cboCountry.TabIndex = 6
        '
        'txtFilerAddressLine2
        '
        Me.txtFilerAddressLine2.AcceptsReturn = True
        Me.txtFilerAddressLine2.BackColor = System.Drawing.Color.White
        Me.txtFilerAddressLine2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerAddressLine2.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFilerAddressLine2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerAddressLine2.Location = New System.Drawing.Point(8, 450)
        Me.txtFilerAddressLine2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFilerAddressLine2.MaxLength = 40
        Me.txtFilerAddressLine2.Name = "txtFilerAddressLine2"
        Me.txtFilerAddressLine2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerAddressLine2.Size = New System.Drawing.Size(260, 17)
        Me.txtFilerAddressLine2.TabIndex = 12
        '
        'txtFederalNum
        '
        Me.txtFederalNum.AcceptsReturn = True
        Me.txtFederalNum.BackColor = System.Drawing.Color.White
        Me.txtFederalNum.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFederalNum.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFederalNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFederalNum.Location = New System.Drawing.Point(485, 385)
        Me.txtFederalNum.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFederalNum.MaxLength = 11
        Me.txtFederalNum.Name = "txtFederalNum"
        Me.txtFederalNum.ReadOnly = True
        Me.txtFederalNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFederalNum.Size = New System.Drawing.Size(220, 17)
        Me.txtFederalNum.TabIndex = 9
        Me.txtFederalNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(503, 368)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(208, 15)
        Me.Label47.TabIndex = 1553
        Me.Label47.Text = "Employer identification number (EIN)"
        '
        'txtFilerAddressState
        '
        Me.txtFilerAddressState.AcceptsReturn = True
        Me.txtFilerAddressState.BackColor = System.Drawing.Color.White
        Me.txtFilerAddressState.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerAddressState.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFilerAddressState.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerAddressState.Location = New System.Drawing.Point(727, 430)
        Me.txtFilerAddressState.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFilerAddressState.MaxLength = 54
        Me.txtFilerAddressState.Name = "txtFilerAddressState"
        Me.txtFilerAddressState.ReadOnly = True
        Me.txtFilerAddressState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerAddressState.Size = New System.Drawing.Size(267, 17)
        Me.txtFilerAddressState.TabIndex = 15
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(743, 411)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(216, 15)
        Me.Label32.TabIndex = 1551
        Me.Label32.Text = "Country and ZIP or foreign postal code"
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(481, 409)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(25, 18)
        Me.Label33.TabIndex = 1549
        Me.Label33.Text = "21"
        '
        'txtFilerAddressZip
        '
        Me.txtFilerAddressZip.AcceptsReturn = True
        Me.txtFilerAddressZip.BackColor = System.Drawing.Color.White
        Me.txtFilerAddressZip.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerAddressZip.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFilerAddressZip.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerAddressZip.Location = New System.Drawing.Point(485, 430)
        Me.txtFilerAddressZip.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFilerAddressZip.MaxLength = 54
        Me.txtFilerAddressZip.Name = "txtFilerAddressZip"
        Me.txtFilerAddressZip.ReadOnly = True
        Me.txtFilerAddressZip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerAddressZip.Size = New System.Drawing.Size(220, 17)
        Me.txtFilerAddressZip.TabIndex = 14
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(281, 409)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(25, 18)
        Me.Label35.TabIndex = 1546
        Me.Label35.Text = "20"
        '
        'txtFilerCity
        '
        Me.txtFilerCity.AcceptsReturn = True
        Me.txtFilerCity.BackColor = System.Drawing.Color.White
        Me.txtFilerCity.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerCity.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFilerCity.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerCity.Location = New System.Drawing.Point(285, 430)
        Me.txtFilerCity.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFilerCity.MaxLength = 29
        Me.txtFilerCity.Name = "txtFilerCity"
        Me.txtFilerCity.ReadOnly = True
        Me.txtFilerCity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerCity.Size = New System.Drawing.Size(180, 17)
        Me.txtFilerCity.TabIndex = 13
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(25, 411)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(245, 15)
        Me.Label39.TabIndex = 1542
        Me.Label39.Text = "Street address (including room or suite no.)"
        '
        'txtFilerAddressLine1
        '
        Me.txtFilerAddressLine1.AcceptsReturn = True
        Me.txtFilerAddressLine1.BackColor = System.Drawing.Color.White
        Me.txtFilerAddressLine1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerAddressLine1.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFilerAddressLine1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerAddressLine1.Location = New System.Drawing.Point(8, 430)
        Me.txtFilerAddressLine1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFilerAddressLine1.MaxLength = 40
        Me.txtFilerAddressLine1.Name = "txtFilerAddressLine1"
        Me.txtFilerAddressLine1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerAddressLine1.Size = New System.Drawing.Size(260, 17)
        Me.txtFilerAddressLine1.TabIndex = 11
        '
        'txtFilerPhone
        '
        Me.txtFilerPhone.AcceptsReturn = True
        Me.txtFilerPhone.BackColor = System.Drawing.Color.White
        Me.txtFilerPhone.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerPhone.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFilerPhone.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerPhone.Location = New System.Drawing.Point(727, 385)
        Me.txtFilerPhone.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFilerPhone.MaxLength = 11
        Me.txtFilerPhone.Name = "txtFilerPhone"
        Me.txtFilerPhone.ReadOnly = True
        Me.txtFilerPhone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerPhone.Size = New System.Drawing.Size(267, 17)
        Me.txtFilerPhone.TabIndex = 10
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(743, 368)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(153, 15)
        Me.Label43.TabIndex = 1538
        Me.Label43.Text = "Contact telephone number"
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(4, 366)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(25, 18)
        Me.Label44.TabIndex = 1537
        Me.Label44.Text = "16"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(4, 342)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(441, 18)
        Me.Label30.TabIndex = 1534
        Me.Label30.Text = "Part III:  Issuer or Other Coverage Provider (see instructions)"
        '
        'txtEmployerPostal
        '
        Me.txtEmployerPostal.AcceptsReturn = True
        Me.txtEmployerPostal.BackColor = System.Drawing.Color.White
        Me.txtEmployerPostal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtEmployerPostal.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtEmployerPostal.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEmployerPostal.Location = New System.Drawing.Point(893, 294)
        Me.txtEmployerPostal.Margin = New System.Windows.Forms.Padding(4)
        Me.txtEmployerPostal.MaxLength = 15
        Me.txtEmployerPostal.Name = "txtEmployerPostal"
        Me.txtEmployerPostal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEmployerPostal.Size = New System.Drawing.Size(100, 17)
        Me.txtEmployerPostal.TabIndex = 7
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(743, 276)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(216, 15)
        Me.Label27.TabIndex = 1532
        Me.Label27.Text = "Country and ZIP or foreign postal code"
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(481, 273)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(25, 18)
        Me.Label28.TabIndex = 1530
        Me.Label28.Text = "14"
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(281, 273)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(25, 18)
        Me.Label24.TabIndex = 1527
        Me.Label24.Text = "13"
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(4, 273)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(25, 18)
        Me.Label22.TabIndex = 1524
        Me.Label22.Text = "12"
        '
        'txtEmployerStreet
        '
        Me.txtEmployerStreet.AcceptsReturn = True
        Me.txtEmployerStreet.BackColor = System.Drawing.Color.White
        Me.txtEmployerStreet.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtEmployerStreet.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtEmployerStreet.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEmployerStreet.Location = New System.Drawing.Point(8, 294)
        Me.txtEmployerStreet.Margin = New System.Windows.Forms.Padding(4)
        Me.txtEmployerStreet.MaxLength = 39
        Me.txtEmployerStreet.Name = "txtEmployerStreet"
        Me.txtEmployerStreet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEmployerStreet.Size = New System.Drawing.Size(260, 17)
        Me.txtEmployerStreet.TabIndex = 3
        '
        'txtEmployerEin
        '
        Me.txtEmployerEin.AcceptsReturn = True
        Me.txtEmployerEin.BackColor = System.Drawing.Color.White
        Me.txtEmployerEin.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtEmployerEin.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtEmployerEin.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEmployerEin.Location = New System.Drawing.Point(727, 250)
        Me.txtEmployerEin.Margin = New System.Windows.Forms.Padding(4)
        Me.txtEmployerEin.MaxLength = 10
        Me.txtEmployerEin.Name = "txtEmployerEin"
        Me.txtEmployerEin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEmployerEin.Size = New System.Drawing.Size(267, 17)
        Me.txtEmployerEin.TabIndex = 2
        Me.txtEmployerEin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(743, 231)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(208, 15)
        Me.Label21.TabIndex = 1519
        Me.Label21.Text = "Employer identification number (EIN)"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(4, 229)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(25, 18)
        Me.Label18.TabIndex = 1518
        Me.Label18.Text = "10"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(4, 206)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(596, 18)
        Me.Label17.TabIndex = 1515
        Me.Label17.Text = "Part II:  Information About Certain Employer-Sponsored Coverage (see instructions)" &
    ""
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(725, 139)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(13, 16)
        Me.Label15.TabIndex = 1514
        Me.Label15.Text = "9"
        '
        'txtReaserved
        '
        Me.txtReaserved.AcceptsReturn = True
        Me.txtReaserved.BackColor = System.Drawing.Color.LightGray
        Me.txtReaserved.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtReaserved.Enabled = False
        Me.txtReaserved.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtReaserved.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtReaserved.Location = New System.Drawing.Point(727, 159)
        Me.txtReaserved.Margin = New System.Windows.Forms.Padding(4)
        Me.txtReaserved.MaxLength = 54
        Me.txtReaserved.Name = "txtReaserved"
        Me.txtReaserved.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtReaserved.Size = New System.Drawing.Size(267, 18)
        Me.txtReaserved.TabIndex = 1512
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(743, 142)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(60, 15)
        Me.Label16.TabIndex = 1513
        Me.Label16.Text = "Reserved"
        '
        'cbbCodeA
        '
        Me.cbbCodeA.BackColor = System.Drawing.Color.White
        Me.cbbCodeA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbbCodeA.DropDownWidth = 520
        Me.cbbCodeA.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.cbbCodeA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbbCodeA.Location = New System.Drawing.Point(272, 145)
        Me.cbbCodeA.Margin = New System.Windows.Forms.Padding(4)
        Me.cbbCodeA.Name = "cbbCodeA"
        Me.cbbCodeA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbbCodeA.Size = New System.Drawing.Size(425, 25)
        Me.cbbCodeA.TabIndex = 0
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(7, 143)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(20, 18)
        Me.Label13.TabIndex = 1510
        Me.Label13.Text = "8"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(24, 145)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(233, 49)
        Me.Label14.TabIndex = 1509
        Me.Label14.Text = "Enter letter identifying Origin of the Health Coverage (see instructions for codes" &
    "): "
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(725, 76)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(20, 18)
        Me.Label11.TabIndex = 1508
        Me.Label11.Text = "7"
        '
        'txtRecipientAddressState
        '
        Me.txtRecipientAddressState.AcceptsReturn = True
        Me.txtRecipientAddressState.BackColor = System.Drawing.Color.White
        Me.txtRecipientAddressState.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecipientAddressState.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtRecipientAddressState.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipientAddressState.Location = New System.Drawing.Point(727, 97)
        Me.txtRecipientAddressState.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRecipientAddressState.MaxLength = 54
        Me.txtRecipientAddressState.Name = "txtRecipientAddressState"
        Me.txtRecipientAddressState.ReadOnly = True
        Me.txtRecipientAddressState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientAddressState.Size = New System.Drawing.Size(267, 17)
        Me.txtRecipientAddressState.TabIndex = 2010
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(743, 79)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(216, 15)
        Me.Label12.TabIndex = 1507
        Me.Label12.Text = "Country and ZIP or foreign postal code"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(484, 76)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(20, 18)
        Me.Label10.TabIndex = 1505
        Me.Label10.Text = "6"
        '
        'txtRecipientAddressZip
        '
        Me.txtRecipientAddressZip.AcceptsReturn = True
        Me.txtRecipientAddressZip.BackColor = System.Drawing.Color.White
        Me.txtRecipientAddressZip.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecipientAddressZip.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtRecipientAddressZip.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipientAddressZip.Location = New System.Drawing.Point(485, 97)
        Me.txtRecipientAddressZip.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRecipientAddressZip.MaxLength = 54
        Me.txtRecipientAddressZip.Name = "txtRecipientAddressZip"
        Me.txtRecipientAddressZip.ReadOnly = True
        Me.txtRecipientAddressZip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientAddressZip.Size = New System.Drawing.Size(220, 17)
        Me.txtRecipientAddressZip.TabIndex = 2009
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(503, 79)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(98, 15)
        Me.Label9.TabIndex = 1504
        Me.Label9.Text = "State or province"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(281, 76)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(20, 18)
        Me.Label3.TabIndex = 1502
        Me.Label3.Text = "5"
        '
        'txtRecipientAddressCity
        '
        Me.txtRecipientAddressCity.AcceptsReturn = True
        Me.txtRecipientAddressCity.BackColor = System.Drawing.Color.White
        Me.txtRecipientAddressCity.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecipientAddressCity.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtRecipientAddressCity.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipientAddressCity.Location = New System.Drawing.Point(285, 97)
        Me.txtRecipientAddressCity.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRecipientAddressCity.MaxLength = 54
        Me.txtRecipientAddressCity.Name = "txtRecipientAddressCity"
        Me.txtRecipientAddressCity.ReadOnly = True
        Me.txtRecipientAddressCity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientAddressCity.Size = New System.Drawing.Size(180, 17)
        Me.txtRecipientAddressCity.TabIndex = 2008
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(303, 79)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(70, 15)
        Me.Label42.TabIndex = 1501
        Me.Label42.Text = "City or town"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(7, 76)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(20, 18)
        Me.Label7.TabIndex = 1499
        Me.Label7.Text = "4"
        '
        'txtRecipientAddressLine2
        '
        Me.txtRecipientAddressLine2.AcceptsReturn = True
        Me.txtRecipientAddressLine2.BackColor = System.Drawing.Color.White
        Me.txtRecipientAddressLine2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecipientAddressLine2.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtRecipientAddressLine2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipientAddressLine2.Location = New System.Drawing.Point(8, 118)
        Me.txtRecipientAddressLine2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRecipientAddressLine2.MaxLength = 40
        Me.txtRecipientAddressLine2.Name = "txtRecipientAddressLine2"
        Me.txtRecipientAddressLine2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientAddressLine2.Size = New System.Drawing.Size(260, 17)
        Me.txtRecipientAddressLine2.TabIndex = 2007
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(24, 79)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(228, 15)
        Me.Label41.TabIndex = 1497
        Me.Label41.Text = "Street address (including apartment no.)"
        '
        'txtRecipientDob
        '
        Me.txtRecipientDob.AcceptsReturn = True
        Me.txtRecipientDob.BackColor = System.Drawing.Color.White
        Me.txtRecipientDob.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecipientDob.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtRecipientDob.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipientDob.Location = New System.Drawing.Point(727, 54)
        Me.txtRecipientDob.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRecipientDob.MaxLength = 10
        Me.txtRecipientDob.Name = "txtRecipientDob"
        Me.txtRecipientDob.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientDob.Size = New System.Drawing.Size(267, 17)
        Me.txtRecipientDob.TabIndex = 2005
        Me.txtRecipientDob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(725, 33)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(20, 18)
        Me.Label5.TabIndex = 1494
        Me.Label5.Text = "3"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(743, 36)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(270, 15)
        Me.Label6.TabIndex = 1493
        Me.Label6.Text = "Date of birth (if SSN or other TIN is not available)"
        '
        'txtTaxpayerNo
        '
        Me.txtTaxpayerNo.AcceptsReturn = True
        Me.txtTaxpayerNo.BackColor = System.Drawing.Color.White
        Me.txtTaxpayerNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTaxpayerNo.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtTaxpayerNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTaxpayerNo.Location = New System.Drawing.Point(485, 54)
        Me.txtTaxpayerNo.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTaxpayerNo.MaxLength = 11
        Me.txtTaxpayerNo.Name = "txtTaxpayerNo"
        Me.txtTaxpayerNo.ReadOnly = True
        Me.txtTaxpayerNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTaxpayerNo.Size = New System.Drawing.Size(220, 17)
        Me.txtTaxpayerNo.TabIndex = 2004
        Me.txtTaxpayerNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(484, 33)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(20, 18)
        Me.Label37.TabIndex = 1491
        Me.Label37.Text = "2"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(501, 36)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label48.Size = New System.Drawing.Size(235, 15)
        Me.Label48.TabIndex = 1490
        Me.Label48.Text = "Social security number (SSN) or other TIN"
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.Location = New System.Drawing.Point(7, 33)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label49.Size = New System.Drawing.Size(20, 18)
        Me.Label49.TabIndex = 1489
        Me.Label49.Text = "1"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(24, 36)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label50.Size = New System.Drawing.Size(384, 15)
        Me.Label50.TabIndex = 1488
        Me.Label50.Text = "Name of responsible individual–First name, middle name, last name"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(4, 10)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label54.Size = New System.Drawing.Size(219, 18)
        Me.Label54.TabIndex = 1487
        Me.Label54.Text = "Part I:  Responsible Individual"
        '
        'txtRecipientNameMiddleInitial
        '
        Me.txtRecipientNameMiddleInitial.AcceptsReturn = True
        Me.txtRecipientNameMiddleInitial.BackColor = System.Drawing.Color.White
        Me.txtRecipientNameMiddleInitial.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecipientNameMiddleInitial.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtRecipientNameMiddleInitial.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipientNameMiddleInitial.Location = New System.Drawing.Point(191, 54)
        Me.txtRecipientNameMiddleInitial.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRecipientNameMiddleInitial.MaxLength = 1
        Me.txtRecipientNameMiddleInitial.Name = "txtRecipientNameMiddleInitial"
        Me.txtRecipientNameMiddleInitial.ReadOnly = True
        Me.txtRecipientNameMiddleInitial.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientNameMiddleInitial.Size = New System.Drawing.Size(27, 17)
        Me.txtRecipientNameMiddleInitial.TabIndex = 2001
        Me.txtRecipientNameMiddleInitial.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRecipientNameLast
        '
        Me.txtRecipientNameLast.AcceptsReturn = True
        Me.txtRecipientNameLast.BackColor = System.Drawing.Color.White
        Me.txtRecipientNameLast.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecipientNameLast.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtRecipientNameLast.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipientNameLast.Location = New System.Drawing.Point(221, 54)
        Me.txtRecipientNameLast.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRecipientNameLast.MaxLength = 40
        Me.txtRecipientNameLast.Name = "txtRecipientNameLast"
        Me.txtRecipientNameLast.ReadOnly = True
        Me.txtRecipientNameLast.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientNameLast.Size = New System.Drawing.Size(244, 17)
        Me.txtRecipientNameLast.TabIndex = 2002
        '
        'txtRecipientNameSuffix
        '
        Me.txtRecipientNameSuffix.AcceptsReturn = True
        Me.txtRecipientNameSuffix.BackColor = System.Drawing.Color.White
        Me.txtRecipientNameSuffix.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecipientNameSuffix.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtRecipientNameSuffix.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipientNameSuffix.Location = New System.Drawing.Point(425, 25)
        Me.txtRecipientNameSuffix.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRecipientNameSuffix.MaxLength = 3
        Me.txtRecipientNameSuffix.Name = "txtRecipientNameSuffix"
        Me.txtRecipientNameSuffix.ReadOnly = True
        Me.txtRecipientNameSuffix.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientNameSuffix.Size = New System.Drawing.Size(27, 17)
        Me.txtRecipientNameSuffix.TabIndex = 2003
        Me.txtRecipientNameSuffix.TabStop = False
        Me.txtRecipientNameSuffix.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRecipientNameSuffix.Visible = False
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(721, 229)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(24, 18)
        Me.Label20.TabIndex = 1520
        Me.Label20.Text = "11"
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(721, 273)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(25, 18)
        Me.Label26.TabIndex = 1533
        Me.Label26.Text = "15"
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(721, 366)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(25, 16)
        Me.Label40.TabIndex = 1539
        Me.Label40.Text = "18"
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(721, 409)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(25, 18)
        Me.Label31.TabIndex = 1552
        Me.Label31.Text = "22"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(481, 366)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(23, 16)
        Me.Label46.TabIndex = 1554
        Me.Label46.Text = "17"
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(4, 409)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(25, 18)
        Me.Label38.TabIndex = 1543
        Me.Label38.Text = "19"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.ItemSize = New System.Drawing.Size(250, 18)
        Me.TabControl1.Location = New System.Drawing.Point(5, 60)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1020, 511)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.TabIndex = 1860
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPage3.Controls.Add(Me.Panel271)
        Me.TabPage3.Controls.Add(Me.Panel268)
        Me.TabPage3.Controls.Add(Me.Panel260)
        Me.TabPage3.Controls.Add(Me.Panel266)
        Me.TabPage3.Controls.Add(Me.Panel259)
        Me.TabPage3.Controls.Add(Me.Panel261)
        Me.TabPage3.Controls.Add(Me.Panel262)
        Me.TabPage3.Controls.Add(Me.Panel263)
        Me.TabPage3.Controls.Add(Me.Panel264)
        Me.TabPage3.Controls.Add(Me.Panel265)
        Me.TabPage3.Controls.Add(Me.Panel267)
        Me.TabPage3.Controls.Add(Me.Panel269)
        Me.TabPage3.Controls.Add(Me.Panel270)
        Me.TabPage3.Controls.Add(Me.Panel256)
        Me.TabPage3.Controls.Add(Me.Panel257)
        Me.TabPage3.Controls.Add(Me.Panel272)
        Me.TabPage3.Controls.Add(Me.Panel372)
        Me.TabPage3.Controls.Add(Me.Panel374)
        Me.TabPage3.Controls.Add(Me.Panel373)
        Me.TabPage3.Controls.Add(Me.Panel275)
        Me.TabPage3.Controls.Add(Me.Label93)
        Me.TabPage3.Controls.Add(Me.Panel281)
        Me.TabPage3.Controls.Add(Me.Panel282)
        Me.TabPage3.Controls.Add(Me.Panel283)
        Me.TabPage3.Controls.Add(Me.Panel284)
        Me.TabPage3.Controls.Add(Me.Panel285)
        Me.TabPage3.Controls.Add(Me.Panel286)
        Me.TabPage3.Controls.Add(Me.Panel287)
        Me.TabPage3.Controls.Add(Me.Panel288)
        Me.TabPage3.Controls.Add(Me.Panel289)
        Me.TabPage3.Controls.Add(Me.Panel290)
        Me.TabPage3.Controls.Add(Me.Panel291)
        Me.TabPage3.Controls.Add(Me.Panel292)
        Me.TabPage3.Controls.Add(Me.Panel294)
        Me.TabPage3.Controls.Add(Me.Panel295)
        Me.TabPage3.Controls.Add(Me.Panel296)
        Me.TabPage3.Controls.Add(Me.Panel297)
        Me.TabPage3.Controls.Add(Me.Panel298)
        Me.TabPage3.Controls.Add(Me.Panel299)
        Me.TabPage3.Controls.Add(Me.Panel300)
        Me.TabPage3.Controls.Add(Me.Panel301)
        Me.TabPage3.Controls.Add(Me.Panel302)
        Me.TabPage3.Controls.Add(Me.Panel303)
        Me.TabPage3.Controls.Add(Me.Panel304)
        Me.TabPage3.Controls.Add(Me.Panel305)
        Me.TabPage3.Controls.Add(Me.Panel306)
        Me.TabPage3.Controls.Add(Me.Panel307)
        Me.TabPage3.Controls.Add(Me.Panel308)
        Me.TabPage3.Controls.Add(Me.Panel310)
        Me.TabPage3.Controls.Add(Me.Panel311)
        Me.TabPage3.Controls.Add(Me.Panel312)
        Me.TabPage3.Controls.Add(Me.Panel313)
        Me.TabPage3.Controls.Add(Me.Panel314)
        Me.TabPage3.Controls.Add(Me.Panel315)
        Me.TabPage3.Controls.Add(Me.Panel316)
        Me.TabPage3.Controls.Add(Me.Panel317)
        Me.TabPage3.Controls.Add(Me.Panel318)
        Me.TabPage3.Controls.Add(Me.Panel319)
        Me.TabPage3.Controls.Add(Me.Panel320)
        Me.TabPage3.Controls.Add(Me.Panel321)
        Me.TabPage3.Controls.Add(Me.Panel322)
        Me.TabPage3.Controls.Add(Me.Panel323)
        Me.TabPage3.Controls.Add(Me.Panel324)
        Me.TabPage3.Controls.Add(Me.Panel326)
        Me.TabPage3.Controls.Add(Me.Panel327)
        Me.TabPage3.Controls.Add(Me.Panel328)
        Me.TabPage3.Controls.Add(Me.Panel329)
        Me.TabPage3.Controls.Add(Me.Panel330)
        Me.TabPage3.Controls.Add(Me.Panel331)
        Me.TabPage3.Controls.Add(Me.Panel332)
        Me.TabPage3.Controls.Add(Me.Panel333)
        Me.TabPage3.Controls.Add(Me.Panel334)
        Me.TabPage3.Controls.Add(Me.Panel335)
        Me.TabPage3.Controls.Add(Me.Panel336)
        Me.TabPage3.Controls.Add(Me.Panel337)
        Me.TabPage3.Controls.Add(Me.Panel338)
        Me.TabPage3.Controls.Add(Me.Panel339)
        Me.TabPage3.Controls.Add(Me.Panel340)
        Me.TabPage3.Controls.Add(Me.Panel342)
        Me.TabPage3.Controls.Add(Me.Panel343)
        Me.TabPage3.Controls.Add(Me.Panel344)
        Me.TabPage3.Controls.Add(Me.Panel345)
        Me.TabPage3.Controls.Add(Me.Panel346)
        Me.TabPage3.Controls.Add(Me.Panel347)
        Me.TabPage3.Controls.Add(Me.Panel348)
        Me.TabPage3.Controls.Add(Me.Panel349)
        Me.TabPage3.Controls.Add(Me.Panel350)
        Me.TabPage3.Controls.Add(Me.Panel351)
        Me.TabPage3.Controls.Add(Me.Panel352)
        Me.TabPage3.Controls.Add(Me.Panel353)
        Me.TabPage3.Controls.Add(Me.Panel354)
        Me.TabPage3.Controls.Add(Me.Panel355)
        Me.TabPage3.Controls.Add(Me.Panel356)
        Me.TabPage3.Controls.Add(Me.Panel358)
        Me.TabPage3.Controls.Add(Me.Panel359)
        Me.TabPage3.Controls.Add(Me.Panel360)
        Me.TabPage3.Controls.Add(Me.Panel361)
        Me.TabPage3.Controls.Add(Me.Panel362)
        Me.TabPage3.Controls.Add(Me.Panel363)
        Me.TabPage3.Controls.Add(Me.Panel364)
        Me.TabPage3.Controls.Add(Me.Panel365)
        Me.TabPage3.Controls.Add(Me.Panel366)
        Me.TabPage3.Controls.Add(Me.Panel367)
        Me.TabPage3.Controls.Add(Me.Panel368)
        Me.TabPage3.Controls.Add(Me.Panel369)
        Me.TabPage3.Controls.Add(Me.Panel370)
        Me.TabPage3.Controls.Add(Me.Panel371)
        Me.TabPage3.Controls.Add(Me.Panel375)
        Me.TabPage3.Controls.Add(Me.Panel376)
        Me.TabPage3.Controls.Add(Me.Panel52)
        Me.TabPage3.Controls.Add(Me.Panel53)
        Me.TabPage3.Controls.Add(Me.Panel54)
        Me.TabPage3.Controls.Add(Me.Panel55)
        Me.TabPage3.Controls.Add(Me.Panel56)
        Me.TabPage3.Controls.Add(Me.Panel57)
        Me.TabPage3.Controls.Add(Me.Panel58)
        Me.TabPage3.Controls.Add(Me.Panel59)
        Me.TabPage3.Controls.Add(Me.Panel60)
        Me.TabPage3.Controls.Add(Me.Panel61)
        Me.TabPage3.Controls.Add(Me.Panel62)
        Me.TabPage3.Controls.Add(Me.Panel63)
        Me.TabPage3.Controls.Add(Me.Panel65)
        Me.TabPage3.Controls.Add(Me.Panel66)
        Me.TabPage3.Controls.Add(Me.Panel67)
        Me.TabPage3.Controls.Add(Me.Panel68)
        Me.TabPage3.Controls.Add(Me.Panel69)
        Me.TabPage3.Controls.Add(Me.Panel70)
        Me.TabPage3.Controls.Add(Me.Panel71)
        Me.TabPage3.Controls.Add(Me.Panel72)
        Me.TabPage3.Controls.Add(Me.Panel73)
        Me.TabPage3.Controls.Add(Me.Panel74)
        Me.TabPage3.Controls.Add(Me.Panel75)
        Me.TabPage3.Controls.Add(Me.Panel76)
        Me.TabPage3.Controls.Add(Me.Panel77)
        Me.TabPage3.Controls.Add(Me.Panel78)
        Me.TabPage3.Controls.Add(Me.Panel79)
        Me.TabPage3.Controls.Add(Me.Panel81)
        Me.TabPage3.Controls.Add(Me.Panel82)
        Me.TabPage3.Controls.Add(Me.Panel83)
        Me.TabPage3.Controls.Add(Me.Panel85)
        Me.TabPage3.Controls.Add(Me.Panel86)
        Me.TabPage3.Controls.Add(Me.Panel87)
        Me.TabPage3.Controls.Add(Me.Panel88)
    End Sub
End Class
