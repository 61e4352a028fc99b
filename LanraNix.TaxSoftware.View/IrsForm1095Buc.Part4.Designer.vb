Partial Class IrsForm1095Buc
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.Panel354.Location = New System.Drawing.Point(537, 319)
        Me.Panel354.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel354.Name = "Panel354"
        Me.Panel354.Size = New System.Drawing.Size(43, 32)
        Me.Panel354.TabIndex = 219
        Me.Panel354.TabStop = True
        '
        'chkIs30Feb
        '
        Me.chkIs30Feb.AutoSize = True
        Me.chkIs30Feb.Enabled = False
        Me.chkIs30Feb.Location = New System.Drawing.Point(13, 6)
        Me.chkIs30Feb.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs30Feb.Name = "chkIs30Feb"
        Me.chkIs30Feb.Size = New System.Drawing.Size(18, 17)
        Me.chkIs30Feb.TabIndex = 483
        Me.chkIs30Feb.TabStop = False
        Me.chkIs30Feb.UseVisualStyleBackColor = True
        '
        'Panel370
        '
        Me.Panel370.BackColor = System.Drawing.Color.Transparent
        Me.Panel370.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel370.Controls.Add(Me.chkIs29Feb)
        Me.Panel370.Location = New System.Drawing.Point(537, 288)
        Me.Panel370.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel370.Name = "Panel370"
        Me.Panel370.Size = New System.Drawing.Size(43, 32)
        Me.Panel370.TabIndex = 203
        Me.Panel370.TabStop = True
        '
        'Panel360
        '
        Me.Panel360.BackColor = System.Drawing.Color.Transparent
        Me.Panel360.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel360.Controls.Add(Me.txtL30_Name)
        Me.Panel360.Controls.Add(Me.Label98)
        Me.Panel360.Location = New System.Drawing.Point(7, 319)
        Me.Panel360.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel360.Name = "Panel360"
        Me.Panel360.Size = New System.Drawing.Size(246, 32)
        Me.Panel360.TabIndex = 214
        Me.Panel360.TabStop = True
        '
        'Panel63
        '
        Me.Panel63.BackColor = System.Drawing.Color.Transparent
        Me.Panel63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel63.Controls.Add(Me.chkIs28Jan)
        Me.Panel63.Location = New System.Drawing.Point(495, 257)
        Me.Panel63.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel63.Name = "Panel63"
        Me.Panel63.Size = New System.Drawing.Size(43, 32)
        Me.Panel63.TabIndex = 186
        Me.Panel63.TabStop = True
        '
        'Panel64
        '
        Me.Panel64.BackColor = System.Drawing.Color.Transparent
        Me.Panel64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel64.Controls.Add(Me.chkIs28AllMonths)
        Me.Panel64.Location = New System.Drawing.Point(436, 257)
        Me.Panel64.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel64.Name = "Panel64"
        Me.Panel64.Size = New System.Drawing.Size(61, 32)
        Me.Panel64.TabIndex = 185
        Me.Panel64.TabStop = True
        '
        'Panel65
        '
        Me.Panel65.BackColor = System.Drawing.Color.Transparent
        Me.Panel65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel65.Controls.Add(Me.DtpL28_Dob)
        Me.Panel65.Location = New System.Drawing.Point(344, 257)
        Me.Panel65.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New System.Drawing.Size(94, 32)
        Me.Panel65.TabIndex = 184
        Me.Panel65.TabStop = True
        '
        'txtL30_TIN
        '
        Me.txtL30_TIN.AcceptsReturn = True
        Me.txtL30_TIN.BackColor = System.Drawing.Color.White
        Me.txtL30_TIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL30_TIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL30_TIN.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL30_TIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL30_TIN.Location = New System.Drawing.Point(1, 6)
        Me.txtL30_TIN.Margin = New System.Windows.Forms.Padding(4)
        Me.txtL30_TIN.MaxLength = 11
        Me.txtL30_TIN.Name = "txtL30_TIN"
        Me.txtL30_TIN.ReadOnly = True
        Me.txtL30_TIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL30_TIN.Size = New System.Drawing.Size(88, 16)
        Me.txtL30_TIN.TabIndex = 56
        Me.txtL30_TIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel359
        '
        Me.Panel359.BackColor = System.Drawing.Color.Transparent
        Me.Panel359.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel359.Controls.Add(Me.txtL30_TIN)
        Me.Panel359.Location = New System.Drawing.Point(252, 319)
        Me.Panel359.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel359.Name = "Panel359"
        Me.Panel359.Size = New System.Drawing.Size(94, 32)
        Me.Panel359.TabIndex = 215
        Me.Panel359.TabStop = True
        '
        'Panel66
        '
        Me.Panel66.BackColor = System.Drawing.Color.Transparent
        Me.Panel66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel66.Controls.Add(Me.txtL28_TIN)
        Me.Panel66.Location = New System.Drawing.Point(252, 257)
        Me.Panel66.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel66.Name = "Panel66"
        Me.Panel66.Size = New System.Drawing.Size(94, 32)
        Me.Panel66.TabIndex = 183
        Me.Panel66.TabStop = True
        '
        'Panel67
        '
        Me.Panel67.BackColor = System.Drawing.Color.Transparent
        Me.Panel67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel67.Controls.Add(Me.txtL28_Name)
        Me.Panel67.Controls.Add(Me.Label66)
        Me.Panel67.Location = New System.Drawing.Point(7, 257)
        Me.Panel67.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel67.Name = "Panel67"
        Me.Panel67.Size = New System.Drawing.Size(246, 32)
        Me.Panel67.TabIndex = 182
        Me.Panel67.TabStop = True
        '
        'DtpL30_Dob
        '
        Me.DtpL30_Dob.AcceptsReturn = True
        Me.DtpL30_Dob.BackColor = System.Drawing.Color.White
        Me.DtpL30_Dob.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DtpL30_Dob.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DtpL30_Dob.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.DtpL30_Dob.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DtpL30_Dob.Location = New System.Drawing.Point(3, 6)
        Me.DtpL30_Dob.Margin = New System.Windows.Forms.Padding(4)
        Me.DtpL30_Dob.MaxLength = 10
        Me.DtpL30_Dob.Name = "DtpL30_Dob"
        Me.DtpL30_Dob.ReadOnly = True
        Me.DtpL30_Dob.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DtpL30_Dob.Size = New System.Drawing.Size(87, 16)
        Me.DtpL30_Dob.TabIndex = 57
        Me.DtpL30_Dob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel358
        '
        Me.Panel358.BackColor = System.Drawing.Color.Transparent
        Me.Panel358.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel358.Controls.Add(Me.DtpL30_Dob)
        Me.Panel358.Location = New System.Drawing.Point(344, 319)
        Me.Panel358.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel358.Name = "Panel358"
        Me.Panel358.Size = New System.Drawing.Size(94, 32)
        Me.Panel358.TabIndex = 216
        Me.Panel358.TabStop = True
        '
        'Panel68
        '
        Me.Panel68.BackColor = System.Drawing.Color.Transparent
        Me.Panel68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel68.Controls.Add(Me.chkIs27Nov)
        Me.Panel68.Location = New System.Drawing.Point(913, 226)
        Me.Panel68.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel68.Name = "Panel68"
        Me.Panel68.Size = New System.Drawing.Size(43, 32)
        Me.Panel68.TabIndex = 180
        Me.Panel68.TabStop = True
        '
        'chkIs30AllMonths
        '
        Me.chkIs30AllMonths.AutoSize = True
        Me.chkIs30AllMonths.Enabled = False
        Me.chkIs30AllMonths.Location = New System.Drawing.Point(21, 6)
        Me.chkIs30AllMonths.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs30AllMonths.Name = "chkIs30AllMonths"
        Me.chkIs30AllMonths.Size = New System.Drawing.Size(18, 17)
        Me.chkIs30AllMonths.TabIndex = 482
        Me.chkIs30AllMonths.TabStop = False
        Me.chkIs30AllMonths.UseVisualStyleBackColor = True
        '
        'Panel357
        '
        Me.Panel357.BackColor = System.Drawing.Color.Transparent
        Me.Panel357.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel357.Controls.Add(Me.chkIs30AllMonths)
        Me.Panel357.Location = New System.Drawing.Point(436, 319)
        Me.Panel357.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel357.Name = "Panel357"
        Me.Panel357.Size = New System.Drawing.Size(61, 32)
        Me.Panel357.TabIndex = 217
        Me.Panel357.TabStop = True
        '
        'Panel69
        '
        Me.Panel69.BackColor = System.Drawing.Color.Transparent
        Me.Panel69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel69.Controls.Add(Me.chkIs27Oct)
        Me.Panel69.Location = New System.Drawing.Point(872, 226)
        Me.Panel69.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel69.Name = "Panel69"
        Me.Panel69.Size = New System.Drawing.Size(43, 32)
        Me.Panel69.TabIndex = 179
        Me.Panel69.TabStop = True
        '
        'chkIs30Jan
        '
        Me.chkIs30Jan.AutoSize = True
        Me.chkIs30Jan.Enabled = False
        Me.chkIs30Jan.Location = New System.Drawing.Point(13, 6)
        Me.chkIs30Jan.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs30Jan.Name = "chkIs30Jan"
        Me.chkIs30Jan.Size = New System.Drawing.Size(18, 17)
        Me.chkIs30Jan.TabIndex = 483
        Me.chkIs30Jan.TabStop = False
        Me.chkIs30Jan.UseVisualStyleBackColor = True
        '
        'Panel355
        '
        Me.Panel355.BackColor = System.Drawing.Color.Transparent
        Me.Panel355.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel355.Controls.Add(Me.chkIs30June)
        Me.Panel355.Location = New System.Drawing.Point(705, 319)
        Me.Panel355.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel355.Name = "Panel355"
        Me.Panel355.Size = New System.Drawing.Size(43, 32)
        Me.Panel355.TabIndex = 223
        Me.Panel355.TabStop = True
        '
        'chkIs30June
        '
        Me.chkIs30June.AutoSize = True
        Me.chkIs30June.Enabled = False
        Me.chkIs30June.Location = New System.Drawing.Point(13, 6)
        Me.chkIs30June.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs30June.Name = "chkIs30June"
        Me.chkIs30June.Size = New System.Drawing.Size(18, 17)
        Me.chkIs30June.TabIndex = 483
        Me.chkIs30June.TabStop = False
        Me.chkIs30June.UseVisualStyleBackColor = True
        '
        'Panel356
        '
        Me.Panel356.BackColor = System.Drawing.Color.Transparent
        Me.Panel356.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel356.Controls.Add(Me.chkIs30Jan)
        Me.Panel356.Location = New System.Drawing.Point(495, 319)
        Me.Panel356.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel356.Name = "Panel356"
        Me.Panel356.Size = New System.Drawing.Size(43, 32)
        Me.Panel356.TabIndex = 218
        Me.Panel356.TabStop = True
        '
        'Panel203
        '
        Me.Panel203.BackColor = System.Drawing.Color.Transparent
        Me.Panel203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel203.Controls.Add(Me.DtpL22_Dob)
        Me.Panel203.Location = New System.Drawing.Point(335, 350)
        Me.Panel203.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel203.Name = "Panel203"
        Me.Panel203.Size = New System.Drawing.Size(94, 39)
        Me.Panel203.TabIndex = 88
        Me.Panel203.TabStop = True
        '
        'DtpL22_Dob
        '
        Me.DtpL22_Dob.AcceptsReturn = True
        Me.DtpL22_Dob.BackColor = System.Drawing.Color.White
        Me.DtpL22_Dob.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DtpL22_Dob.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DtpL22_Dob.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.DtpL22_Dob.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DtpL22_Dob.Location = New System.Drawing.Point(3, 17)
        Me.DtpL22_Dob.Margin = New System.Windows.Forms.Padding(4)
        Me.DtpL22_Dob.MaxLength = 10
        Me.DtpL22_Dob.Name = "DtpL22_Dob"
        Me.DtpL22_Dob.ReadOnly = True
        Me.DtpL22_Dob.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DtpL22_Dob.Size = New System.Drawing.Size(85, 16)
        Me.DtpL22_Dob.TabIndex = 33
        Me.DtpL22_Dob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkIs24Jan
        '
        Me.chkIs24Jan.AutoSize = True
        Me.chkIs24Jan.Enabled = False
        Me.chkIs24Jan.Location = New System.Drawing.Point(13, 6)
        Me.chkIs24Jan.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs24Jan.Name = "chkIs24Jan"
        Me.chkIs24Jan.Size = New System.Drawing.Size(18, 17)
        Me.chkIs24Jan.TabIndex = 483
        Me.chkIs24Jan.TabStop = False
        Me.chkIs24Jan.UseVisualStyleBackColor = True
        '
        'Panel166
        '
        Me.Panel166.BackColor = System.Drawing.Color.Transparent
        Me.Panel166.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel166.Controls.Add(Me.chkIs20Mar)
        Me.Panel166.Location = New System.Drawing.Point(571, 273)
        Me.Panel166.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel166.Name = "Panel166"
        Me.Panel166.Size = New System.Drawing.Size(45, 39)
        Me.Panel166.TabIndex = 60
        Me.Panel166.TabStop = True
        '
        'chkIs20Mar
        '
        Me.chkIs20Mar.AutoSize = True
        Me.chkIs20Mar.Enabled = False
        Me.chkIs20Mar.Location = New System.Drawing.Point(13, 11)
        Me.chkIs20Mar.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs20Mar.Name = "chkIs20Mar"
        Me.chkIs20Mar.Size = New System.Drawing.Size(18, 17)
        Me.chkIs20Mar.TabIndex = 483
        Me.chkIs20Mar.TabStop = False
        Me.chkIs20Mar.UseVisualStyleBackColor = True
        '
        'Panel167
        '
        Me.Panel167.BackColor = System.Drawing.Color.Transparent
        Me.Panel167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel167.Controls.Add(Me.chkIs20Feb)
        Me.Panel167.Location = New System.Drawing.Point(527, 273)
        Me.Panel167.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel167.Name = "Panel167"
        Me.Panel167.Size = New System.Drawing.Size(45, 39)
        Me.Panel167.TabIndex = 59
        Me.Panel167.TabStop = True
        '
        'chkIs20Feb
        '
        Me.chkIs20Feb.AutoSize = True
        Me.chkIs20Feb.Enabled = False
        Me.chkIs20Feb.Location = New System.Drawing.Point(13, 11)
        Me.chkIs20Feb.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs20Feb.Name = "chkIs20Feb"
        Me.chkIs20Feb.Size = New System.Drawing.Size(18, 17)
        Me.chkIs20Feb.TabIndex = 483
        Me.chkIs20Feb.TabStop = False
        Me.chkIs20Feb.UseVisualStyleBackColor = True
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label74.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label74.Location = New System.Drawing.Point(0, 5)
        Me.Label74.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label74.Size = New System.Drawing.Size(23, 16)
        Me.Label74.TabIndex = 476
        Me.Label74.Text = "30"
        '
        'Panel165
        '
        Me.Panel165.BackColor = System.Drawing.Color.Transparent
        Me.Panel165.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel165.Controls.Add(Me.chkIs20April)
        Me.Panel165.Location = New System.Drawing.Point(613, 273)
        Me.Panel165.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel165.Name = "Panel165"
        Me.Panel165.Size = New System.Drawing.Size(45, 39)
        Me.Panel165.TabIndex = 61
        Me.Panel165.TabStop = True
        '
        'chkIs20April
        '
        Me.chkIs20April.AutoSize = True
        Me.chkIs20April.Enabled = False
        Me.chkIs20April.Location = New System.Drawing.Point(12, 11)
        Me.chkIs20April.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs20April.Name = "chkIs20April"
        Me.chkIs20April.Size = New System.Drawing.Size(18, 17)
        Me.chkIs20April.TabIndex = 483
        Me.chkIs20April.TabStop = False
        Me.chkIs20April.UseVisualStyleBackColor = True
        '
        'txtL24_Name
        '
        Me.txtL24_Name.BackColor = System.Drawing.Color.White
        Me.txtL24_Name.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL24_Name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL24_Name.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL24_Name.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL24_Name.Location = New System.Drawing.Point(23, 6)
        Me.txtL24_Name.Margin = New System.Windows.Forms.Padding(4)
        Me.txtL24_Name.MaxLength = 47
        Me.txtL24_Name.Name = "txtL24_Name"
        Me.txtL24_Name.ReadOnly = True
        Me.txtL24_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL24_Name.Size = New System.Drawing.Size(219, 16)
        Me.txtL24_Name.TabIndex = 37
        '
        'Panel163
        '
        Me.Panel163.BackColor = System.Drawing.Color.Transparent
        Me.Panel163.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel163.Controls.Add(Me.chkIs20July)
        Me.Panel163.Location = New System.Drawing.Point(743, 273)
        Me.Panel163.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel163.Name = "Panel163"
        Me.Panel163.Size = New System.Drawing.Size(45, 39)
        Me.Panel163.TabIndex = 64
        Me.Panel163.TabStop = True
        '
        'chkIs20July
        '
        Me.chkIs20July.AutoSize = True
        Me.chkIs20July.Enabled = False
        Me.chkIs20July.Location = New System.Drawing.Point(13, 11)
        Me.chkIs20July.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs20July.Name = "chkIs20July"
        Me.chkIs20July.Size = New System.Drawing.Size(18, 17)
        Me.chkIs20July.TabIndex = 483
        Me.chkIs20July.TabStop = False
        Me.chkIs20July.UseVisualStyleBackColor = True
        '
        'Panel164
        '
        Me.Panel164.BackColor = System.Drawing.Color.Transparent
        Me.Panel164.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel164.Controls.Add(Me.chkIs20May)
        Me.Panel164.Location = New System.Drawing.Point(657, 273)
        Me.Panel164.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel164.Name = "Panel164"
        Me.Panel164.Size = New System.Drawing.Size(45, 39)
        Me.Panel164.TabIndex = 62
        Me.Panel164.TabStop = True
        '
        'chkIs20May
        '
        Me.chkIs20May.AutoSize = True
        Me.chkIs20May.Enabled = False
        Me.chkIs20May.Location = New System.Drawing.Point(13, 11)
        Me.chkIs20May.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs20May.Name = "chkIs20May"
        Me.chkIs20May.Size = New System.Drawing.Size(18, 17)
        Me.chkIs20May.TabIndex = 483
        Me.chkIs20May.TabStop = False
        Me.chkIs20May.UseVisualStyleBackColor = True
        '
        'txtL24_TIN
        '
        Me.txtL24_TIN.AcceptsReturn = True
        Me.txtL24_TIN.BackColor = System.Drawing.Color.White
        Me.txtL24_TIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL24_TIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL24_TIN.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL24_TIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL24_TIN.Location = New System.Drawing.Point(1, 6)
        Me.txtL24_TIN.Margin = New System.Windows.Forms.Padding(4)
        Me.txtL24_TIN.MaxLength = 11
        Me.txtL24_TIN.Name = "txtL24_TIN"
        Me.txtL24_TIN.ReadOnly = True
        Me.txtL24_TIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL24_TIN.Size = New System.Drawing.Size(88, 16)
        Me.txtL24_TIN.TabIndex = 38
        Me.txtL24_TIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel161
        '
        Me.Panel161.BackColor = System.Drawing.Color.Transparent
        Me.Panel161.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel161.Controls.Add(Me.chkIs20Aug)
        Me.Panel161.Location = New System.Drawing.Point(787, 273)
        Me.Panel161.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel161.Name = "Panel161"
        Me.Panel161.Size = New System.Drawing.Size(45, 39)
        Me.Panel161.TabIndex = 65
        Me.Panel161.TabStop = True
        '
        'chkIs20Aug
        '
        Me.chkIs20Aug.AutoSize = True
        Me.chkIs20Aug.Enabled = False
        Me.chkIs20Aug.Location = New System.Drawing.Point(13, 11)
        Me.chkIs20Aug.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs20Aug.Name = "chkIs20Aug"
        Me.chkIs20Aug.Size = New System.Drawing.Size(18, 17)
        Me.chkIs20Aug.TabIndex = 483
        Me.chkIs20Aug.TabStop = False
        Me.chkIs20Aug.UseVisualStyleBackColor = True
        '
        'Panel162
        '
        Me.Panel162.BackColor = System.Drawing.Color.Transparent
        Me.Panel162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel162.Controls.Add(Me.chkIs20Dec)
        Me.Panel162.Location = New System.Drawing.Point(959, 273)
        Me.Panel162.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel162.Name = "Panel162"
        Me.Panel162.Size = New System.Drawing.Size(45, 39)
        Me.Panel162.TabIndex = 69
        Me.Panel162.TabStop = True
        '
        'chkIs20Dec
        '
        Me.chkIs20Dec.AutoSize = True
        Me.chkIs20Dec.Enabled = False
        Me.chkIs20Dec.Location = New System.Drawing.Point(13, 11)
        Me.chkIs20Dec.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs20Dec.Name = "chkIs20Dec"
        Me.chkIs20Dec.Size = New System.Drawing.Size(18, 17)
        Me.chkIs20Dec.TabIndex = 483
        Me.chkIs20Dec.TabStop = False
        Me.chkIs20Dec.UseVisualStyleBackColor = True
        '
        'DtpL24_Dob
        '
        Me.DtpL24_Dob.AcceptsReturn = True
        Me.DtpL24_Dob.BackColor = System.Drawing.Color.White
        Me.DtpL24_Dob.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DtpL24_Dob.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DtpL24_Dob.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.DtpL24_Dob.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DtpL24_Dob.Location = New System.Drawing.Point(3, 6)
        Me.DtpL24_Dob.Margin = New System.Windows.Forms.Padding(4)
        Me.DtpL24_Dob.MaxLength = 10
        Me.DtpL24_Dob.Name = "DtpL24_Dob"
        Me.DtpL24_Dob.ReadOnly = True
        Me.DtpL24_Dob.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DtpL24_Dob.Size = New System.Drawing.Size(87, 16)
        Me.DtpL24_Dob.TabIndex = 39
        Me.DtpL24_Dob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel159
        '
        Me.Panel159.BackColor = System.Drawing.Color.Transparent
        Me.Panel159.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel159.Controls.Add(Me.chkIs20Oct)
        Me.Panel159.Location = New System.Drawing.Point(872, 273)
        Me.Panel159.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel159.Name = "Panel159"
        Me.Panel159.Size = New System.Drawing.Size(45, 39)
        Me.Panel159.TabIndex = 67
        Me.Panel159.TabStop = True
        '
        'chkIs20Oct
        '
        Me.chkIs20Oct.AutoSize = True
        Me.chkIs20Oct.Enabled = False
        Me.chkIs20Oct.Location = New System.Drawing.Point(13, 11)
        Me.chkIs20Oct.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs20Oct.Name = "chkIs20Oct"
        Me.chkIs20Oct.Size = New System.Drawing.Size(18, 17)
        Me.chkIs20Oct.TabIndex = 483
        Me.chkIs20Oct.TabStop = False
        Me.chkIs20Oct.UseVisualStyleBackColor = True
        '
        'Panel160
        '
        Me.Panel160.BackColor = System.Drawing.Color.Transparent
        Me.Panel160.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel160.Controls.Add(Me.chkIs20Sep)
        Me.Panel160.Location = New System.Drawing.Point(829, 273)
        Me.Panel160.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel160.Name = "Panel160"
        Me.Panel160.Size = New System.Drawing.Size(45, 39)
        Me.Panel160.TabIndex = 66
        Me.Panel160.TabStop = True
        '
        'chkIs20Sep
        '
        Me.chkIs20Sep.AutoSize = True
        Me.chkIs20Sep.Enabled = False
        Me.chkIs20Sep.Location = New System.Drawing.Point(13, 11)
        Me.chkIs20Sep.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs20Sep.Name = "chkIs20Sep"
        Me.chkIs20Sep.Size = New System.Drawing.Size(18, 17)
        Me.chkIs20Sep.TabIndex = 483
        Me.chkIs20Sep.TabStop = False
        Me.chkIs20Sep.UseVisualStyleBackColor = True
        '
        'chkIs24AllMonths
        '
        Me.chkIs24AllMonths.AutoSize = True
        Me.chkIs24AllMonths.Enabled = False
        Me.chkIs24AllMonths.Location = New System.Drawing.Point(21, 6)
        Me.chkIs24AllMonths.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs24AllMonths.Name = "chkIs24AllMonths"
        Me.chkIs24AllMonths.Size = New System.Drawing.Size(18, 17)
        Me.chkIs24AllMonths.TabIndex = 482
        Me.chkIs24AllMonths.TabStop = False
        Me.chkIs24AllMonths.UseVisualStyleBackColor = True
        '
        'Panel158
        '
        Me.Panel158.BackColor = System.Drawing.Color.Transparent
        Me.Panel158.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel158.Controls.Add(Me.chkIs20Nov)
        Me.Panel158.Location = New System.Drawing.Point(916, 273)
        Me.Panel158.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel158.Name = "Panel158"
        Me.Panel158.Size = New System.Drawing.Size(45, 39)
        Me.Panel158.TabIndex = 68
        Me.Panel158.TabStop = True
        '
        'chkIs20Nov
        '
        Me.chkIs20Nov.AutoSize = True
        Me.chkIs20Nov.Enabled = False
        Me.chkIs20Nov.Location = New System.Drawing.Point(13, 11)
        Me.chkIs20Nov.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs20Nov.Name = "chkIs20Nov"
        Me.chkIs20Nov.Size = New System.Drawing.Size(18, 17)
        Me.chkIs20Nov.TabIndex = 483
        Me.chkIs20Nov.TabStop = False
        Me.chkIs20Nov.UseVisualStyleBackColor = True
        '
        'chkIs23Nov
        '
        Me.chkIs23Nov.AutoSize = True
        Me.chkIs23Nov.Enabled = False
        Me.chkIs23Nov.Location = New System.Drawing.Point(13, 6)
        Me.chkIs23Nov.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs23Nov.Name = "chkIs23Nov"
        Me.chkIs23Nov.Size = New System.Drawing.Size(18, 17)
        Me.chkIs23Nov.TabIndex = 483
        Me.chkIs23Nov.TabStop = False
        Me.chkIs23Nov.UseVisualStyleBackColor = True
        '
        'Panel189
        '
        Me.Panel189.BackColor = System.Drawing.Color.Transparent
        Me.Panel189.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel189.Controls.Add(Me.txtL21_Name)
        Me.Panel189.Controls.Add(Me.Label72)
        Me.Panel189.Location = New System.Drawing.Point(5, 311)
        Me.Panel189.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel189.Name = "Panel189"
        Me.Panel189.Size = New System.Drawing.Size(238, 39)
        Me.Panel189.TabIndex = 70
        Me.Panel189.TabStop = True
        '
        'txtL21_Name
        '
        Me.txtL21_Name.BackColor = System.Drawing.Color.White
        Me.txtL21_Name.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL21_Name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL21_Name.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL21_Name.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL21_Name.Location = New System.Drawing.Point(3, 17)
        Me.txtL21_Name.Margin = New System.Windows.Forms.Padding(4)
        Me.txtL21_Name.MaxLength = 47
        Me.txtL21_Name.Name = "txtL21_Name"
        Me.txtL21_Name.ReadOnly = True
        Me.txtL21_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL21_Name.Size = New System.Drawing.Size(231, 16)
        Me.txtL21_Name.TabIndex = 28
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label72.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label72.Location = New System.Drawing.Point(0, 0)
        Me.Label72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label72.Size = New System.Drawing.Size(27, 17)
        Me.Label72.TabIndex = 476
        Me.Label72.Text = "27"
        '
        'Panel168
        '
        Me.Panel168.BackColor = System.Drawing.Color.Transparent
        Me.Panel168.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel168.Controls.Add(Me.chkIs20June)
        Me.Panel168.Location = New System.Drawing.Point(700, 273)
        Me.Panel168.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel168.Name = "Panel168"
        Me.Panel168.Size = New System.Drawing.Size(45, 39)
        Me.Panel168.TabIndex = 63
        Me.Panel168.TabStop = True
        '
        'chkIs20June
        '
        Me.chkIs20June.AutoSize = True
        Me.chkIs20June.Enabled = False
        Me.chkIs20June.Location = New System.Drawing.Point(13, 11)
        Me.chkIs20June.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs20June.Name = "chkIs20June"
        Me.chkIs20June.Size = New System.Drawing.Size(18, 17)
        Me.chkIs20June.TabIndex = 483
        Me.chkIs20June.TabStop = False
        Me.chkIs20June.UseVisualStyleBackColor = True
        '
        'chkIs23Feb
        '
        Me.chkIs23Feb.AutoSize = True
        Me.chkIs23Feb.Enabled = False
        Me.chkIs23Feb.Location = New System.Drawing.Point(13, 6)
        Me.chkIs23Feb.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs23Feb.Name = "chkIs23Feb"
        Me.chkIs23Feb.Size = New System.Drawing.Size(18, 17)
        Me.chkIs23Feb.TabIndex = 483
        Me.chkIs23Feb.TabStop = False
        Me.chkIs23Feb.UseVisualStyleBackColor = True
        '
        'chkIs23Mar
        '
        Me.chkIs23Mar.AutoSize = True
        Me.chkIs23Mar.Enabled = False
        Me.chkIs23Mar.Location = New System.Drawing.Point(13, 6)
        Me.chkIs23Mar.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs23Mar.Name = "chkIs23Mar"
        Me.chkIs23Mar.Size = New System.Drawing.Size(18, 17)
        Me.chkIs23Mar.TabIndex = 483
        Me.chkIs23Mar.TabStop = False
        Me.chkIs23Mar.UseVisualStyleBackColor = True
        '
        'chkIs23April
        '
        Me.chkIs23April.AutoSize = True
        Me.chkIs23April.Enabled = False
        Me.chkIs23April.Location = New System.Drawing.Point(13, 6)
        Me.chkIs23April.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs23April.Name = "chkIs23April"
        Me.chkIs23April.Size = New System.Drawing.Size(18, 17)
        Me.chkIs23April.TabIndex = 483
        Me.chkIs23April.TabStop = False
        Me.chkIs23April.UseVisualStyleBackColor = True
        '
        'chkIs23May
        '
        Me.chkIs23May.AutoSize = True
        Me.chkIs23May.Enabled = False
        Me.chkIs23May.Location = New System.Drawing.Point(13, 6)
        Me.chkIs23May.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs23May.Name = "chkIs23May"
        Me.chkIs23May.Size = New System.Drawing.Size(18, 17)
        Me.chkIs23May.TabIndex = 483
        Me.chkIs23May.TabStop = False
        Me.chkIs23May.UseVisualStyleBackColor = True
        '
        'Panel145
        '
        Me.Panel145.BackColor = System.Drawing.Color.Transparent
        Me.Panel145.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel145.Controls.Add(Me.chkIs19Aug)
        Me.Panel145.Location = New System.Drawing.Point(787, 235)
        Me.Panel145.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel145.Name = "Panel145"
        Me.Panel145.Size = New System.Drawing.Size(45, 39)
        Me.Panel145.TabIndex = 49
        Me.Panel145.TabStop = True
        '
        'chkIs19Aug
        '
        Me.chkIs19Aug.AutoSize = True
        Me.chkIs19Aug.Enabled = False
        Me.chkIs19Aug.Location = New System.Drawing.Point(13, 11)
        Me.chkIs19Aug.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs19Aug.Name = "chkIs19Aug"
        Me.chkIs19Aug.Size = New System.Drawing.Size(18, 17)
        Me.chkIs19Aug.TabIndex = 483
        Me.chkIs19Aug.TabStop = False
        Me.chkIs19Aug.UseVisualStyleBackColor = True
        '
        'chkIs23July
        '
        Me.chkIs23July.AutoSize = True
        Me.chkIs23July.Enabled = False
        Me.chkIs23July.Location = New System.Drawing.Point(13, 6)
        Me.chkIs23July.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs23July.Name = "chkIs23July"
        Me.chkIs23July.Size = New System.Drawing.Size(18, 17)
        Me.chkIs23July.TabIndex = 483
        Me.chkIs23July.TabStop = False
        Me.chkIs23July.UseVisualStyleBackColor = True
        '
        'Panel48
        '
        Me.Panel48.BackColor = System.Drawing.Color.Transparent
        Me.Panel48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel48.Controls.Add(Me.chkIs19Oct)
        Me.Panel48.Location = New System.Drawing.Point(872, 235)
        Me.Panel48.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(45, 39)
        Me.Panel48.TabIndex = 51
        Me.Panel48.TabStop = True
        '
        'chkIs19Oct
        '
        Me.chkIs19Oct.AutoSize = True
        Me.chkIs19Oct.Enabled = False
        Me.chkIs19Oct.Location = New System.Drawing.Point(13, 11)
        Me.chkIs19Oct.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs19Oct.Name = "chkIs19Oct"
        Me.chkIs19Oct.Size = New System.Drawing.Size(18, 17)
        Me.chkIs19Oct.TabIndex = 483
        Me.chkIs19Oct.TabStop = False
        Me.chkIs19Oct.UseVisualStyleBackColor = True
        '
        'Panel144
        '
        Me.Panel144.BackColor = System.Drawing.Color.Transparent
        Me.Panel144.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel144.Controls.Add(Me.chkIs19Sep)
        Me.Panel144.Location = New System.Drawing.Point(829, 235)
        Me.Panel144.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel144.Name = "Panel144"
        Me.Panel144.Size = New System.Drawing.Size(45, 39)
        Me.Panel144.TabIndex = 50
        Me.Panel144.TabStop = True
        '
        'chkIs19Sep
        '
        Me.chkIs19Sep.AutoSize = True
        Me.chkIs19Sep.Enabled = False
        Me.chkIs19Sep.Location = New System.Drawing.Point(13, 11)
        Me.chkIs19Sep.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs19Sep.Name = "chkIs19Sep"
        Me.chkIs19Sep.Size = New System.Drawing.Size(18, 17)
        Me.chkIs19Sep.TabIndex = 483
        Me.chkIs19Sep.TabStop = False
        Me.chkIs19Sep.UseVisualStyleBackColor = True
        '
        'chkIs23Dec
        '
        Me.chkIs23Dec.AutoSize = True
        Me.chkIs23Dec.Enabled = False
        Me.chkIs23Dec.Location = New System.Drawing.Point(13, 6)
        Me.chkIs23Dec.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs23Dec.Name = "chkIs23Dec"
        Me.chkIs23Dec.Size = New System.Drawing.Size(18, 17)
        Me.chkIs23Dec.TabIndex = 483
        Me.chkIs23Dec.TabStop = False
        Me.chkIs23Dec.UseVisualStyleBackColor = True
        '
        'Panel47
        '
        Me.Panel47.BackColor = System.Drawing.Color.Transparent
        Me.Panel47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel47.Controls.Add(Me.chkIs19Nov)
        Me.Panel47.Location = New System.Drawing.Point(916, 235)
        Me.Panel47.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(45, 39)
        Me.Panel47.TabIndex = 52
        Me.Panel47.TabStop = True
        '
        'chkIs19Nov
        '
        Me.chkIs19Nov.AutoSize = True
        Me.chkIs19Nov.Enabled = False
        Me.chkIs19Nov.Location = New System.Drawing.Point(13, 11)
        Me.chkIs19Nov.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs19Nov.Name = "chkIs19Nov"
        Me.chkIs19Nov.Size = New System.Drawing.Size(18, 17)
        Me.chkIs19Nov.TabIndex = 483
        Me.chkIs19Nov.TabStop = False
        Me.chkIs19Nov.UseVisualStyleBackColor = True
        '
        'chkIs23Aug
        '
        Me.chkIs23Aug.AutoSize = True
        Me.chkIs23Aug.Enabled = False
        Me.chkIs23Aug.Location = New System.Drawing.Point(13, 6)
        Me.chkIs23Aug.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs23Aug.Name = "chkIs23Aug"
        Me.chkIs23Aug.Size = New System.Drawing.Size(18, 17)
        Me.chkIs23Aug.TabIndex = 483
        Me.chkIs23Aug.TabStop = False
        Me.chkIs23Aug.UseVisualStyleBackColor = True
        '
        'Panel172
        '
        Me.Panel172.BackColor = System.Drawing.Color.Transparent
        Me.Panel172.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel172.Controls.Add(Me.txtL20_TIN)
        Me.Panel172.Location = New System.Drawing.Point(243, 273)
        Me.Panel172.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel172.Name = "Panel172"
        Me.Panel172.Size = New System.Drawing.Size(94, 39)
        Me.Panel172.TabIndex = 55
        Me.Panel172.TabStop = True
        '
        'txtL20_TIN
        '
        Me.txtL20_TIN.AcceptsReturn = True
        Me.txtL20_TIN.BackColor = System.Drawing.Color.White
        Me.txtL20_TIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL20_TIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL20_TIN.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL20_TIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL20_TIN.Location = New System.Drawing.Point(1, 17)
        Me.txtL20_TIN.Margin = New System.Windows.Forms.Padding(4)
        Me.txtL20_TIN.MaxLength = 11
        Me.txtL20_TIN.Name = "txtL20_TIN"
        Me.txtL20_TIN.ReadOnly = True
        Me.txtL20_TIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL20_TIN.Size = New System.Drawing.Size(88, 16)
        Me.txtL20_TIN.TabIndex = 26
        Me.txtL20_TIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel173
        '
        Me.Panel173.BackColor = System.Drawing.Color.Transparent
        Me.Panel173.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel173.Controls.Add(Me.txtL20_Name)
        Me.Panel173.Controls.Add(Me.Label69)
        Me.Panel173.Location = New System.Drawing.Point(5, 273)
        Me.Panel173.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel173.Name = "Panel173"
        Me.Panel173.Size = New System.Drawing.Size(238, 39)
        Me.Panel173.TabIndex = 54
        Me.Panel173.TabStop = True
        '
        'txtL20_Name
        '
        Me.txtL20_Name.BackColor = System.Drawing.Color.White
        Me.txtL20_Name.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL20_Name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL20_Name.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL20_Name.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL20_Name.Location = New System.Drawing.Point(3, 17)
        Me.txtL20_Name.Margin = New System.Windows.Forms.Padding(4)
        Me.txtL20_Name.MaxLength = 47
        Me.txtL20_Name.Name = "txtL20_Name"
        Me.txtL20_Name.ReadOnly = True
        Me.txtL20_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL20_Name.Size = New System.Drawing.Size(231, 16)
        Me.txtL20_Name.TabIndex = 25
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label69.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label69.Location = New System.Drawing.Point(0, 0)
        Me.Label69.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label69.Size = New System.Drawing.Size(27, 17)
        Me.Label69.TabIndex = 476
        Me.Label69.Text = "26"
        '
        'chkIs23Sep
        '
        Me.chkIs23Sep.AutoSize = True
        Me.chkIs23Sep.Enabled = False
        Me.chkIs23Sep.Location = New System.Drawing.Point(13, 6)
        Me.chkIs23Sep.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs23Sep.Name = "chkIs23Sep"
        Me.chkIs23Sep.Size = New System.Drawing.Size(18, 17)
        Me.chkIs23Sep.TabIndex = 483
        Me.chkIs23Sep.TabStop = False
        Me.chkIs23Sep.UseVisualStyleBackColor = True
        '
        'Panel169
        '
        Me.Panel169.BackColor = System.Drawing.Color.Transparent
        Me.Panel169.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel169.Controls.Add(Me.chkIs20Jan)
        Me.Panel169.Location = New System.Drawing.Point(484, 273)
        Me.Panel169.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel169.Name = "Panel169"
        Me.Panel169.Size = New System.Drawing.Size(45, 39)
        Me.Panel169.TabIndex = 58
        Me.Panel169.TabStop = True
        '
        'chkIs20Jan
        '
        Me.chkIs20Jan.AutoSize = True
        Me.chkIs20Jan.Enabled = False
        Me.chkIs20Jan.Location = New System.Drawing.Point(13, 11)
        Me.chkIs20Jan.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs20Jan.Name = "chkIs20Jan"
        Me.chkIs20Jan.Size = New System.Drawing.Size(18, 17)
        Me.chkIs20Jan.TabIndex = 483
        Me.chkIs20Jan.TabStop = False
        Me.chkIs20Jan.UseVisualStyleBackColor = True
        '
        'Panel170
        '
        Me.Panel170.BackColor = System.Drawing.Color.Transparent
        Me.Panel170.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel170.Controls.Add(Me.chkIs20AllMonths)
        Me.Panel170.Location = New System.Drawing.Point(427, 273)
        Me.Panel170.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel170.Name = "Panel170"
        Me.Panel170.Size = New System.Drawing.Size(59, 39)
        Me.Panel170.TabIndex = 57
        Me.Panel170.TabStop = True
        '
        'chkIs20AllMonths
        '
        Me.chkIs20AllMonths.AutoSize = True
        Me.chkIs20AllMonths.Enabled = False
        Me.chkIs20AllMonths.Location = New System.Drawing.Point(21, 11)
        Me.chkIs20AllMonths.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs20AllMonths.Name = "chkIs20AllMonths"
        Me.chkIs20AllMonths.Size = New System.Drawing.Size(18, 17)
        Me.chkIs20AllMonths.TabIndex = 482
        Me.chkIs20AllMonths.TabStop = False
        Me.chkIs20AllMonths.UseVisualStyleBackColor = True
        '
        'Panel171
        '
        Me.Panel171.BackColor = System.Drawing.Color.Transparent
        Me.Panel171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel171.Controls.Add(Me.DtpL20_Dob)
        Me.Panel171.Location = New System.Drawing.Point(335, 273)
        Me.Panel171.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel171.Name = "Panel171"
        Me.Panel171.Size = New System.Drawing.Size(94, 39)
        Me.Panel171.TabIndex = 56
        Me.Panel171.TabStop = True
        '
        'DtpL20_Dob
        '
        Me.DtpL20_Dob.AcceptsReturn = True
        Me.DtpL20_Dob.BackColor = System.Drawing.Color.White
        Me.DtpL20_Dob.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DtpL20_Dob.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DtpL20_Dob.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.DtpL20_Dob.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DtpL20_Dob.Location = New System.Drawing.Point(3, 17)
        Me.DtpL20_Dob.Margin = New System.Windows.Forms.Padding(4)
        Me.DtpL20_Dob.MaxLength = 10
        Me.DtpL20_Dob.Name = "DtpL20_Dob"
        Me.DtpL20_Dob.ReadOnly = True
        Me.DtpL20_Dob.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DtpL20_Dob.Size = New System.Drawing.Size(85, 16)
        Me.DtpL20_Dob.TabIndex = 27
        Me.DtpL20_Dob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkIs23Oct
        '
        Me.chkIs23Oct.AutoSize = True
        Me.chkIs23Oct.Enabled = False
        Me.chkIs23Oct.Location = New System.Drawing.Point(13, 6)
        Me.chkIs23Oct.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs23Oct.Name = "chkIs23Oct"
        Me.chkIs23Oct.Size = New System.Drawing.Size(18, 17)
        Me.chkIs23Oct.TabIndex = 483
        Me.chkIs23Oct.TabStop = False
        Me.chkIs23Oct.UseVisualStyleBackColor = True
        '
        'Panel233
        '
        Me.Panel233.BackColor = System.Drawing.Color.Transparent
        Me.Panel233.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel233.Controls.Add(Me.chkIs24Oct)
        Me.Panel233.Location = New System.Drawing.Point(872, 134)
        Me.Panel233.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel233.Name = "Panel233"
        Me.Panel233.Size = New System.Drawing.Size(43, 32)
        Me.Panel233.TabIndex = 131
        Me.Panel233.TabStop = True
        '
        'chkIs24Oct
        '
        Me.chkIs24Oct.AutoSize = True
        Me.chkIs24Oct.Enabled = False
        Me.chkIs24Oct.Location = New System.Drawing.Point(13, 6)
        Me.chkIs24Oct.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs24Oct.Name = "chkIs24Oct"
        Me.chkIs24Oct.Size = New System.Drawing.Size(18, 17)
        Me.chkIs24Oct.TabIndex = 483
        Me.chkIs24Oct.TabStop = False
        Me.chkIs24Oct.UseVisualStyleBackColor = True
        '
        'Panel238
        '
        Me.Panel238.BackColor = System.Drawing.Color.Transparent
        Me.Panel238.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel238.Controls.Add(Me.chkIs24May)
        Me.Panel238.Location = New System.Drawing.Point(664, 134)
        Me.Panel238.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel238.Name = "Panel238"
        Me.Panel238.Size = New System.Drawing.Size(43, 32)
        Me.Panel238.TabIndex = 126
        Me.Panel238.TabStop = True
        '
        'chkIs24May
        '
        Me.chkIs24May.AutoSize = True
        Me.chkIs24May.Enabled = False
        Me.chkIs24May.Location = New System.Drawing.Point(13, 6)
        Me.chkIs24May.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs24May.Name = "chkIs24May"
        Me.chkIs24May.Size = New System.Drawing.Size(18, 17)
        Me.chkIs24May.TabIndex = 483
        Me.chkIs24May.TabStop = False
        Me.chkIs24May.UseVisualStyleBackColor = True
        '
        'Panel250
        '
        Me.Panel250.BackColor = System.Drawing.Color.Transparent
        Me.Panel250.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel250.Controls.Add(Me.chkIs23Sep)
        Me.Panel250.Location = New System.Drawing.Point(829, 103)
        Me.Panel250.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel250.Name = "Panel250"
        Me.Panel250.Size = New System.Drawing.Size(43, 32)
        Me.Panel250.TabIndex = 114
        Me.Panel250.TabStop = True
        '
        'chkIs24July
        '
        Me.chkIs24July.AutoSize = True
        Me.chkIs24July.Enabled = False
        Me.chkIs24July.Location = New System.Drawing.Point(13, 6)
        Me.chkIs24July.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs24July.Name = "chkIs24July"
        Me.chkIs24July.Size = New System.Drawing.Size(18, 17)
        Me.chkIs24July.TabIndex = 483
        Me.chkIs24July.TabStop = False
        Me.chkIs24July.UseVisualStyleBackColor = True
        '
        'Panel204
        '
        Me.Panel204.BackColor = System.Drawing.Color.Transparent
        Me.Panel204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel204.Controls.Add(Me.txtL22_TIN)
        Me.Panel204.Location = New System.Drawing.Point(243, 350)
        Me.Panel204.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel204.Name = "Panel204"
        Me.Panel204.Size = New System.Drawing.Size(94, 39)
        Me.Panel204.TabIndex = 87
        Me.Panel204.TabStop = True
        '
        'txtL22_TIN
        '
        Me.txtL22_TIN.AcceptsReturn = True
        Me.txtL22_TIN.BackColor = System.Drawing.Color.White
        Me.txtL22_TIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL22_TIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL22_TIN.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL22_TIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL22_TIN.Location = New System.Drawing.Point(1, 17)
        Me.txtL22_TIN.Margin = New System.Windows.Forms.Padding(4)
        Me.txtL22_TIN.MaxLength = 11
        Me.txtL22_TIN.Name = "txtL22_TIN"
        Me.txtL22_TIN.ReadOnly = True
        Me.txtL22_TIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL22_TIN.Size = New System.Drawing.Size(88, 16)
        Me.txtL22_TIN.TabIndex = 32
        Me.txtL22_TIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel237
        '
        Me.Panel237.BackColor = System.Drawing.Color.Transparent
        Me.Panel237.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel237.Controls.Add(Me.chkIs24July)
        Me.Panel237.Location = New System.Drawing.Point(747, 134)
        Me.Panel237.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel237.Name = "Panel237"
        Me.Panel237.Size = New System.Drawing.Size(43, 32)
        Me.Panel237.TabIndex = 128
        Me.Panel237.TabStop = True
        '
        'Panel251
        '
        Me.Panel251.BackColor = System.Drawing.Color.Transparent
        Me.Panel251.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel251.Controls.Add(Me.chkIs23Aug)
        Me.Panel251.Location = New System.Drawing.Point(788, 103)
        Me.Panel251.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel251.Name = "Panel251"
        Me.Panel251.Size = New System.Drawing.Size(43, 32)
        Me.Panel251.TabIndex = 113
        Me.Panel251.TabStop = True
        '
        'chkIs24Dec
        '
        Me.chkIs24Dec.AutoSize = True
        Me.chkIs24Dec.Enabled = False
        Me.chkIs24Dec.Location = New System.Drawing.Point(13, 6)
        Me.chkIs24Dec.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs24Dec.Name = "chkIs24Dec"
        Me.chkIs24Dec.Size = New System.Drawing.Size(18, 17)
        Me.chkIs24Dec.TabIndex = 483
        Me.chkIs24Dec.TabStop = False
        Me.chkIs24Dec.UseVisualStyleBackColor = True
        '
        'Panel205
        '
        Me.Panel205.BackColor = System.Drawing.Color.Transparent
        Me.Panel205.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel205.Controls.Add(Me.txtL22_Name)
        Me.Panel205.Controls.Add(Me.Label73)
        Me.Panel205.Location = New System.Drawing.Point(5, 350)
        Me.Panel205.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel205.Name = "Panel205"
        Me.Panel205.Size = New System.Drawing.Size(238, 39)
        Me.Panel205.TabIndex = 86
        Me.Panel205.TabStop = True
        '
        'txtL22_Name
        '
        Me.txtL22_Name.BackColor = System.Drawing.Color.White
        Me.txtL22_Name.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL22_Name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL22_Name.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL22_Name.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL22_Name.Location = New System.Drawing.Point(3, 17)
        Me.txtL22_Name.Margin = New System.Windows.Forms.Padding(4)
        Me.txtL22_Name.MaxLength = 47
        Me.txtL22_Name.Name = "txtL22_Name"
        Me.txtL22_Name.ReadOnly = True
        Me.txtL22_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL22_Name.Size = New System.Drawing.Size(231, 16)
        Me.txtL22_Name.TabIndex = 31
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label73.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label73.Location = New System.Drawing.Point(0, 0)
        Me.Label73.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label73.Size = New System.Drawing.Size(27, 17)
        Me.Label73.TabIndex = 476
        Me.Label73.Text = "28"
        '
        'Panel236
        '
        Me.Panel236.BackColor = System.Drawing.Color.Transparent
        Me.Panel236.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel236.Controls.Add(Me.chkIs24Dec)
        Me.Panel236.Location = New System.Drawing.Point(955, 134)
        Me.Panel236.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel236.Name = "Panel236"
        Me.Panel236.Size = New System.Drawing.Size(43, 32)
        Me.Panel236.TabIndex = 133
        Me.Panel236.TabStop = True
        '
        'Panel252
        '
        Me.Panel252.BackColor = System.Drawing.Color.Transparent
        Me.Panel252.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel252.Controls.Add(Me.chkIs23Dec)
        Me.Panel252.Location = New System.Drawing.Point(955, 103)
        Me.Panel252.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel252.Name = "Panel252"
        Me.Panel252.Size = New System.Drawing.Size(43, 32)
        Me.Panel252.TabIndex = 117
        Me.Panel252.TabStop = True
        '
        'Panel174
        '
        Me.Panel174.BackColor = System.Drawing.Color.Transparent
        Me.Panel174.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel174.Controls.Add(Me.chkIs21Nov)
        Me.Panel174.Location = New System.Drawing.Point(916, 311)
        Me.Panel174.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel174.Name = "Panel174"
        Me.Panel174.Size = New System.Drawing.Size(45, 39)
        Me.Panel174.TabIndex = 84
        Me.Panel174.TabStop = True
        '
        'chkIs21Nov
        '
        Me.chkIs21Nov.AutoSize = True
        Me.chkIs21Nov.Enabled = False
        Me.chkIs21Nov.Location = New System.Drawing.Point(13, 11)
        Me.chkIs21Nov.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs21Nov.Name = "chkIs21Nov"
        Me.chkIs21Nov.Size = New System.Drawing.Size(18, 17)
        Me.chkIs21Nov.TabIndex = 483
        Me.chkIs21Nov.TabStop = False
        Me.chkIs21Nov.UseVisualStyleBackColor = True
        '
        'Panel178
        '
        Me.Panel178.BackColor = System.Drawing.Color.Transparent
        Me.Panel178.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel178.Controls.Add(Me.chkIs21Dec)
        Me.Panel178.Location = New System.Drawing.Point(959, 311)
        Me.Panel178.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel178.Name = "Panel178"
        Me.Panel178.Size = New System.Drawing.Size(45, 39)
        Me.Panel178.TabIndex = 85
        Me.Panel178.TabStop = True
        '
        'chkIs21Dec
        '
        Me.chkIs21Dec.AutoSize = True
        Me.chkIs21Dec.Enabled = False
        Me.chkIs21Dec.Location = New System.Drawing.Point(13, 11)
        Me.chkIs21Dec.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs21Dec.Name = "chkIs21Dec"
        Me.chkIs21Dec.Size = New System.Drawing.Size(18, 17)
        Me.chkIs21Dec.TabIndex = 483
        Me.chkIs21Dec.TabStop = False
        Me.chkIs21Dec.UseVisualStyleBackColor = True
        '
        'chkIs24Aug
        '
        Me.chkIs24Aug.AutoSize = True
        Me.chkIs24Aug.Enabled = False
        Me.chkIs24Aug.Location = New System.Drawing.Point(13, 6)
        Me.chkIs24Aug.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs24Aug.Name = "chkIs24Aug"
        Me.chkIs24Aug.Size = New System.Drawing.Size(18, 17)
        Me.chkIs24Aug.TabIndex = 483
        Me.chkIs24Aug.TabStop = False
        Me.chkIs24Aug.UseVisualStyleBackColor = True
        '
        'Panel175
        '
        Me.Panel175.BackColor = System.Drawing.Color.Transparent
        Me.Panel175.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel175.Controls.Add(Me.chkIs21Oct)
        Me.Panel175.Location = New System.Drawing.Point(872, 311)
        Me.Panel175.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel175.Name = "Panel175"
        Me.Panel175.Size = New System.Drawing.Size(45, 39)
        Me.Panel175.TabIndex = 83
        Me.Panel175.TabStop = True
        '
        'chkIs21Oct
        '
        Me.chkIs21Oct.AutoSize = True
        Me.chkIs21Oct.Enabled = False
        Me.chkIs21Oct.Location = New System.Drawing.Point(13, 11)
        Me.chkIs21Oct.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs21Oct.Name = "chkIs21Oct"
        Me.chkIs21Oct.Size = New System.Drawing.Size(18, 17)
        Me.chkIs21Oct.TabIndex = 483
        Me.chkIs21Oct.TabStop = False
        Me.chkIs21Oct.UseVisualStyleBackColor = True
        '
        'Panel235
        '
        Me.Panel235.BackColor = System.Drawing.Color.Transparent
        Me.Panel235.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel235.Controls.Add(Me.chkIs24Aug)
        Me.Panel235.Location = New System.Drawing.Point(788, 134)
        Me.Panel235.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel235.Name = "Panel235"
        Me.Panel235.Size = New System.Drawing.Size(43, 32)
        Me.Panel235.TabIndex = 129
        Me.Panel235.TabStop = True
        '
        'Panel254
        '
        Me.Panel254.BackColor = System.Drawing.Color.Transparent
        Me.Panel254.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel254.Controls.Add(Me.chkIs23May)
        Me.Panel254.Location = New System.Drawing.Point(664, 103)
        Me.Panel254.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel254.Name = "Panel254"
        Me.Panel254.Size = New System.Drawing.Size(43, 32)
        Me.Panel254.TabIndex = 110
        Me.Panel254.TabStop = True
        '
        'Panel176
        '
        Me.Panel176.BackColor = System.Drawing.Color.Transparent
        Me.Panel176.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel176.Controls.Add(Me.chkIs21Sep)
        Me.Panel176.Location = New System.Drawing.Point(829, 311)
        Me.Panel176.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel176.Name = "Panel176"
        Me.Panel176.Size = New System.Drawing.Size(45, 39)
        Me.Panel176.TabIndex = 82
        Me.Panel176.TabStop = True
        '
        'chkIs21Sep
        '
        Me.chkIs21Sep.AutoSize = True
        Me.chkIs21Sep.Enabled = False
        Me.chkIs21Sep.Location = New System.Drawing.Point(13, 11)
        Me.chkIs21Sep.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs21Sep.Name = "chkIs21Sep"
        Me.chkIs21Sep.Size = New System.Drawing.Size(18, 17)
        Me.chkIs21Sep.TabIndex = 483
        Me.chkIs21Sep.TabStop = False
        Me.chkIs21Sep.UseVisualStyleBackColor = True
        '
        'chkIs24Sep
        '
        Me.chkIs24Sep.AutoSize = True
        Me.chkIs24Sep.Enabled = False
        Me.chkIs24Sep.Location = New System.Drawing.Point(13, 6)
        Me.chkIs24Sep.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs24Sep.Name = "chkIs24Sep"
        Me.chkIs24Sep.Size = New System.Drawing.Size(18, 17)
        Me.chkIs24Sep.TabIndex = 483
        Me.chkIs24Sep.TabStop = False
        Me.chkIs24Sep.UseVisualStyleBackColor = True
        '
        'Panel255
        '
        Me.Panel255.BackColor = System.Drawing.Color.Transparent
        Me.Panel255.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel255.Controls.Add(Me.chkIs23April)
        Me.Panel255.Location = New System.Drawing.Point(621, 103)
        Me.Panel255.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel255.Name = "Panel255"
        Me.Panel255.Size = New System.Drawing.Size(43, 32)
        Me.Panel255.TabIndex = 109
        Me.Panel255.TabStop = True
        '
        'Panel177
        '
        Me.Panel177.BackColor = System.Drawing.Color.Transparent
        Me.Panel177.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel177.Controls.Add(Me.chkIs21Aug)
        Me.Panel177.Location = New System.Drawing.Point(787, 311)
        Me.Panel177.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel177.Name = "Panel177"
        Me.Panel177.Size = New System.Drawing.Size(45, 39)
        Me.Panel177.TabIndex = 81
        Me.Panel177.TabStop = True
        '
        'chkIs21Aug
        '
        Me.chkIs21Aug.AutoSize = True
        Me.chkIs21Aug.Enabled = False
        Me.chkIs21Aug.Location = New System.Drawing.Point(13, 11)
        Me.chkIs21Aug.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs21Aug.Name = "chkIs21Aug"
        Me.chkIs21Aug.Size = New System.Drawing.Size(18, 17)
        Me.chkIs21Aug.TabIndex = 483
        Me.chkIs21Aug.TabStop = False
        Me.chkIs21Aug.UseVisualStyleBackColor = True
        '
        'Panel234
        '
        Me.Panel234.BackColor = System.Drawing.Color.Transparent
        Me.Panel234.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel234.Controls.Add(Me.chkIs24Sep)
        Me.Panel234.Location = New System.Drawing.Point(829, 134)
        Me.Panel234.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel234.Name = "Panel234"
        Me.Panel234.Size = New System.Drawing.Size(43, 32)
        Me.Panel234.TabIndex = 130
        Me.Panel234.TabStop = True
        '
        'Panel245
        '
        Me.Panel245.BackColor = System.Drawing.Color.Transparent
        Me.Panel245.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel245.Controls.Add(Me.DtpL24_Dob)
        Me.Panel245.Location = New System.Drawing.Point(344, 134)
        Me.Panel245.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel245.Name = "Panel245"
        Me.Panel245.Size = New System.Drawing.Size(94, 32)
        Me.Panel245.TabIndex = 120
        Me.Panel245.TabStop = True
        '
        'Panel253
        '
        Me.Panel253.BackColor = System.Drawing.Color.Transparent
        Me.Panel253.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel253.Controls.Add(Me.chkIs23July)
        Me.Panel253.Location = New System.Drawing.Point(747, 103)
    End Sub

End Class
