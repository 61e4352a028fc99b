Partial Class IrsForm1095Buc
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()


        Panel253.Margin = New System.Windows.Forms.Padding(4)
        Panel253.Name = "Panel253"
        Panel253.Size = New System.Drawing.Size(43, 32)
        Panel253.TabIndex = 112
        Panel253.TabStop = True
        '
        'Panel256
        '
        Panel256.BackColor = System.Drawing.Color.Transparent
        Panel256.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel256.Controls.Add(Me.chkIs23Mar)
        Panel256.Location = New System.Drawing.Point(580, 103)
        Panel256.Margin = New System.Windows.Forms.Padding(4)
        Panel256.Name = "Panel256"
        Panel256.Size = New System.Drawing.Size(43, 32)
        Panel256.TabIndex = 108
        Panel256.TabStop = True
        '
        'Panel179
        '
        Panel179.BackColor = System.Drawing.Color.Transparent
        Panel179.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel179.Controls.Add(Me.chkIs21July)
        Panel179.Location = New System.Drawing.Point(743, 311)
        Panel179.Margin = New System.Windows.Forms.Padding(4)
        Panel179.Name = "Panel179"
        Panel179.Size = New System.Drawing.Size(45, 39)
        Panel179.TabIndex = 80
        Panel179.TabStop = True
        '
        'chkIs21July
        '
        chkIs21July.AutoSize = True
        chkIs21July.Enabled = False
        chkIs21July.Location = New System.Drawing.Point(13, 11)
        chkIs21July.Margin = New System.Windows.Forms.Padding(4)
        chkIs21July.Name = "chkIs21July"
        chkIs21July.Size = New System.Drawing.Size(18, 17)
        chkIs21July.TabIndex = 483
        chkIs21July.TabStop = False
        chkIs21July.UseVisualStyleBackColor = True
        '
        'Panel184
        '
        Panel184.BackColor = System.Drawing.Color.Transparent
        Panel184.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel184.Controls.Add(Me.chkIs21June)
        Panel184.Location = New System.Drawing.Point(700, 311)
        Panel184.Margin = New System.Windows.Forms.Padding(4)
        Panel184.Name = "Panel184"
        Panel184.Size = New System.Drawing.Size(45, 39)
        Panel184.TabIndex = 79
        Panel184.TabStop = True
        '
        'chkIs21June
        '
        chkIs21June.AutoSize = True
        chkIs21June.Enabled = False
        chkIs21June.Location = New System.Drawing.Point(13, 11)
        chkIs21June.Margin = New System.Windows.Forms.Padding(4)
        chkIs21June.Name = "chkIs21June"
        chkIs21June.Size = New System.Drawing.Size(18, 17)
        chkIs21June.TabIndex = 483
        chkIs21June.TabStop = False
        chkIs21June.UseVisualStyleBackColor = True
        '
        'Panel244
        '
        Panel244.BackColor = System.Drawing.Color.Transparent
        Panel244.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel244.Controls.Add(Me.chkIs24AllMonths)
        Panel244.Location = New System.Drawing.Point(436, 134)
        Panel244.Margin = New System.Windows.Forms.Padding(4)
        Panel244.Name = "Panel244"
        Panel244.Size = New System.Drawing.Size(61, 32)
        Panel244.TabIndex = 121
        Panel244.TabStop = True
        '
        'Panel180
        '
        Panel180.BackColor = System.Drawing.Color.Transparent
        Panel180.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel180.Controls.Add(Me.chkIs21May)
        Panel180.Location = New System.Drawing.Point(657, 311)
        Panel180.Margin = New System.Windows.Forms.Padding(4)
        Panel180.Name = "Panel180"
        Panel180.Size = New System.Drawing.Size(45, 39)
        Panel180.TabIndex = 78
        Panel180.TabStop = True
        '
        'chkIs21May
        '
        chkIs21May.AutoSize = True
        chkIs21May.Enabled = False
        chkIs21May.Location = New System.Drawing.Point(13, 11)
        chkIs21May.Margin = New System.Windows.Forms.Padding(4)
        chkIs21May.Name = "chkIs21May"
        chkIs21May.Size = New System.Drawing.Size(18, 17)
        chkIs21May.TabIndex = 483
        chkIs21May.TabStop = False
        chkIs21May.UseVisualStyleBackColor = True
        '
        'chkIs24June
        '
        chkIs24June.AutoSize = True
        chkIs24June.Enabled = False
        chkIs24June.Location = New System.Drawing.Point(13, 6)
        chkIs24June.Margin = New System.Windows.Forms.Padding(4)
        chkIs24June.Name = "chkIs24June"
        chkIs24June.Size = New System.Drawing.Size(18, 17)
        chkIs24June.TabIndex = 483
        chkIs24June.TabStop = False
        chkIs24June.UseVisualStyleBackColor = True
        '
        'Panel181
        '
        Panel181.BackColor = System.Drawing.Color.Transparent
        Panel181.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel181.Controls.Add(Me.chkIs21April)
        Panel181.Location = New System.Drawing.Point(613, 311)
        Panel181.Margin = New System.Windows.Forms.Padding(4)
        Panel181.Name = "Panel181"
        Panel181.Size = New System.Drawing.Size(45, 39)
        Panel181.TabIndex = 77
        Panel181.TabStop = True
        '
        'chkIs21April
        '
        chkIs21April.AutoSize = True
        chkIs21April.Enabled = False
        chkIs21April.Location = New System.Drawing.Point(12, 11)
        chkIs21April.Margin = New System.Windows.Forms.Padding(4)
        chkIs21April.Name = "chkIs21April"
        chkIs21April.Size = New System.Drawing.Size(18, 17)
        chkIs21April.TabIndex = 483
        chkIs21April.TabStop = False
        chkIs21April.UseVisualStyleBackColor = True
        '
        'Panel187
        '
        Panel187.BackColor = System.Drawing.Color.Transparent
        Panel187.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel187.Controls.Add(Me.DtpL21_Dob)
        Panel187.Location = New System.Drawing.Point(335, 311)
        Panel187.Margin = New System.Windows.Forms.Padding(4)
        Panel187.Name = "Panel187"
        Panel187.Size = New System.Drawing.Size(94, 39)
        Panel187.TabIndex = 72
        Panel187.TabStop = True
        '
        'DtpL21_Dob
        '
        DtpL21_Dob.AcceptsReturn = True
        DtpL21_Dob.BackColor = System.Drawing.Color.White
        DtpL21_Dob.BorderStyle = System.Windows.Forms.BorderStyle.None
        DtpL21_Dob.Cursor = System.Windows.Forms.Cursors.IBeam
        DtpL21_Dob.Font = New System.Drawing.Font("Courier New", 8.0!)
        DtpL21_Dob.ForeColor = System.Drawing.SystemColors.WindowText
        DtpL21_Dob.Location = New System.Drawing.Point(3, 17)
        DtpL21_Dob.Margin = New System.Windows.Forms.Padding(4)
        DtpL21_Dob.MaxLength = 10
        DtpL21_Dob.Name = "DtpL21_Dob"
        DtpL21_Dob.ReadOnly = True
        DtpL21_Dob.RightToLeft = System.Windows.Forms.RightToLeft.No
        DtpL21_Dob.Size = New System.Drawing.Size(85, 16)
        DtpL21_Dob.TabIndex = 30
        DtpL21_Dob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel242
        '
        Panel242.BackColor = System.Drawing.Color.Transparent
        Panel242.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel242.Controls.Add(Me.chkIs24June)
        Panel242.Location = New System.Drawing.Point(705, 134)
        Panel242.Margin = New System.Windows.Forms.Padding(4)
        Panel242.Name = "Panel242"
        Panel242.Size = New System.Drawing.Size(43, 32)
        Panel242.TabIndex = 127
        Panel242.TabStop = True
        '
        'Panel182
        '
        Panel182.BackColor = System.Drawing.Color.Transparent
        Panel182.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel182.Controls.Add(Me.chkIs21Mar)
        Panel182.Location = New System.Drawing.Point(571, 311)
        Panel182.Margin = New System.Windows.Forms.Padding(4)
        Panel182.Name = "Panel182"
        Panel182.Size = New System.Drawing.Size(45, 39)
        Panel182.TabIndex = 76
        Panel182.TabStop = True
        '
        'chkIs21Mar
        '
        chkIs21Mar.AutoSize = True
        chkIs21Mar.Enabled = False
        chkIs21Mar.Location = New System.Drawing.Point(13, 11)
        chkIs21Mar.Margin = New System.Windows.Forms.Padding(4)
        chkIs21Mar.Name = "chkIs21Mar"
        chkIs21Mar.Size = New System.Drawing.Size(18, 17)
        chkIs21Mar.TabIndex = 483
        chkIs21Mar.TabStop = False
        chkIs21Mar.UseVisualStyleBackColor = True
        '
        'Panel257
        '
        Panel257.BackColor = System.Drawing.Color.Transparent
        Panel257.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel257.Controls.Add(Me.chkIs23Feb)
        Panel257.Location = New System.Drawing.Point(537, 103)
        Panel257.Margin = New System.Windows.Forms.Padding(4)
        Panel257.Name = "Panel257"
        Panel257.Size = New System.Drawing.Size(43, 32)
        Panel257.TabIndex = 107
        Panel257.TabStop = True
        '
        'Panel183
        '
        Panel183.BackColor = System.Drawing.Color.Transparent
        Panel183.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel183.Controls.Add(Me.chkIs21Feb)
        Panel183.Location = New System.Drawing.Point(527, 311)
        Panel183.Margin = New System.Windows.Forms.Padding(4)
        Panel183.Name = "Panel183"
        Panel183.Size = New System.Drawing.Size(45, 39)
        Panel183.TabIndex = 75
        Panel183.TabStop = True
        '
        'chkIs21Feb
        '
        chkIs21Feb.AutoSize = True
        chkIs21Feb.Enabled = False
        chkIs21Feb.Location = New System.Drawing.Point(13, 11)
        chkIs21Feb.Margin = New System.Windows.Forms.Padding(4)
        chkIs21Feb.Name = "chkIs21Feb"
        chkIs21Feb.Size = New System.Drawing.Size(18, 17)
        chkIs21Feb.TabIndex = 483
        chkIs21Feb.TabStop = False
        chkIs21Feb.UseVisualStyleBackColor = True
        '
        'Panel186
        '
        Panel186.BackColor = System.Drawing.Color.Transparent
        Panel186.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel186.Controls.Add(Me.chkIs21AllMonths)
        Panel186.Location = New System.Drawing.Point(427, 311)
        Panel186.Margin = New System.Windows.Forms.Padding(4)
        Panel186.Name = "Panel186"
        Panel186.Size = New System.Drawing.Size(59, 39)
        Panel186.TabIndex = 73
        Panel186.TabStop = True
        '
        'chkIs21AllMonths
        '
        chkIs21AllMonths.AutoSize = True
        chkIs21AllMonths.Enabled = False
        chkIs21AllMonths.Location = New System.Drawing.Point(21, 11)
        chkIs21AllMonths.Margin = New System.Windows.Forms.Padding(4)
        chkIs21AllMonths.Name = "chkIs21AllMonths"
        chkIs21AllMonths.Size = New System.Drawing.Size(18, 17)
        chkIs21AllMonths.TabIndex = 482
        chkIs21AllMonths.TabStop = False
        chkIs21AllMonths.UseVisualStyleBackColor = True
        '
        'chkIs24Feb
        '
        chkIs24Feb.AutoSize = True
        chkIs24Feb.Enabled = False
        chkIs24Feb.Location = New System.Drawing.Point(13, 6)
        chkIs24Feb.Margin = New System.Windows.Forms.Padding(4)
        chkIs24Feb.Name = "chkIs24Feb"
        chkIs24Feb.Size = New System.Drawing.Size(18, 17)
        chkIs24Feb.TabIndex = 483
        chkIs24Feb.TabStop = False
        chkIs24Feb.UseVisualStyleBackColor = True
        '
        'Panel185
        '
        Panel185.BackColor = System.Drawing.Color.Transparent
        Panel185.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel185.Controls.Add(Me.chkIs21Jan)
        Panel185.Location = New System.Drawing.Point(484, 311)
        Panel185.Margin = New System.Windows.Forms.Padding(4)
        Panel185.Name = "Panel185"
        Panel185.Size = New System.Drawing.Size(45, 39)
        Panel185.TabIndex = 74
        Panel185.TabStop = True
        '
        'chkIs21Jan
        '
        chkIs21Jan.AutoSize = True
        chkIs21Jan.Enabled = False
        chkIs21Jan.Location = New System.Drawing.Point(13, 11)
        chkIs21Jan.Margin = New System.Windows.Forms.Padding(4)
        chkIs21Jan.Name = "chkIs21Jan"
        chkIs21Jan.Size = New System.Drawing.Size(18, 17)
        chkIs21Jan.TabIndex = 483
        chkIs21Jan.TabStop = False
        chkIs21Jan.UseVisualStyleBackColor = True
        '
        'Panel246
        '
        Panel246.BackColor = System.Drawing.Color.Transparent
        Panel246.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel246.Controls.Add(Me.txtL24_TIN)
        Panel246.Location = New System.Drawing.Point(252, 134)
        Panel246.Margin = New System.Windows.Forms.Padding(4)
        Panel246.Name = "Panel246"
        Panel246.Size = New System.Drawing.Size(94, 32)
        Panel246.TabIndex = 119
        Panel246.TabStop = True
        '
        'Panel188
        '
        Panel188.BackColor = System.Drawing.Color.Transparent
        Panel188.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel188.Controls.Add(Me.txtL21_TIN)
        Panel188.Location = New System.Drawing.Point(243, 311)
        Panel188.Margin = New System.Windows.Forms.Padding(4)
        Panel188.Name = "Panel188"
        Panel188.Size = New System.Drawing.Size(94, 39)
        Panel188.TabIndex = 71
        Panel188.TabStop = True
        '
        'txtL21_TIN
        '
        txtL21_TIN.AcceptsReturn = True
        txtL21_TIN.BackColor = System.Drawing.Color.White
        txtL21_TIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtL21_TIN.Cursor = System.Windows.Forms.Cursors.IBeam
        txtL21_TIN.Font = New System.Drawing.Font("Courier New", 8.0!)
        txtL21_TIN.ForeColor = System.Drawing.SystemColors.WindowText
        txtL21_TIN.Location = New System.Drawing.Point(1, 17)
        txtL21_TIN.Margin = New System.Windows.Forms.Padding(4)
        txtL21_TIN.MaxLength = 11
        txtL21_TIN.Name = "txtL21_TIN"
        txtL21_TIN.ReadOnly = True
        txtL21_TIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtL21_TIN.Size = New System.Drawing.Size(88, 16)
        txtL21_TIN.TabIndex = 29
        txtL21_TIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel243
        '
        Panel243.BackColor = System.Drawing.Color.Transparent
        Panel243.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel243.Controls.Add(Me.chkIs24Jan)
        Panel243.Location = New System.Drawing.Point(495, 134)
        Panel243.Margin = New System.Windows.Forms.Padding(4)
        Panel243.Name = "Panel243"
        Panel243.Size = New System.Drawing.Size(43, 32)
        Panel243.TabIndex = 122
        Panel243.TabStop = True
        '
        'chkIs24Mar
        '
        chkIs24Mar.AutoSize = True
        chkIs24Mar.Enabled = False
        chkIs24Mar.Location = New System.Drawing.Point(13, 6)
        chkIs24Mar.Margin = New System.Windows.Forms.Padding(4)
        chkIs24Mar.Name = "chkIs24Mar"
        chkIs24Mar.Size = New System.Drawing.Size(18, 17)
        chkIs24Mar.TabIndex = 483
        chkIs24Mar.TabStop = False
        chkIs24Mar.UseVisualStyleBackColor = True
        '
        'Panel240
        '
        Panel240.BackColor = System.Drawing.Color.Transparent
        Panel240.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel240.Controls.Add(Me.chkIs24Mar)
        Panel240.Location = New System.Drawing.Point(580, 134)
        Panel240.Margin = New System.Windows.Forms.Padding(4)
        Panel240.Name = "Panel240"
        Panel240.Size = New System.Drawing.Size(43, 32)
        Panel240.TabIndex = 124
        Panel240.TabStop = True
        '
        'Panel247
        '
        Panel247.BackColor = System.Drawing.Color.Transparent
        Panel247.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel247.Controls.Add(Me.txtL24_Name)
        Panel247.Controls.Add(Me.Label74)
        Panel247.Location = New System.Drawing.Point(7, 134)
        Panel247.Margin = New System.Windows.Forms.Padding(4)
        Panel247.Name = "Panel247"
        Panel247.Size = New System.Drawing.Size(246, 32)
        Panel247.TabIndex = 118
        Panel247.TabStop = True
        '
        'chkIs24April
        '
        chkIs24April.AutoSize = True
        chkIs24April.Enabled = False
        chkIs24April.Location = New System.Drawing.Point(13, 6)
        chkIs24April.Margin = New System.Windows.Forms.Padding(4)
        chkIs24April.Name = "chkIs24April"
        chkIs24April.Size = New System.Drawing.Size(18, 17)
        chkIs24April.TabIndex = 483
        chkIs24April.TabStop = False
        chkIs24April.UseVisualStyleBackColor = True
        '
        'Panel239
        '
        Panel239.BackColor = System.Drawing.Color.Transparent
        Panel239.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel239.Controls.Add(Me.chkIs24April)
        Panel239.Location = New System.Drawing.Point(621, 134)
        Panel239.Margin = New System.Windows.Forms.Padding(4)
        Panel239.Name = "Panel239"
        Panel239.Size = New System.Drawing.Size(43, 32)
        Panel239.TabIndex = 125
        Panel239.TabStop = True
        '
        'Panel248
        '
        Panel248.BackColor = System.Drawing.Color.Transparent
        Panel248.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel248.Controls.Add(Me.chkIs23Nov)
        Panel248.Location = New System.Drawing.Point(913, 103)
        Panel248.Margin = New System.Windows.Forms.Padding(4)
        Panel248.Name = "Panel248"
        Panel248.Size = New System.Drawing.Size(43, 32)
        Panel248.TabIndex = 116
        Panel248.TabStop = True
        '
        'Panel241
        '
        Panel241.BackColor = System.Drawing.Color.Transparent
        Panel241.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel241.Controls.Add(Me.chkIs24Feb)
        Panel241.Location = New System.Drawing.Point(537, 134)
        Panel241.Margin = New System.Windows.Forms.Padding(4)
        Panel241.Name = "Panel241"
        Panel241.Size = New System.Drawing.Size(43, 32)
        Panel241.TabIndex = 123
        Panel241.TabStop = True
        '
        'Panel249
        '
        Panel249.BackColor = System.Drawing.Color.Transparent
        Panel249.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel249.Controls.Add(Me.chkIs23Oct)
        Panel249.Location = New System.Drawing.Point(872, 103)
        Panel249.Margin = New System.Windows.Forms.Padding(4)
        Panel249.Name = "Panel249"
        Panel249.Size = New System.Drawing.Size(43, 32)
        Panel249.TabIndex = 115
        Panel249.TabStop = True
        '
        'Panel146
        '
        Panel146.BackColor = System.Drawing.Color.Transparent
        Panel146.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel146.Controls.Add(Me.chkIs19Dec)
        Panel146.Location = New System.Drawing.Point(959, 235)
        Panel146.Margin = New System.Windows.Forms.Padding(4)
        Panel146.Name = "Panel146"
        Panel146.Size = New System.Drawing.Size(45, 39)
        Panel146.TabIndex = 53
        Panel146.TabStop = True
        '
        'chkIs19Dec
        '
        chkIs19Dec.AutoSize = True
        chkIs19Dec.Enabled = False
        chkIs19Dec.Location = New System.Drawing.Point(13, 11)
        chkIs19Dec.Margin = New System.Windows.Forms.Padding(4)
        chkIs19Dec.Name = "chkIs19Dec"
        chkIs19Dec.Size = New System.Drawing.Size(18, 17)
        chkIs19Dec.TabIndex = 483
        chkIs19Dec.TabStop = False
        chkIs19Dec.UseVisualStyleBackColor = True
        '
        'Panel268
        '
        Panel268.BackColor = System.Drawing.Color.Transparent
        Panel268.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel268.Controls.Add(Me.Label84)
        Panel268.Location = New System.Drawing.Point(580, 75)
        Panel268.Margin = New System.Windows.Forms.Padding(4)
        Panel268.Name = "Panel268"
        Panel268.Size = New System.Drawing.Size(43, 29)
        Panel268.TabIndex = 1908
        Panel268.TabStop = True
        '
        'Label84
        '
        Label84.AutoSize = True
        Label84.BackColor = System.Drawing.Color.Transparent
        Label84.Cursor = System.Windows.Forms.Cursors.Default
        Label84.Font = New System.Drawing.Font("Arial", 8.0!)
        Label84.ForeColor = System.Drawing.SystemColors.WindowText
        Label84.Location = New System.Drawing.Point(5, 5)
        Label84.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label84.Name = "Label84"
        Label84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label84.Size = New System.Drawing.Size(31, 16)
        Label84.TabIndex = 475
        Label84.Text = "Mar"
        '
        'Panel271
        '
        Panel271.BackColor = System.Drawing.Color.Transparent
        Panel271.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel271.Controls.Add(Me.Label87)
        Panel271.Location = New System.Drawing.Point(495, 32)
        Panel271.Margin = New System.Windows.Forms.Padding(4)
        Panel271.Name = "Panel271"
        Panel271.Size = New System.Drawing.Size(503, 44)
        Panel271.TabIndex = 1905
        Panel271.TabStop = True
        '
        'Label87
        '
        Label87.AutoSize = True
        Label87.BackColor = System.Drawing.Color.Transparent
        Label87.Cursor = System.Windows.Forms.Cursors.Default
        Label87.Font = New System.Drawing.Font("Arial", 8.0!)
        Label87.ForeColor = System.Drawing.SystemColors.WindowText
        Label87.Location = New System.Drawing.Point(167, 11)
        Label87.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label87.Name = "Label87"
        Label87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label87.Size = New System.Drawing.Size(157, 16)
        Label87.TabIndex = 400
        Label87.Text = "(e) Months of Coverage"
        '
        'Label86
        '
        Label86.AutoSize = True
        Label86.BackColor = System.Drawing.Color.Transparent
        Label86.Cursor = System.Windows.Forms.Cursors.Default
        Label86.Font = New System.Drawing.Font("Arial", 8.0!)
        Label86.ForeColor = System.Drawing.SystemColors.WindowText
        Label86.Location = New System.Drawing.Point(5, 5)
        Label86.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label86.Name = "Label86"
        Label86.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label86.Size = New System.Drawing.Size(29, 16)
        Label86.TabIndex = 475
        Label86.Text = "Jan"
        '
        'Panel267
        '
        Panel267.BackColor = System.Drawing.Color.Transparent
        Panel267.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel267.Controls.Add(Me.Label83)
        Panel267.Location = New System.Drawing.Point(621, 75)
        Panel267.Margin = New System.Windows.Forms.Padding(4)
        Panel267.Name = "Panel267"
        Panel267.Size = New System.Drawing.Size(43, 29)
        Panel267.TabIndex = 1909
        Panel267.TabStop = True
        '
        'Label83
        '
        Label83.AutoSize = True
        Label83.BackColor = System.Drawing.Color.Transparent
        Label83.Cursor = System.Windows.Forms.Cursors.Default
        Label83.Font = New System.Drawing.Font("Arial", 8.0!)
        Label83.ForeColor = System.Drawing.SystemColors.WindowText
        Label83.Location = New System.Drawing.Point(5, 5)
        Label83.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label83.Name = "Label83"
        Label83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label83.Size = New System.Drawing.Size(29, 16)
        Label83.TabIndex = 475
        Label83.Text = "Apr"
        '
        'Panel270
        '
        Panel270.BackColor = System.Drawing.Color.Transparent
        Panel270.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel270.Controls.Add(Me.Label86)
        Panel270.Location = New System.Drawing.Point(495, 75)
        Panel270.Margin = New System.Windows.Forms.Padding(4)
        Panel270.Name = "Panel270"
        Panel270.Size = New System.Drawing.Size(43, 29)
        Panel270.TabIndex = 1906
        Panel270.TabStop = True
        '
        'Label85
        '
        Label85.AutoSize = True
        Label85.BackColor = System.Drawing.Color.Transparent
        Label85.Cursor = System.Windows.Forms.Cursors.Default
        Label85.Font = New System.Drawing.Font("Arial", 8.0!)
        Label85.ForeColor = System.Drawing.SystemColors.WindowText
        Label85.Location = New System.Drawing.Point(5, 5)
        Label85.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label85.Name = "Label85"
        Label85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label85.Size = New System.Drawing.Size(32, 16)
        Label85.TabIndex = 475
        Label85.Text = "Feb"
        '
        'Panel269
        '
        Panel269.BackColor = System.Drawing.Color.Transparent
        Panel269.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel269.Controls.Add(Me.Label85)
        Panel269.Location = New System.Drawing.Point(537, 75)
        Panel269.Margin = New System.Windows.Forms.Padding(4)
        Panel269.Name = "Panel269"
        Panel269.Size = New System.Drawing.Size(43, 29)
        Panel269.TabIndex = 1907
        Panel269.TabStop = True
        '
        'Panel272
        '
        Panel272.BackColor = System.Drawing.Color.Transparent
        Panel272.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel272.Controls.Add(Me.chkIs23Jan)
        Panel272.Location = New System.Drawing.Point(495, 103)
        Panel272.Margin = New System.Windows.Forms.Padding(4)
        Panel272.Name = "Panel272"
        Panel272.Size = New System.Drawing.Size(43, 32)
        Panel272.TabIndex = 106
        Panel272.TabStop = True
        '
        'chkIs23Jan
        '
        chkIs23Jan.AutoSize = True
        chkIs23Jan.Enabled = False
        chkIs23Jan.Location = New System.Drawing.Point(13, 6)
        chkIs23Jan.Margin = New System.Windows.Forms.Padding(4)
        chkIs23Jan.Name = "chkIs23Jan"
        chkIs23Jan.Size = New System.Drawing.Size(18, 17)
        chkIs23Jan.TabIndex = 483
        chkIs23Jan.TabStop = False
        chkIs23Jan.UseVisualStyleBackColor = True
        '
        'Panel45
        '
        Panel45.BackColor = System.Drawing.Color.Transparent
        Panel45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel45.Controls.Add(Me.txtL18_TIN)
        Panel45.Location = New System.Drawing.Point(243, 197)
        Panel45.Margin = New System.Windows.Forms.Padding(4)
        Panel45.Name = "Panel45"
        Panel45.Size = New System.Drawing.Size(94, 39)
        Panel45.TabIndex = 24
        Panel45.TabStop = True
        '
        'txtL18_TIN
        '
        txtL18_TIN.AcceptsReturn = True
        txtL18_TIN.BackColor = System.Drawing.Color.White
        txtL18_TIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtL18_TIN.Cursor = System.Windows.Forms.Cursors.IBeam
        txtL18_TIN.Font = New System.Drawing.Font("Courier New", 8.0!)
        txtL18_TIN.ForeColor = System.Drawing.SystemColors.WindowText
        txtL18_TIN.Location = New System.Drawing.Point(1, 17)
        txtL18_TIN.Margin = New System.Windows.Forms.Padding(4)
        txtL18_TIN.MaxLength = 11
        txtL18_TIN.Name = "txtL18_TIN"
        txtL18_TIN.ReadOnly = True
        txtL18_TIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtL18_TIN.Size = New System.Drawing.Size(88, 16)
        txtL18_TIN.TabIndex = 20
        txtL18_TIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel43
        '
        Panel43.BackColor = System.Drawing.Color.Transparent
        Panel43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel43.Controls.Add(Me.chkIs18AllMonths)
        Panel43.Location = New System.Drawing.Point(427, 197)
        Panel43.Margin = New System.Windows.Forms.Padding(4)
        Panel43.Name = "Panel43"
        Panel43.Size = New System.Drawing.Size(59, 39)
        Panel43.TabIndex = 26
        Panel43.TabStop = True
        '
        'chkIs18AllMonths
        '
        chkIs18AllMonths.AutoSize = True
        chkIs18AllMonths.Enabled = False
        chkIs18AllMonths.Location = New System.Drawing.Point(21, 11)
        chkIs18AllMonths.Margin = New System.Windows.Forms.Padding(4)
        chkIs18AllMonths.Name = "chkIs18AllMonths"
        chkIs18AllMonths.Size = New System.Drawing.Size(18, 17)
        chkIs18AllMonths.TabIndex = 482
        chkIs18AllMonths.TabStop = False
        chkIs18AllMonths.UseVisualStyleBackColor = True
        '
        'Panel44
        '
        Panel44.BackColor = System.Drawing.Color.Transparent
        Panel44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel44.Controls.Add(Me.DtpL18_Dob)
        Panel44.Location = New System.Drawing.Point(335, 197)
        Panel44.Margin = New System.Windows.Forms.Padding(4)
        Panel44.Name = "Panel44"
        Panel44.Size = New System.Drawing.Size(94, 39)
        Panel44.TabIndex = 25
        Panel44.TabStop = True
        '
        'DtpL18_Dob
        '
        DtpL18_Dob.AcceptsReturn = True
        DtpL18_Dob.BackColor = System.Drawing.Color.White
        DtpL18_Dob.BorderStyle = System.Windows.Forms.BorderStyle.None
        DtpL18_Dob.Cursor = System.Windows.Forms.Cursors.IBeam
        DtpL18_Dob.Font = New System.Drawing.Font("Courier New", 8.0!)
        DtpL18_Dob.ForeColor = System.Drawing.SystemColors.WindowText
        DtpL18_Dob.Location = New System.Drawing.Point(3, 17)
        DtpL18_Dob.Margin = New System.Windows.Forms.Padding(4)
        DtpL18_Dob.MaxLength = 10
        DtpL18_Dob.Name = "DtpL18_Dob"
        DtpL18_Dob.ReadOnly = True
        DtpL18_Dob.RightToLeft = System.Windows.Forms.RightToLeft.No
        DtpL18_Dob.Size = New System.Drawing.Size(85, 16)
        DtpL18_Dob.TabIndex = 21
        DtpL18_Dob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label82
        '
        Label82.AutoSize = True
        Label82.BackColor = System.Drawing.Color.Transparent
        Label82.Cursor = System.Windows.Forms.Cursors.Default
        Label82.Font = New System.Drawing.Font("Arial", 8.0!)
        Label82.ForeColor = System.Drawing.SystemColors.WindowText
        Label82.Location = New System.Drawing.Point(5, 5)
        Label82.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label82.Name = "Label82"
        Label82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label82.Size = New System.Drawing.Size(33, 16)
        Label82.TabIndex = 475
        Label82.Text = "May"
        '
        'Panel42
        '
        Panel42.BackColor = System.Drawing.Color.Transparent
        Panel42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel42.Controls.Add(Me.chkIs18Jan)
        Panel42.Location = New System.Drawing.Point(484, 197)
        Panel42.Margin = New System.Windows.Forms.Padding(4)
        Panel42.Name = "Panel42"
        Panel42.Size = New System.Drawing.Size(45, 39)
        Panel42.TabIndex = 27
        Panel42.TabStop = True
        '
        'chkIs18Jan
        '
        chkIs18Jan.AutoSize = True
        chkIs18Jan.Enabled = False
        chkIs18Jan.Location = New System.Drawing.Point(13, 11)
        chkIs18Jan.Margin = New System.Windows.Forms.Padding(4)
        chkIs18Jan.Name = "chkIs18Jan"
        chkIs18Jan.Size = New System.Drawing.Size(18, 17)
        chkIs18Jan.TabIndex = 483
        chkIs18Jan.TabStop = False
        chkIs18Jan.UseVisualStyleBackColor = True
        '
        'Panel41
        '
        Panel41.BackColor = System.Drawing.Color.Transparent
        Panel41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel41.Controls.Add(Me.chkIs18June)
        Panel41.Location = New System.Drawing.Point(700, 197)
        Panel41.Margin = New System.Windows.Forms.Padding(4)
        Panel41.Name = "Panel41"
        Panel41.Size = New System.Drawing.Size(45, 39)
        Panel41.TabIndex = 32
        Panel41.TabStop = True
        '
        'chkIs18June
        '
        chkIs18June.AutoSize = True
        chkIs18June.Enabled = False
        chkIs18June.Location = New System.Drawing.Point(13, 11)
        chkIs18June.Margin = New System.Windows.Forms.Padding(4)
        chkIs18June.Name = "chkIs18June"
        chkIs18June.Size = New System.Drawing.Size(18, 17)
        chkIs18June.TabIndex = 483
        chkIs18June.TabStop = False
        chkIs18June.UseVisualStyleBackColor = True
        '
        'lblInstruction
        '
        lblInstruction.BackColor = System.Drawing.Color.Transparent
        lblInstruction.Cursor = System.Windows.Forms.Cursors.Hand
        lblInstruction.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblInstruction.ForeColor = System.Drawing.Color.Blue
        lblInstruction.Location = New System.Drawing.Point(7, 572)
        lblInstruction.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        lblInstruction.Name = "lblInstruction"
        lblInstruction.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblInstruction.Size = New System.Drawing.Size(267, 25)
        lblInstruction.TabIndex = 1861
        lblInstruction.Text = "Official 1095-B IRS Instructions"
        '
        'txtL23_Name
        '
        txtL23_Name.BackColor = System.Drawing.Color.White
        txtL23_Name.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtL23_Name.Cursor = System.Windows.Forms.Cursors.IBeam
        txtL23_Name.Font = New System.Drawing.Font("Courier New", 8.0!)
        txtL23_Name.ForeColor = System.Drawing.SystemColors.WindowText
        txtL23_Name.Location = New System.Drawing.Point(23, 6)
        txtL23_Name.Margin = New System.Windows.Forms.Padding(4)
        txtL23_Name.MaxLength = 47
        txtL23_Name.Name = "txtL23_Name"
        txtL23_Name.ReadOnly = True
        txtL23_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtL23_Name.Size = New System.Drawing.Size(219, 16)
        txtL23_Name.TabIndex = 34
        '
        'Label91
        '
        Label91.BackColor = System.Drawing.Color.Transparent
        Label91.Cursor = System.Windows.Forms.Cursors.Default
        Label91.Font = New System.Drawing.Font("Arial", 8.0!)
        Label91.ForeColor = System.Drawing.SystemColors.WindowText
        Label91.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Label91.Location = New System.Drawing.Point(3, 5)
        Label91.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label91.Name = "Label91"
        Label91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label91.Size = New System.Drawing.Size(229, 43)
        Label91.TabIndex = 400
        Label91.Text = "(a) Name of covered individual(s)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "First name, middle initial, last name"
        Label91.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtL23_TIN
        '
        txtL23_TIN.AcceptsReturn = True
        txtL23_TIN.BackColor = System.Drawing.Color.White
        txtL23_TIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtL23_TIN.Cursor = System.Windows.Forms.Cursors.IBeam
        txtL23_TIN.Font = New System.Drawing.Font("Courier New", 8.0!)
        txtL23_TIN.ForeColor = System.Drawing.SystemColors.WindowText
        txtL23_TIN.Location = New System.Drawing.Point(1, 6)
        txtL23_TIN.Margin = New System.Windows.Forms.Padding(4)
        txtL23_TIN.MaxLength = 11
        txtL23_TIN.Name = "txtL23_TIN"
        txtL23_TIN.ReadOnly = True
        txtL23_TIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtL23_TIN.Size = New System.Drawing.Size(88, 16)
        txtL23_TIN.TabIndex = 35
        txtL23_TIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label90
        '
        Label90.BackColor = System.Drawing.Color.Transparent
        Label90.Cursor = System.Windows.Forms.Cursors.Default
        Label90.Font = New System.Drawing.Font("Arial", 8.0!)
        Label90.ForeColor = System.Drawing.SystemColors.WindowText
        Label90.Location = New System.Drawing.Point(5, 5)
        Label90.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label90.Name = "Label90"
        Label90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label90.Size = New System.Drawing.Size(80, 37)
        Label90.TabIndex = 400
        Label90.Text = "(b) SSN or other TIN"
        Label90.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel266
        '
        Panel266.BackColor = System.Drawing.Color.Transparent
        Panel266.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel266.Controls.Add(Me.Label82)
        Panel266.Location = New System.Drawing.Point(664, 75)
        Panel266.Margin = New System.Windows.Forms.Padding(4)
        Panel266.Name = "Panel266"
        Panel266.Size = New System.Drawing.Size(43, 29)
        Panel266.TabIndex = 1910
        Panel266.TabStop = True
        '
        'DtpL23_Dob
        '
        DtpL23_Dob.AcceptsReturn = True
        DtpL23_Dob.BackColor = System.Drawing.Color.White
        DtpL23_Dob.BorderStyle = System.Windows.Forms.BorderStyle.None
        DtpL23_Dob.Cursor = System.Windows.Forms.Cursors.IBeam
        DtpL23_Dob.Font = New System.Drawing.Font("Courier New", 8.0!)
        DtpL23_Dob.ForeColor = System.Drawing.SystemColors.WindowText
        DtpL23_Dob.Location = New System.Drawing.Point(3, 6)
        DtpL23_Dob.Margin = New System.Windows.Forms.Padding(4)
        DtpL23_Dob.MaxLength = 10
        DtpL23_Dob.Name = "DtpL23_Dob"
        DtpL23_Dob.ReadOnly = True
        DtpL23_Dob.RightToLeft = System.Windows.Forms.RightToLeft.No
        DtpL23_Dob.Size = New System.Drawing.Size(87, 16)
        DtpL23_Dob.TabIndex = 36
        DtpL23_Dob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel273
        '
        Panel273.BackColor = System.Drawing.Color.Transparent
        Panel273.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel273.Controls.Add(Me.chkIs23AllMonths)
        Panel273.Location = New System.Drawing.Point(436, 103)
        Panel273.Margin = New System.Windows.Forms.Padding(4)
        Panel273.Name = "Panel273"
        Panel273.Size = New System.Drawing.Size(61, 32)
        Panel273.TabIndex = 105
        Panel273.TabStop = True
        '
        'chkIs23AllMonths
        '
        chkIs23AllMonths.AutoSize = True
        chkIs23AllMonths.Enabled = False
        chkIs23AllMonths.Location = New System.Drawing.Point(21, 6)
        chkIs23AllMonths.Margin = New System.Windows.Forms.Padding(4)
        chkIs23AllMonths.Name = "chkIs23AllMonths"
        chkIs23AllMonths.Size = New System.Drawing.Size(18, 17)
        chkIs23AllMonths.TabIndex = 482
        chkIs23AllMonths.TabStop = False
        chkIs23AllMonths.UseVisualStyleBackColor = True
        '
        'Label89
        '
        Label89.BackColor = System.Drawing.Color.Transparent
        Label89.Cursor = System.Windows.Forms.Cursors.Default
        Label89.Font = New System.Drawing.Font("Arial", 8.0!)
        Label89.ForeColor = System.Drawing.SystemColors.WindowText
        Label89.Location = New System.Drawing.Point(1, 5)
        Label89.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label89.Name = "Label89"
        Label89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label89.Size = New System.Drawing.Size(88, 62)
        Label89.TabIndex = 400
        Label89.Text = "(c) DOB (If SSN or other TIN is not available)"
        Label89.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel275
        '
        Panel275.BackColor = System.Drawing.Color.Transparent
        Panel275.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel275.Controls.Add(Me.Label89)
        Panel275.Location = New System.Drawing.Point(344, 32)
        Panel275.Margin = New System.Windows.Forms.Padding(4)
        Panel275.Name = "Panel275"
        Panel275.Size = New System.Drawing.Size(94, 71)
        Panel275.TabIndex = 1897
        '
        'Panel278
        '
        Panel278.BackColor = System.Drawing.Color.Transparent
        Panel278.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel278.Controls.Add(Me.txtL23_TIN)
        Panel278.Location = New System.Drawing.Point(252, 103)
        Panel278.Margin = New System.Windows.Forms.Padding(4)
        Panel278.Name = "Panel278"
        Panel278.Size = New System.Drawing.Size(94, 32)
        Panel278.TabIndex = 103
        Panel278.TabStop = True
        '
        'Label88
        '
        Label88.BackColor = System.Drawing.Color.Transparent
        Label88.Cursor = System.Windows.Forms.Cursors.Default
        Label88.Font = New System.Drawing.Font("Arial", 8.0!)
        Label88.ForeColor = System.Drawing.SystemColors.WindowText
        Label88.Location = New System.Drawing.Point(1, 5)
        Label88.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label88.Name = "Label88"
        Label88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label88.Size = New System.Drawing.Size(56, 62)
        Label88.TabIndex = 400
        Label88.Text = "(d) Covered all 12 months"
        Label88.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel274
        '
        Panel274.BackColor = System.Drawing.Color.Transparent
        Panel274.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel274.Controls.Add(Me.Label88)
        Panel274.Location = New System.Drawing.Point(436, 32)
        Panel274.Margin = New System.Windows.Forms.Padding(4)
        Panel274.Name = "Panel274"
        Panel274.Size = New System.Drawing.Size(61, 71)
        Panel274.TabIndex = 1898
        Panel274.TabStop = True
        '
        'Panel279
        '
        Panel279.BackColor = System.Drawing.Color.Transparent
        Panel279.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel279.Controls.Add(Me.Label91)
        Panel279.Location = New System.Drawing.Point(7, 32)
        Panel279.Margin = New System.Windows.Forms.Padding(4)
        Panel279.Name = "Panel279"
        Panel279.Size = New System.Drawing.Size(246, 71)
        Panel279.TabIndex = 1893
        '
        'Panel280
        '
        Panel280.BackColor = System.Drawing.Color.Transparent
        Panel280.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel280.Controls.Add(Me.txtL23_Name)
        Panel280.Controls.Add(Me.Label92)
        Panel280.Location = New System.Drawing.Point(7, 103)
        Panel280.Margin = New System.Windows.Forms.Padding(4)
        Panel280.Name = "Panel280"
        Panel280.Size = New System.Drawing.Size(246, 32)
        Panel280.TabIndex = 102
        Panel280.TabStop = True
        '
        'Label92
        '
        Label92.AutoSize = True
        Label92.BackColor = System.Drawing.Color.Transparent
        Label92.Cursor = System.Windows.Forms.Cursors.Default
        Label92.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label92.ForeColor = System.Drawing.SystemColors.WindowText
        Label92.Location = New System.Drawing.Point(0, 5)
        Label92.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label92.Name = "Label92"
        Label92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label92.Size = New System.Drawing.Size(23, 16)
        Label92.TabIndex = 476
        Label92.Text = "29"
        '
        'Panel276
        '
        Panel276.BackColor = System.Drawing.Color.Transparent
        Panel276.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel276.Controls.Add(Me.DtpL23_Dob)
        Panel276.Location = New System.Drawing.Point(344, 103)
        Panel276.Margin = New System.Windows.Forms.Padding(4)
        Panel276.Name = "Panel276"
        Panel276.Size = New System.Drawing.Size(94, 32)
        Panel276.TabIndex = 104
        Panel276.TabStop = True
        '
        'Panel277
        '
        Panel277.BackColor = System.Drawing.Color.Transparent
        Panel277.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel277.Controls.Add(Me.Label90)
        Panel277.Location = New System.Drawing.Point(252, 32)
        Panel277.Margin = New System.Windows.Forms.Padding(4)
        Panel277.Name = "Panel277"
        Panel277.Size = New System.Drawing.Size(94, 71)
        Panel277.TabIndex = 1895
        '
        'Label81
        '
        Label81.AutoSize = True
        Label81.BackColor = System.Drawing.Color.Transparent
        Label81.Cursor = System.Windows.Forms.Cursors.Default
        Label81.Font = New System.Drawing.Font("Arial", 8.0!)
        Label81.ForeColor = System.Drawing.SystemColors.WindowText
        Label81.Location = New System.Drawing.Point(5, 5)
        Label81.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label81.Name = "Label81"
        Label81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label81.Size = New System.Drawing.Size(29, 16)
        Label81.TabIndex = 475
        Label81.Text = "Jun"
        '
        'Panel258
        '
        Panel258.BackColor = System.Drawing.Color.Transparent
        Panel258.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel258.Controls.Add(Me.chkIs23June)
        Panel258.Location = New System.Drawing.Point(705, 103)
        Panel258.Margin = New System.Windows.Forms.Padding(4)
        Panel258.Name = "Panel258"
        Panel258.Size = New System.Drawing.Size(43, 32)
        Panel258.TabIndex = 111
        Panel258.TabStop = True
        '
        'chkIs23June
        '
        chkIs23June.AutoSize = True
        chkIs23June.Enabled = False
        chkIs23June.Location = New System.Drawing.Point(13, 6)
        chkIs23June.Margin = New System.Windows.Forms.Padding(4)
        chkIs23June.Name = "chkIs23June"
        chkIs23June.Size = New System.Drawing.Size(18, 17)
        chkIs23June.TabIndex = 483
        chkIs23June.TabStop = False
        chkIs23June.UseVisualStyleBackColor = True
        '
        'Panel149
        '
        Panel149.BackColor = System.Drawing.Color.Transparent
        Panel149.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel149.Controls.Add(Me.chkIs19April)
        Panel149.Location = New System.Drawing.Point(613, 235)
        Panel149.Margin = New System.Windows.Forms.Padding(4)
        Panel149.Name = "Panel149"
        Panel149.Size = New System.Drawing.Size(45, 39)
        Panel149.TabIndex = 45
        Panel149.TabStop = True
        '
        'chkIs19April
        '
        chkIs19April.AutoSize = True
        chkIs19April.Enabled = False
        chkIs19April.Location = New System.Drawing.Point(12, 11)
        chkIs19April.Margin = New System.Windows.Forms.Padding(4)
        chkIs19April.Name = "chkIs19April"
        chkIs19April.Size = New System.Drawing.Size(18, 17)
        chkIs19April.TabIndex = 483
        chkIs19April.TabStop = False
        chkIs19April.UseVisualStyleBackColor = True
        '
        'Panel260
        '
        Panel260.BackColor = System.Drawing.Color.Transparent
        Panel260.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel260.Controls.Add(Me.Label76)
        Panel260.Location = New System.Drawing.Point(913, 75)
        Panel260.Margin = New System.Windows.Forms.Padding(4)
        Panel260.Name = "Panel260"
        Panel260.Size = New System.Drawing.Size(43, 29)
        Panel260.TabIndex = 1916
        Panel260.TabStop = True
        '
        'Label76
        '
        Label76.AutoSize = True
        Label76.BackColor = System.Drawing.Color.Transparent
        Label76.Cursor = System.Windows.Forms.Cursors.Default
        Label76.Font = New System.Drawing.Font("Arial", 8.0!)
        Label76.ForeColor = System.Drawing.SystemColors.WindowText
        Label76.Location = New System.Drawing.Point(5, 5)
        Label76.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label76.Name = "Label76"
        Label76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label76.Size = New System.Drawing.Size(31, 16)
        Label76.TabIndex = 475
        Label76.Text = "Nov"
        '
        'Label75
        '
        Label75.AutoSize = True
        Label75.BackColor = System.Drawing.Color.Transparent
        Label75.Cursor = System.Windows.Forms.Cursors.Default
        Label75.Font = New System.Drawing.Font("Arial", 8.0!)
        Label75.ForeColor = System.Drawing.SystemColors.WindowText
        Label75.Location = New System.Drawing.Point(5, 5)
        Label75.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label75.Name = "Label75"
        Label75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label75.Size = New System.Drawing.Size(32, 16)
        Label75.TabIndex = 475
        Label75.Text = "Dec"
        '
        'Panel147
        '
        Panel147.BackColor = System.Drawing.Color.Transparent
        Panel147.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel147.Controls.Add(Me.chkIs19July)
        Panel147.Location = New System.Drawing.Point(743, 235)
        Panel147.Margin = New System.Windows.Forms.Padding(4)
        Panel147.Name = "Panel147"
        Panel147.Size = New System.Drawing.Size(45, 39)
        Panel147.TabIndex = 48
        Panel147.TabStop = True
        '
        'chkIs19July
        '
        chkIs19July.AutoSize = True
        chkIs19July.Enabled = False
        chkIs19July.Location = New System.Drawing.Point(13, 11)
        chkIs19July.Margin = New System.Windows.Forms.Padding(4)
        chkIs19July.Name = "chkIs19July"
        chkIs19July.Size = New System.Drawing.Size(18, 17)
        chkIs19July.TabIndex = 483
        chkIs19July.TabStop = False
        chkIs19July.UseVisualStyleBackColor = True
        '
        'Panel148
        '
        Panel148.BackColor = System.Drawing.Color.Transparent
        Panel148.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel148.Controls.Add(Me.chkIs19May)
        Panel148.Location = New System.Drawing.Point(657, 235)
        Panel148.Margin = New System.Windows.Forms.Padding(4)
        Panel148.Name = "Panel148"
        Panel148.Size = New System.Drawing.Size(45, 39)
        Panel148.TabIndex = 46
        Panel148.TabStop = True
        '
        'chkIs19May
        '
        chkIs19May.AutoSize = True
        chkIs19May.Enabled = False
        chkIs19May.Location = New System.Drawing.Point(13, 11)
        chkIs19May.Margin = New System.Windows.Forms.Padding(4)
        chkIs19May.Name = "chkIs19May"
        chkIs19May.Size = New System.Drawing.Size(18, 17)
        chkIs19May.TabIndex = 483
        chkIs19May.TabStop = False
        chkIs19May.UseVisualStyleBackColor = True
        '
        'Panel150
        '
        Panel150.BackColor = System.Drawing.Color.Transparent
        Panel150.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel150.Controls.Add(Me.chkIs19Mar)
        Panel150.Location = New System.Drawing.Point(571, 235)
        Panel150.Margin = New System.Windows.Forms.Padding(4)
        Panel150.Name = "Panel150"
        Panel150.Size = New System.Drawing.Size(45, 39)
        Panel150.TabIndex = 44
        Panel150.TabStop = True
        '
        'chkIs19Mar
        '
        chkIs19Mar.AutoSize = True
        chkIs19Mar.Enabled = False
        chkIs19Mar.Location = New System.Drawing.Point(13, 11)
        chkIs19Mar.Margin = New System.Windows.Forms.Padding(4)
        chkIs19Mar.Name = "chkIs19Mar"
        chkIs19Mar.Size = New System.Drawing.Size(18, 17)
        chkIs19Mar.TabIndex = 483
        chkIs19Mar.TabStop = False
        chkIs19Mar.UseVisualStyleBackColor = True
        '
        'Panel152
        '
        Panel152.BackColor = System.Drawing.Color.Transparent
        Panel152.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel152.Controls.Add(Me.chkIs19June)
        Panel152.Location = New System.Drawing.Point(700, 235)
        Panel152.Margin = New System.Windows.Forms.Padding(4)
        Panel152.Name = "Panel152"
        Panel152.Size = New System.Drawing.Size(45, 39)
        Panel152.TabIndex = 47
        Panel152.TabStop = True
        '
        'chkIs19June
        '
        chkIs19June.AutoSize = True
        chkIs19June.Enabled = False
        chkIs19June.Location = New System.Drawing.Point(13, 11)
        chkIs19June.Margin = New System.Windows.Forms.Padding(4)
        chkIs19June.Name = "chkIs19June"
        chkIs19June.Size = New System.Drawing.Size(18, 17)
        chkIs19June.TabIndex = 483
        chkIs19June.TabStop = False
        chkIs19June.UseVisualStyleBackColor = True
        '
        'Panel153
        '
        Panel153.BackColor = System.Drawing.Color.Transparent
        Panel153.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel153.Controls.Add(Me.chkIs19Jan)
        Panel153.Location = New System.Drawing.Point(484, 235)
        Panel153.Margin = New System.Windows.Forms.Padding(4)
        Panel153.Name = "Panel153"
        Panel153.Size = New System.Drawing.Size(45, 39)
        Panel153.TabIndex = 43
        Panel153.TabStop = True
        '
        'chkIs19Jan
        '
        chkIs19Jan.AutoSize = True
        chkIs19Jan.Enabled = False
        chkIs19Jan.Location = New System.Drawing.Point(13, 11)
        chkIs19Jan.Margin = New System.Windows.Forms.Padding(4)
        chkIs19Jan.Name = "chkIs19Jan"
        chkIs19Jan.Size = New System.Drawing.Size(18, 17)
        chkIs19Jan.TabIndex = 483
        chkIs19Jan.TabStop = False
        chkIs19Jan.UseVisualStyleBackColor = True
        '
        'Panel155
        '
        Panel155.BackColor = System.Drawing.Color.Transparent
        Panel155.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel155.Controls.Add(Me.DtpL19_Dob)
        Panel155.Location = New System.Drawing.Point(335, 235)
        Panel155.Margin = New System.Windows.Forms.Padding(4)
        Panel155.Name = "Panel155"
        Panel155.Size = New System.Drawing.Size(94, 39)
        Panel155.TabIndex = 41
        Panel155.TabStop = True
        '
        'DtpL19_Dob
        '
        DtpL19_Dob.AcceptsReturn = True
        DtpL19_Dob.BackColor = System.Drawing.Color.White
        DtpL19_Dob.BorderStyle = System.Windows.Forms.BorderStyle.None
        DtpL19_Dob.Cursor = System.Windows.Forms.Cursors.IBeam
        DtpL19_Dob.Font = New System.Drawing.Font("Courier New", 8.0!)
        DtpL19_Dob.ForeColor = System.Drawing.SystemColors.WindowText
        DtpL19_Dob.Location = New System.Drawing.Point(3, 17)
        DtpL19_Dob.Margin = New System.Windows.Forms.Padding(4)
        DtpL19_Dob.MaxLength = 10
        DtpL19_Dob.Name = "DtpL19_Dob"
        DtpL19_Dob.ReadOnly = True
        DtpL19_Dob.RightToLeft = System.Windows.Forms.RightToLeft.No
        DtpL19_Dob.Size = New System.Drawing.Size(85, 16)
        DtpL19_Dob.TabIndex = 24
        DtpL19_Dob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel156
        '
        Panel156.BackColor = System.Drawing.Color.Transparent
        Panel156.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel156.Controls.Add(Me.txtL19_TIN)
        Panel156.Location = New System.Drawing.Point(243, 235)
        Panel156.Margin = New System.Windows.Forms.Padding(4)
        Panel156.Name = "Panel156"
        Panel156.Size = New System.Drawing.Size(94, 39)
        Panel156.TabIndex = 40
        Panel156.TabStop = True
        '
        'txtL19_TIN
        '
        txtL19_TIN.AcceptsReturn = True
        txtL19_TIN.BackColor = System.Drawing.Color.White
        txtL19_TIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtL19_TIN.Cursor = System.Windows.Forms.Cursors.IBeam
        txtL19_TIN.Font = New System.Drawing.Font("Courier New", 8.0!)
        txtL19_TIN.ForeColor = System.Drawing.SystemColors.WindowText
        txtL19_TIN.Location = New System.Drawing.Point(1, 17)
        txtL19_TIN.Margin = New System.Windows.Forms.Padding(4)
        txtL19_TIN.MaxLength = 11
        txtL19_TIN.Name = "txtL19_TIN"
        txtL19_TIN.ReadOnly = True
        txtL19_TIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtL19_TIN.Size = New System.Drawing.Size(88, 16)
        txtL19_TIN.TabIndex = 23
        txtL19_TIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel151
        '
        Panel151.BackColor = System.Drawing.Color.Transparent
        Panel151.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel151.Controls.Add(Me.chkIs19Feb)
        Panel151.Location = New System.Drawing.Point(527, 235)
        Panel151.Margin = New System.Windows.Forms.Padding(4)
        Panel151.Name = "Panel151"
        Panel151.Size = New System.Drawing.Size(45, 39)
        Panel151.TabIndex = 43
        Panel151.TabStop = True
        '
        'chkIs19Feb
        '
        chkIs19Feb.AutoSize = True
        chkIs19Feb.Enabled = False
        chkIs19Feb.Location = New System.Drawing.Point(13, 11)
        chkIs19Feb.Margin = New System.Windows.Forms.Padding(4)
        chkIs19Feb.Name = "chkIs19Feb"
        chkIs19Feb.Size = New System.Drawing.Size(18, 17)
        chkIs19Feb.TabIndex = 483
        chkIs19Feb.TabStop = False
        chkIs19Feb.UseVisualStyleBackColor = True
        '
        'Panel157
        '
        Panel157.BackColor = System.Drawing.Color.Transparent
        Panel157.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel157.Controls.Add(Me.txtL19_Name)
        Panel157.Controls.Add(Me.Label67)
        Panel157.Location = New System.Drawing.Point(5, 235)
        Panel157.Margin = New System.Windows.Forms.Padding(4)
        Panel157.Name = "Panel157"
        Panel157.Size = New System.Drawing.Size(238, 39)
        Panel157.TabIndex = 39
        Panel157.TabStop = True
        '
        'txtL19_Name
        '
        txtL19_Name.BackColor = System.Drawing.Color.White
        txtL19_Name.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtL19_Name.Cursor = System.Windows.Forms.Cursors.IBeam
        txtL19_Name.Font = New System.Drawing.Font("Courier New", 8.0!)
        txtL19_Name.ForeColor = System.Drawing.SystemColors.WindowText
        txtL19_Name.Location = New System.Drawing.Point(3, 17)
        txtL19_Name.Margin = New System.Windows.Forms.Padding(4)
        txtL19_Name.MaxLength = 47
        txtL19_Name.Name = "txtL19_Name"
        txtL19_Name.ReadOnly = True
        txtL19_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtL19_Name.Size = New System.Drawing.Size(231, 16)
        txtL19_Name.TabIndex = 22
        '
        'Label67
        '
        Label67.BackColor = System.Drawing.Color.Transparent
        Label67.Cursor = System.Windows.Forms.Cursors.Default
        Label67.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label67.ForeColor = System.Drawing.SystemColors.WindowText
        Label67.Location = New System.Drawing.Point(0, 0)
        Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label67.Name = "Label67"
        Label67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label67.Size = New System.Drawing.Size(27, 17)
        Label67.TabIndex = 476
        Label67.Text = "25"
        '
        'Panel259
        '
        Panel259.BackColor = System.Drawing.Color.Transparent
        Panel259.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel259.Controls.Add(Me.Label75)
        Panel259.Location = New System.Drawing.Point(955, 75)
        Panel259.Margin = New System.Windows.Forms.Padding(4)
        Panel259.Name = "Panel259"
        Panel259.Size = New System.Drawing.Size(43, 29)
        Panel259.TabIndex = 1917
        Panel259.TabStop = True
        '
        'Panel154
        '
        Panel154.BackColor = System.Drawing.Color.Transparent
        Panel154.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel154.Controls.Add(Me.chkIs19AllMonths)
        Panel154.Location = New System.Drawing.Point(427, 235)
        Panel154.Margin = New System.Windows.Forms.Padding(4)
        Panel154.Name = "Panel154"
        Panel154.Size = New System.Drawing.Size(59, 39)
        Panel154.TabIndex = 42
        Panel154.TabStop = True
        '
        'chkIs19AllMonths
        '
        chkIs19AllMonths.AutoSize = True
        chkIs19AllMonths.Enabled = False
        chkIs19AllMonths.Location = New System.Drawing.Point(21, 11)
        chkIs19AllMonths.Margin = New System.Windows.Forms.Padding(4)
        chkIs19AllMonths.Name = "chkIs19AllMonths"
        chkIs19AllMonths.Size = New System.Drawing.Size(18, 17)
        chkIs19AllMonths.TabIndex = 482
        chkIs19AllMonths.TabStop = False
        chkIs19AllMonths.UseVisualStyleBackColor = True
        '
        'Panel26
        '
        Panel26.BackColor = System.Drawing.Color.Transparent

    End Sub

End Class
