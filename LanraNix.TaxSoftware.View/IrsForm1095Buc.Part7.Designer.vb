Partial Class IrsForm1095Buc
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
    Me.Panel222.BackColor = System.Drawing.Color.Transparent
    Me.Panel222.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel222.Controls.Add(Me.chkIs25May)
    Me.Panel222.Location = New System.Drawing.Point(664, 165)
    Me.Panel222.Margin = New System.Windows.Forms.Padding(4)
    Me.Panel222.Name = "Panel222"
    Me.Panel222.Size = New System.Drawing.Size(43, 32)
    Me.Panel222.TabIndex = 142
    Me.Panel222.TabStop = True
    '
    'chkIs25May
    '
    Me.chkIs25May.AutoSize = True
    Me.chkIs25May.Enabled = False
    Me.chkIs25May.Location = New System.Drawing.Point(13, 6)
    Me.chkIs25May.Margin = New System.Windows.Forms.Padding(4)
    Me.chkIs25May.Name = "chkIs25May"
    Me.chkIs25May.Size = New System.Drawing.Size(18, 17)
    Me.chkIs25May.TabIndex = 483
    Me.chkIs25May.TabStop = False
    Me.chkIs25May.UseVisualStyleBackColor = True
    '
    'Panel133
    '
    Me.Panel133.BackColor = System.Drawing.Color.Transparent
    Me.Panel133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel133.Controls.Add(Me.Label53)
    Me.Panel133.Location = New System.Drawing.Point(527, 130)
    Me.Panel133.Margin = New System.Windows.Forms.Padding(4)
    Me.Panel133.Name = "Panel133"
    Me.Panel133.Size = New System.Drawing.Size(45, 29)
    Me.Panel133.TabIndex = 1794
    Me.Panel133.TabStop = True
    '
    'Label53
    '
    Me.Label53.AutoSize = True
    Me.Label53.BackColor = System.Drawing.Color.Transparent
    Me.Label53.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label53.Font = New System.Drawing.Font("Arial", 8.0!)
    Me.Label53.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Label53.Location = New System.Drawing.Point(5, 5)
    Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label53.Name = "Label53"
    Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label53.Size = New System.Drawing.Size(32, 16)
    Me.Label53.TabIndex = 475
    Me.Label53.Text = "Feb"
    '
    'Panel226
    '
    Me.Panel226.BackColor = System.Drawing.Color.Transparent
    Me.Panel226.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel226.Controls.Add(Me.chkIs25June)
    Me.Panel226.Location = New System.Drawing.Point(705, 165)
    Me.Panel226.Margin = New System.Windows.Forms.Padding(4)
    Me.Panel226.Name = "Panel226"
    Me.Panel226.Size = New System.Drawing.Size(43, 32)
    Me.Panel226.TabIndex = 143
    Me.Panel226.TabStop = True
    '
    'chkIs25June
    '
    Me.chkIs25June.AutoSize = True
    Me.chkIs25June.Enabled = False
    Me.chkIs25June.Location = New System.Drawing.Point(13, 6)
    Me.chkIs25June.Margin = New System.Windows.Forms.Padding(4)
    Me.chkIs25June.Name = "chkIs25June"
    Me.chkIs25June.Size = New System.Drawing.Size(18, 17)
    Me.chkIs25June.TabIndex = 483
    Me.chkIs25June.TabStop = False
    Me.chkIs25June.UseVisualStyleBackColor = True
    '
    'Panel227
    '
    Me.Panel227.BackColor = System.Drawing.Color.Transparent
    Me.Panel227.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel227.Controls.Add(Me.chkIs25Jan)
    Me.Panel227.Location = New System.Drawing.Point(495, 165)
    Me.Panel227.Margin = New System.Windows.Forms.Padding(4)
    Me.Panel227.Name = "Panel227"
    Me.Panel227.Size = New System.Drawing.Size(43, 32)
    Me.Panel227.TabIndex = 138
    Me.Panel227.TabStop = True
    '
    'chkIs25Jan
    '
    Me.chkIs25Jan.AutoSize = True
    Me.chkIs25Jan.Enabled = False
    Me.chkIs25Jan.Location = New System.Drawing.Point(13, 6)
    Me.chkIs25Jan.Margin = New System.Windows.Forms.Padding(4)
    Me.chkIs25Jan.Name = "chkIs25Jan"
    Me.chkIs25Jan.Size = New System.Drawing.Size(18, 17)
    Me.chkIs25Jan.TabIndex = 483
    Me.chkIs25Jan.TabStop = False
    Me.chkIs25Jan.UseVisualStyleBackColor = True
    '
    'Panel138
    '
    Me.Panel138.BackColor = System.Drawing.Color.Transparent
    Me.Panel138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel138.Controls.Add(Me.Label59)
    Me.Panel138.Location = New System.Drawing.Point(700, 130)
    Me.Panel138.Margin = New System.Windows.Forms.Padding(4)
    Me.Panel138.Name = "Panel138"
    Me.Panel138.Size = New System.Drawing.Size(45, 29)
    Me.Panel138.TabIndex = 1798
    Me.Panel138.TabStop = True
    '
    'Label59
    '
    Me.Label59.AutoSize = True
    Me.Label59.BackColor = System.Drawing.Color.Transparent
    Me.Label59.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label59.Font = New System.Drawing.Font("Arial", 8.0!)
    Me.Label59.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Label59.Location = New System.Drawing.Point(6, 5)
    Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label59.Name = "Label59"
    Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label59.Size = New System.Drawing.Size(29, 16)
    Me.Label59.TabIndex = 475
    Me.Label59.Text = "Jun"
    '
    'txtL25_TIN
    '
    Me.txtL25_TIN.AcceptsReturn = True
    Me.txtL25_TIN.BackColor = System.Drawing.Color.White
    Me.txtL25_TIN.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.txtL25_TIN.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtL25_TIN.Font = New System.Drawing.Font("Courier New", 8.0!)
    Me.txtL25_TIN.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtL25_TIN.Location = New System.Drawing.Point(1, 6)
    Me.txtL25_TIN.Margin = New System.Windows.Forms.Padding(4)
    Me.txtL25_TIN.MaxLength = 11
    Me.txtL25_TIN.Name = "txtL25_TIN"
    Me.txtL25_TIN.ReadOnly = True
    Me.txtL25_TIN.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtL25_TIN.Size = New System.Drawing.Size(88, 16)
    Me.txtL25_TIN.TabIndex = 41
    Me.txtL25_TIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Label71
    '
    Me.Label71.AutoSize = True
    Me.Label71.BackColor = System.Drawing.Color.Transparent
    Me.Label71.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label71.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label71.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Label71.Location = New System.Drawing.Point(0, 5)
    Me.Label71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label71.Name = "Label71"
    Me.Label71.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label71.Size = New System.Drawing.Size(23, 16)
    Me.Label71.TabIndex = 476
    Me.Label71.Text = "31"
    '
    'Panel228
    '
    Me.Panel228.BackColor = System.Drawing.Color.Transparent
    Me.Panel228.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel228.Controls.Add(Me.chkIs25AllMonths)
    Me.Panel228.Location = New System.Drawing.Point(436, 165)
    Me.Panel228.Margin = New System.Windows.Forms.Padding(4)
    Me.Panel228.Name = "Panel228"
    Me.Panel228.Size = New System.Drawing.Size(61, 32)
    Me.Panel228.TabIndex = 137
    Me.Panel228.TabStop = True
    '
    'chkIs25AllMonths
    '
    Me.chkIs25AllMonths.AutoSize = True
    Me.chkIs25AllMonths.Enabled = False
    Me.chkIs25AllMonths.Location = New System.Drawing.Point(21, 6)
    Me.chkIs25AllMonths.Margin = New System.Windows.Forms.Padding(4)
    Me.chkIs25AllMonths.Name = "chkIs25AllMonths"
    Me.chkIs25AllMonths.Size = New System.Drawing.Size(18, 17)
    Me.chkIs25AllMonths.TabIndex = 482
    Me.chkIs25AllMonths.TabStop = False
    Me.chkIs25AllMonths.UseVisualStyleBackColor = True
    '
    'Panel19
    '
    Me.Panel19.BackColor = System.Drawing.Color.Transparent
    Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel19.Controls.Add(Me.chkIs17Feb)
    Me.Panel19.Location = New System.Drawing.Point(527, 159)
    Me.Panel19.Margin = New System.Windows.Forms.Padding(4)
    Me.Panel19.Name = "Panel19"
    Me.Panel19.Size = New System.Drawing.Size(45, 39)
    Me.Panel19.TabIndex = 12
    Me.Panel19.TabStop = True
    '
    'chkIs17Feb
    '
    Me.chkIs17Feb.AutoSize = True
    Me.chkIs17Feb.Enabled = False
    Me.chkIs17Feb.Location = New System.Drawing.Point(13, 11)
    Me.chkIs17Feb.Margin = New System.Windows.Forms.Padding(4)
    Me.chkIs17Feb.Name = "chkIs17Feb"
    Me.chkIs17Feb.Size = New System.Drawing.Size(18, 17)
    Me.chkIs17Feb.TabIndex = 483
    Me.chkIs17Feb.TabStop = False
    Me.chkIs17Feb.UseVisualStyleBackColor = True
    '
    'Panel9
    '
    Me.Panel9.BackColor = System.Drawing.Color.Transparent
    Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel9.Controls.Add(Me.chkIs17June)
    Me.Panel9.Location = New System.Drawing.Point(700, 159)
    Me.Panel9.Margin = New System.Windows.Forms.Padding(4)
    Me.Panel9.Name = "Panel9"
    Me.Panel9.Size = New System.Drawing.Size(45, 39)
    Me.Panel9.TabIndex = 16
    Me.Panel9.TabStop = True
    '
    'chkIs17June
    '
    Me.chkIs17June.AutoSize = True
    Me.chkIs17June.Enabled = False
    Me.chkIs17June.Location = New System.Drawing.Point(13, 11)
    Me.chkIs17June.Margin = New System.Windows.Forms.Padding(4)
    Me.chkIs17June.Name = "chkIs17June"
    Me.chkIs17June.Size = New System.Drawing.Size(18, 17)
    Me.chkIs17June.TabIndex = 483
    Me.chkIs17June.TabStop = False
    Me.chkIs17June.UseVisualStyleBackColor = True
    '
    'Panel140
    '
    Me.Panel140.BackColor = System.Drawing.Color.Transparent
    Me.Panel140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel140.Controls.Add(Me.Label61)
    Me.Panel140.Location = New System.Drawing.Point(959, 130)
    Me.Panel140.Margin = New System.Windows.Forms.Padding(4)
    Me.Panel140.Name = "Panel140"
    Me.Panel140.Size = New System.Drawing.Size(45, 29)
    Me.Panel140.TabIndex = 1804
    Me.Panel140.TabStop = True
    '
    'Label61
    '
    Me.Label61.AutoSize = True
    Me.Label61.BackColor = System.Drawing.Color.Transparent
    Me.Label61.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label61.Font = New System.Drawing.Font("Arial", 8.0!)
    Me.Label61.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Label61.Location = New System.Drawing.Point(5, 5)
    Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label61.Name = "Label61"
    Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label61.Size = New System.Drawing.Size(32, 16)
    Me.Label61.TabIndex = 475
    Me.Label61.Text = "Dec"
    '
    'Panel142
    '
    Me.Panel142.BackColor = System.Drawing.Color.Transparent
    Me.Panel142.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel142.Controls.Add(Me.Label63)
    Me.Panel142.Location = New System.Drawing.Point(872, 130)
    Me.Panel142.Margin = New System.Windows.Forms.Padding(4)
    Me.Panel142.Name = "Panel142"
    Me.Panel142.Size = New System.Drawing.Size(45, 29)
    Me.Panel142.TabIndex = 1802
    Me.Panel142.TabStop = True
    '
    'Label63
    '
    Me.Label63.AutoSize = True
    Me.Label63.BackColor = System.Drawing.Color.Transparent
    Me.Label63.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label63.Font = New System.Drawing.Font("Arial", 8.0!)
    Me.Label63.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Label63.Location = New System.Drawing.Point(5, 5)
    Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label63.Name = "Label63"
    Me.Label63.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label63.Size = New System.Drawing.Size(29, 16)
    Me.Label63.TabIndex = 475
    Me.Label63.Text = "Oct"
    '
    'Panel143
    '
    Me.Panel143.BackColor = System.Drawing.Color.Transparent
    Me.Panel143.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel143.Controls.Add(Me.Label64)
    Me.Panel143.Location = New System.Drawing.Point(829, 130)
    Me.Panel143.Margin = New System.Windows.Forms.Padding(4)
    Me.Panel143.Name = "Panel143"
    Me.Panel143.Size = New System.Drawing.Size(45, 29)
    Me.Panel143.TabIndex = 1801
    Me.Panel143.TabStop = True
    '
    'Label64
    '
    Me.Label64.AutoSize = True
    Me.Label64.BackColor = System.Drawing.Color.Transparent
    Me.Label64.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label64.Font = New System.Drawing.Font("Arial", 8.0!)
    Me.Label64.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Label64.Location = New System.Drawing.Point(5, 5)
    Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label64.Name = "Label64"
    Me.Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label64.Size = New System.Drawing.Size(32, 16)
    Me.Label64.TabIndex = 475
    Me.Label64.Text = "Sep"
    '
    'Panel136
    '
    Me.Panel136.BackColor = System.Drawing.Color.Transparent
    Me.Panel136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel136.Controls.Add(Me.Label57)
    Me.Panel136.Location = New System.Drawing.Point(787, 130)
    Me.Panel136.Margin = New System.Windows.Forms.Padding(4)
    Me.Panel136.Name = "Panel136"
    Me.Panel136.Size = New System.Drawing.Size(45, 29)
    Me.Panel136.TabIndex = 1800
    Me.Panel136.TabStop = True
    '
    'Label57
    '
    Me.Label57.AutoSize = True
    Me.Label57.BackColor = System.Drawing.Color.Transparent
    Me.Label57.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label57.Font = New System.Drawing.Font("Arial", 8.0!)
    Me.Label57.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Label57.Location = New System.Drawing.Point(5, 5)
    Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label57.Name = "Label57"
    Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label57.Size = New System.Drawing.Size(32, 16)
    Me.Label57.TabIndex = 475
    Me.Label57.Text = "Aug"
    '
    'Panel137
    '
    Me.Panel137.BackColor = System.Drawing.Color.Transparent
    Me.Panel137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel137.Controls.Add(Me.Label58)
    Me.Panel137.Location = New System.Drawing.Point(743, 130)
    Me.Panel137.Margin = New System.Windows.Forms.Padding(4)
    Me.Panel137.Name = "Panel137"
    Me.Panel137.Size = New System.Drawing.Size(45, 29)
    Me.Panel137.TabIndex = 1799
    Me.Panel137.TabStop = True
    '
    'Label58
    '
    Me.Label58.AutoSize = True
    Me.Label58.BackColor = System.Drawing.Color.Transparent
    Me.Label58.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label58.Font = New System.Drawing.Font("Arial", 8.0!)
    Me.Label58.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Label58.Location = New System.Drawing.Point(7, 5)
    Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label58.Name = "Label58"
    Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label58.Size = New System.Drawing.Size(24, 16)
    Me.Label58.TabIndex = 475
    Me.Label58.Text = "Jul"
    '
    'chkIs24Nov
    '
    Me.chkIs24Nov.AutoSize = True
    Me.chkIs24Nov.Enabled = False
    Me.chkIs24Nov.Location = New System.Drawing.Point(13, 6)
    Me.chkIs24Nov.Margin = New System.Windows.Forms.Padding(4)
    Me.chkIs24Nov.Name = "chkIs24Nov"
    Me.chkIs24Nov.Size = New System.Drawing.Size(18, 17)
    Me.chkIs24Nov.TabIndex = 483
    Me.chkIs24Nov.TabStop = False
    Me.chkIs24Nov.UseVisualStyleBackColor = True
    '
    'Panel229
    '
    Me.Panel229.BackColor = System.Drawing.Color.Transparent
    Me.Panel229.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel229.Controls.Add(Me.DtpL25_Dob)
    Me.Panel229.Location = New System.Drawing.Point(344, 165)
    Me.Panel229.Margin = New System.Windows.Forms.Padding(4)
    Me.Panel229.Name = "Panel229"
    Me.Panel229.Size = New System.Drawing.Size(94, 32)
    Me.Panel229.TabIndex = 136
    Me.Panel229.TabStop = True
    '
    'DtpL25_Dob
    '
    Me.DtpL25_Dob.AcceptsReturn = True
    Me.DtpL25_Dob.BackColor = System.Drawing.Color.White
    Me.DtpL25_Dob.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.DtpL25_Dob.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.DtpL25_Dob.Font = New System.Drawing.Font("Courier New", 8.0!)
    Me.DtpL25_Dob.ForeColor = System.Drawing.SystemColors.WindowText
    Me.DtpL25_Dob.Location = New System.Drawing.Point(3, 6)
    Me.DtpL25_Dob.Margin = New System.Windows.Forms.Padding(4)
    Me.DtpL25_Dob.MaxLength = 10
    Me.DtpL25_Dob.Name = "DtpL25_Dob"
    Me.DtpL25_Dob.ReadOnly = True
    Me.DtpL25_Dob.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.DtpL25_Dob.Size = New System.Drawing.Size(87, 16)
    Me.DtpL25_Dob.TabIndex = 42
    Me.DtpL25_Dob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Panel232
    '
    Me.Panel232.BackColor = System.Drawing.Color.Transparent
    Me.Panel232.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel232.Controls.Add(Me.chkIs24Nov)
    Me.Panel232.Location = New System.Drawing.Point(913, 134)
    Me.Panel232.Margin = New System.Windows.Forms.Padding(4)
    Me.Panel232.Name = "Panel232"
    Me.Panel232.Size = New System.Drawing.Size(43, 32)
    Me.Panel232.TabIndex = 132
    Me.Panel232.TabStop = True
    '
    'Panel20
    '
    Me.Panel20.BackColor = System.Drawing.Color.Transparent
    Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel20.Controls.Add(Me.chkIs17Nov)
    Me.Panel20.Location = New System.Drawing.Point(916, 159)
    Me.Panel20.Margin = New System.Windows.Forms.Padding(4)
    Me.Panel20.Name = "Panel20"
    Me.Panel20.Size = New System.Drawing.Size(45, 39)
    Me.Panel20.TabIndex = 21
    Me.Panel20.TabStop = True
    '
    'chkIs17Nov
    '
    Me.chkIs17Nov.AutoSize = True
    Me.chkIs17Nov.Enabled = False
    Me.chkIs17Nov.Location = New System.Drawing.Point(13, 11)
    Me.chkIs17Nov.Margin = New System.Windows.Forms.Padding(4)
    Me.chkIs17Nov.Name = "chkIs17Nov"
    Me.chkIs17Nov.Size = New System.Drawing.Size(18, 17)
    Me.chkIs17Nov.TabIndex = 483
    Me.chkIs17Nov.TabStop = False
    Me.chkIs17Nov.UseVisualStyleBackColor = True
    '
    'Panel21
    '
    Me.Panel21.BackColor = System.Drawing.Color.Transparent
    Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel21.Controls.Add(Me.chkIs17Oct)
    Me.Panel21.Location = New System.Drawing.Point(872, 159)
    Me.Panel21.Margin = New System.Windows.Forms.Padding(4)
    Me.Panel21.Name = "Panel21"
    Me.Panel21.Size = New System.Drawing.Size(45, 39)
    Me.Panel21.TabIndex = 20
    Me.Panel21.TabStop = True
    '
    'chkIs17Oct
    '
    Me.chkIs17Oct.AutoSize = True
    Me.chkIs17Oct.Enabled = False
    Me.chkIs17Oct.Location = New System.Drawing.Point(13, 11)
    Me.chkIs17Oct.Margin = New System.Windows.Forms.Padding(4)
    Me.chkIs17Oct.Name = "chkIs17Oct"
    Me.chkIs17Oct.Size = New System.Drawing.Size(18, 17)
    Me.chkIs17Oct.TabIndex = 483
    Me.chkIs17Oct.TabStop = False
    Me.chkIs17Oct.UseVisualStyleBackColor = True
    '
    'Panel22
    '
    Me.Panel22.BackColor = System.Drawing.Color.Transparent
    Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel22.Controls.Add(Me.chkIs17Sep)
    Me.Panel22.Location = New System.Drawing.Point(829, 159)
    Me.Panel22.Margin = New System.Windows.Forms.Padding(4)
    Me.Panel22.Name = "Panel22"
    Me.Panel22.Size = New System.Drawing.Size(45, 39)
    Me.Panel22.TabIndex = 19
    Me.Panel22.TabStop = True
    '
    'chkIs17Sep
    '
    Me.chkIs17Sep.AutoSize = True
    Me.chkIs17Sep.Enabled = False
    Me.chkIs17Sep.Location = New System.Drawing.Point(13, 11)
    Me.chkIs17Sep.Margin = New System.Windows.Forms.Padding(4)
    Me.chkIs17Sep.Name = "chkIs17Sep"
    Me.chkIs17Sep.Size = New System.Drawing.Size(18, 17)
    Me.chkIs17Sep.TabIndex = 483
    Me.chkIs17Sep.TabStop = False
    Me.chkIs17Sep.UseVisualStyleBackColor = True
    '
    'Panel231
    '
    Me.Panel231.BackColor = System.Drawing.Color.Transparent
    Me.Panel231.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel231.Controls.Add(Me.txtL25_Name)
    Me.Panel231.Controls.Add(Me.Label71)
    Me.Panel231.Location = New System.Drawing.Point(7, 165)
    Me.Panel231.Margin = New System.Windows.Forms.Padding(4)
    Me.Panel231.Name = "Panel231"
    Me.Panel231.Size = New System.Drawing.Size(246, 32)
    Me.Panel231.TabIndex = 134
    Me.Panel231.TabStop = True
    '
    'Panel23
    '
    Me.Panel23.BackColor = System.Drawing.Color.Transparent
    Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel23.Controls.Add(Me.chkIs17Aug)
    Me.Panel23.Location = New System.Drawing.Point(787, 159)
    Me.Panel23.Margin = New System.Windows.Forms.Padding(4)
    Me.Panel23.Name = "Panel23"
    Me.Panel23.Size = New System.Drawing.Size(45, 39)
    Me.Panel23.TabIndex = 18
    Me.Panel23.TabStop = True
    '
    'chkIs17Aug
    '
    Me.chkIs17Aug.AutoSize = True
    Me.chkIs17Aug.Enabled = False
    Me.chkIs17Aug.Location = New System.Drawing.Point(13, 11)
    Me.chkIs17Aug.Margin = New System.Windows.Forms.Padding(4)
    Me.chkIs17Aug.Name = "chkIs17Aug"
    Me.chkIs17Aug.Size = New System.Drawing.Size(18, 17)
    Me.chkIs17Aug.TabIndex = 483
    Me.chkIs17Aug.TabStop = False
    Me.chkIs17Aug.UseVisualStyleBackColor = True
    '
    'Panel24
    '
    Me.Panel24.BackColor = System.Drawing.Color.Transparent
    Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel24.Controls.Add(Me.chkIs17Dec)
    Me.Panel24.Location = New System.Drawing.Point(959, 159)
    Me.Panel24.Margin = New System.Windows.Forms.Padding(4)
    Me.Panel24.Name = "Panel24"
    Me.Panel24.Size = New System.Drawing.Size(45, 39)
    Me.Panel24.TabIndex = 22
    Me.Panel24.TabStop = True
    '
    'chkIs17Dec
    '
    Me.chkIs17Dec.AutoSize = True
    Me.chkIs17Dec.Enabled = False
    Me.chkIs17Dec.Location = New System.Drawing.Point(13, 11)
    Me.chkIs17Dec.Margin = New System.Windows.Forms.Padding(4)
    Me.chkIs17Dec.Name = "chkIs17Dec"
    Me.chkIs17Dec.Size = New System.Drawing.Size(18, 17)
    Me.chkIs17Dec.TabIndex = 483
    Me.chkIs17Dec.TabStop = False
    Me.chkIs17Dec.UseVisualStyleBackColor = True
    '
    'Panel230
    '
    Me.Panel230.BackColor = System.Drawing.Color.Transparent
    Me.Panel230.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel230.Controls.Add(Me.txtL25_TIN)
    Me.Panel230.Location = New System.Drawing.Point(252, 165)
    Me.Panel230.Margin = New System.Windows.Forms.Padding(4)
    Me.Panel230.Name = "Panel230"
    Me.Panel230.Size = New System.Drawing.Size(94, 32)
    Me.Panel230.TabIndex = 135
    Me.Panel230.TabStop = True
    '
    'Panel25
    '
    Me.Panel25.BackColor = System.Drawing.Color.Transparent
    Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel25.Controls.Add(Me.chkIs17July)
    Me.Panel25.Location = New System.Drawing.Point(743, 159)
    Me.Panel25.Margin = New System.Windows.Forms.Padding(4)
    Me.Panel25.Name = "Panel25"
    Me.Panel25.Size = New System.Drawing.Size(45, 39)
    Me.Panel25.TabIndex = 17
    Me.Panel25.TabStop = True
    '
    'chkIs17July
    '
    Me.chkIs17July.AutoSize = True
    Me.chkIs17July.Enabled = False
    Me.chkIs17July.Location = New System.Drawing.Point(13, 11)
    Me.chkIs17July.Margin = New System.Windows.Forms.Padding(4)
    Me.chkIs17July.Name = "chkIs17July"
    Me.chkIs17July.Size = New System.Drawing.Size(18, 17)
    Me.chkIs17July.TabIndex = 483
    Me.chkIs17July.TabStop = False
    Me.chkIs17July.UseVisualStyleBackColor = True
    '
    'Panel7
    '
    Me.Panel7.BackColor = System.Drawing.Color.Transparent
    Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel7.Controls.Add(Me.Label52)
    Me.Panel7.Location = New System.Drawing.Point(484, 87)
    Me.Panel7.Margin = New System.Windows.Forms.Padding(4)
    Me.Panel7.Name = "Panel7"
    Me.Panel7.Size = New System.Drawing.Size(519, 44)
    Me.Panel7.TabIndex = 1792
    Me.Panel7.TabStop = True
    '
    'Label52
    '
    Me.Label52.AutoSize = True
    Me.Label52.BackColor = System.Drawing.Color.Transparent
    Me.Label52.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label52.Font = New System.Drawing.Font("Arial", 8.0!)
    Me.Label52.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Label52.Location = New System.Drawing.Point(167, 12)
    Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label52.Name = "Label52"
    Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label52.Size = New System.Drawing.Size(157, 16)
    Me.Label52.TabIndex = 400
    Me.Label52.Text = "(e) Months of Coverage"
    '
    'TabPage2
    '
    Me.TabPage2.BackColor = System.Drawing.SystemColors.ControlLight
    Me.TabPage2.Controls.Add(Me.Label51)
    Me.TabPage2.Controls.Add(Me.lblL34_Suffix)
    Me.TabPage2.Controls.Add(Me.lblL34_LastName)
    Me.TabPage2.Controls.Add(Me.lblL34_MI)
    Me.TabPage2.Controls.Add(Me.lblL34_FirstName)
    Me.TabPage2.Controls.Add(Me.lblL33_Suffix)
    Me.TabPage2.Controls.Add(Me.lblL33_LastName)
    Me.TabPage2.Controls.Add(Me.lblL33_MI)
    Me.TabPage2.Controls.Add(Me.lblL33_FirstName)
    Me.TabPage2.Controls.Add(Me.lblL32_Suffix)
    Me.TabPage2.Controls.Add(Me.lblL32_LastName)
    Me.TabPage2.Controls.Add(Me.lblL32_MI)
    Me.TabPage2.Controls.Add(Me.lblL32_FirstName)
    Me.TabPage2.Controls.Add(Me.lblL31_Suffix)
    Me.TabPage2.Controls.Add(Me.lblL31_LastName)
    Me.TabPage2.Controls.Add(Me.lblL31_MI)
    Me.TabPage2.Controls.Add(Me.lblL31_FirstName)
    Me.TabPage2.Controls.Add(Me.lblL30_Suffix)
    Me.TabPage2.Controls.Add(Me.lblL30_LastName)
    Me.TabPage2.Controls.Add(Me.lblL30_MI)
    Me.TabPage2.Controls.Add(Me.lblL30_FirstName)
    Me.TabPage2.Controls.Add(Me.lblL29_Suffix)
    Me.TabPage2.Controls.Add(Me.lblL29_LastName)
    Me.TabPage2.Controls.Add(Me.lblL29_MI)
    Me.TabPage2.Controls.Add(Me.lblL29_FirstName)
    Me.TabPage2.Controls.Add(Me.lblL28_Suffix)
    Me.TabPage2.Controls.Add(Me.lblL28_LastName)
    Me.TabPage2.Controls.Add(Me.lblL28_MI)
    Me.TabPage2.Controls.Add(Me.lblL28_FirstName)
    Me.TabPage2.Controls.Add(Me.lblL27_Suffix)
    Me.TabPage2.Controls.Add(Me.lblL27_LastName)
    Me.TabPage2.Controls.Add(Me.lblL27_MI)
    Me.TabPage2.Controls.Add(Me.lblL27_FirstName)
    Me.TabPage2.Controls.Add(Me.lblL26_Suffix)
    Me.TabPage2.Controls.Add(Me.lblL26_LastName)
    Me.TabPage2.Controls.Add(Me.lblL26_MI)
    Me.TabPage2.Controls.Add(Me.lblL26_FirstName)
    Me.TabPage2.Controls.Add(Me.lblL25_Suffix)
    Me.TabPage2.Controls.Add(Me.lblL25_LastName)
    Me.TabPage2.Controls.Add(Me.lblL25_MI)
    Me.TabPage2.Controls.Add(Me.lblL25_FirstName)
    Me.TabPage2.Controls.Add(Me.lblL24_Suffix)
    Me.TabPage2.Controls.Add(Me.lblL24_LastName)
    Me.TabPage2.Controls.Add(Me.lblL24_MI)
    Me.TabPage2.Controls.Add(Me.lblL24_FirstName)
    Me.TabPage2.Controls.Add(Me.lblL23_Suffix)
    Me.TabPage2.Controls.Add(Me.lblL23_LastName)
    Me.TabPage2.Controls.Add(Me.lblL23_MI)
    Me.TabPage2.Controls.Add(Me.lblL23_FirstName)
    Me.TabPage2.Controls.Add(Me.lblL22_Suffix)
    Me.TabPage2.Controls.Add(Me.lblL22_LastName)
    Me.TabPage2.Controls.Add(Me.lblL22_MI)
    Me.TabPage2.Controls.Add(Me.lblL22_FirstName)
    Me.TabPage2.Controls.Add(Me.lblL21_Suffix)
    Me.TabPage2.Controls.Add(Me.lblL21_LastName)
    Me.TabPage2.Controls.Add(Me.lblL21_MI)
    Me.TabPage2.Controls.Add(Me.lblL21_FirstName)
    Me.TabPage2.Controls.Add(Me.lblL20_Suffix)
    Me.TabPage2.Controls.Add(Me.lblL20_LastName)
    Me.TabPage2.Controls.Add(Me.lblL20_MI)
    Me.TabPage2.Controls.Add(Me.lblL20_FirstName)
    Me.TabPage2.Controls.Add(Me.lblL19_Suffix)
    Me.TabPage2.Controls.Add(Me.lblL19_LastName)
    Me.TabPage2.Controls.Add(Me.lblL19_MI)
    Me.TabPage2.Controls.Add(Me.lblL19_FirstName)
    Me.TabPage2.Controls.Add(Me.lblL18_Suffix)
    Me.TabPage2.Controls.Add(Me.lblL18_LastName)
    Me.TabPage2.Controls.Add(Me.lblL18_MI)
    Me.TabPage2.Controls.Add(Me.lblL18_FirstName)
    Me.TabPage2.Controls.Add(Me.lblL17_Suffix)
    Me.TabPage2.Controls.Add(Me.lblL17_LastName)
    Me.TabPage2.Controls.Add(Me.lblL17_MI)
    Me.TabPage2.Controls.Add(Me.Label100)
    Me.TabPage2.Controls.Add(Me.lblL17_FirstName)
    Me.TabPage2.Controls.Add(Me.Panel190)
    Me.TabPage2.Controls.Add(Me.Panel191)
    Me.TabPage2.Controls.Add(Me.Panel192)
    Me.TabPage2.Controls.Add(Me.Panel193)
    Me.TabPage2.Controls.Add(Me.Panel194)
    Me.TabPage2.Controls.Add(Me.Panel195)
    Me.TabPage2.Controls.Add(Me.Panel196)
    Me.TabPage2.Controls.Add(Me.Panel197)
    Me.TabPage2.Controls.Add(Me.Panel198)
    Me.TabPage2.Controls.Add(Me.Panel199)
    Me.TabPage2.Controls.Add(Me.Panel200)
    Me.TabPage2.Controls.Add(Me.Panel201)
    Me.TabPage2.Controls.Add(Me.Panel202)
    Me.TabPage2.Controls.Add(Me.Panel203)
    Me.TabPage2.Controls.Add(Me.Panel204)
    Me.TabPage2.Controls.Add(Me.Panel205)
    Me.TabPage2.Controls.Add(Me.Panel174)
    Me.TabPage2.Controls.Add(Me.Panel175)
    Me.TabPage2.Controls.Add(Me.Panel176)
    Me.TabPage2.Controls.Add(Me.Panel177)
    Me.TabPage2.Controls.Add(Me.Panel178)
    Me.TabPage2.Controls.Add(Me.Panel179)
    Me.TabPage2.Controls.Add(Me.Panel180)
    Me.TabPage2.Controls.Add(Me.Panel181)
    Me.TabPage2.Controls.Add(Me.Panel182)
    Me.TabPage2.Controls.Add(Me.Panel183)
    Me.TabPage2.Controls.Add(Me.Panel184)
    Me.TabPage2.Controls.Add(Me.Panel185)
    Me.TabPage2.Controls.Add(Me.Panel186)
    Me.TabPage2.Controls.Add(Me.Panel187)
    Me.TabPage2.Controls.Add(Me.Panel188)
    Me.TabPage2.Controls.Add(Me.Panel189)
    Me.TabPage2.Controls.Add(Me.Panel158)
    Me.TabPage2.Controls.Add(Me.Panel159)
    Me.TabPage2.Controls.Add(Me.Panel160)
    Me.TabPage2.Controls.Add(Me.Panel161)
    Me.TabPage2.Controls.Add(Me.Panel162)
    Me.TabPage2.Controls.Add(Me.Panel163)
    Me.TabPage2.Controls.Add(Me.Panel164)
    Me.TabPage2.Controls.Add(Me.Panel165)
    Me.TabPage2.Controls.Add(Me.Panel166)
    Me.TabPage2.Controls.Add(Me.Panel167)
    Me.TabPage2.Controls.Add(Me.Panel168)
    Me.TabPage2.Controls.Add(Me.Panel169)
    Me.TabPage2.Controls.Add(Me.Panel170)
    Me.TabPage2.Controls.Add(Me.Panel171)
    Me.TabPage2.Controls.Add(Me.Panel172)
    Me.TabPage2.Controls.Add(Me.Panel173)
    Me.TabPage2.Controls.Add(Me.Panel47)
    Me.TabPage2.Controls.Add(Me.Panel48)
    Me.TabPage2.Controls.Add(Me.Panel144)
    Me.TabPage2.Controls.Add(Me.Panel145)
    Me.TabPage2.Controls.Add(Me.Panel146)
    Me.TabPage2.Controls.Add(Me.Panel147)
    Me.TabPage2.Controls.Add(Me.Panel148)
    Me.TabPage2.Controls.Add(Me.Panel149)
    Me.TabPage2.Controls.Add(Me.Panel150)
    Me.TabPage2.Controls.Add(Me.Panel151)
    Me.TabPage2.Controls.Add(Me.Panel152)
    Me.TabPage2.Controls.Add(Me.Panel153)
    Me.TabPage2.Controls.Add(Me.Panel154)
    Me.TabPage2.Controls.Add(Me.Panel155)
    Me.TabPage2.Controls.Add(Me.Panel156)
    Me.TabPage2.Controls.Add(Me.Panel157)
    Me.TabPage2.Controls.Add(Me.Panel26)
    Me.TabPage2.Controls.Add(Me.Panel28)
    Me.TabPage2.Controls.Add(Me.Panel29)
    Me.TabPage2.Controls.Add(Me.Panel32)
    Me.TabPage2.Controls.Add(Me.Panel33)
    Me.TabPage2.Controls.Add(Me.Panel34)
    Me.TabPage2.Controls.Add(Me.Panel35)
    Me.TabPage2.Controls.Add(Me.Panel36)
    Me.TabPage2.Controls.Add(Me.Panel39)
    Me.TabPage2.Controls.Add(Me.Panel40)
    Me.TabPage2.Controls.Add(Me.Panel41)
    Me.TabPage2.Controls.Add(Me.Panel42)
    Me.TabPage2.Controls.Add(Me.Panel43)
    Me.TabPage2.Controls.Add(Me.Panel44)
    Me.TabPage2.Controls.Add(Me.Panel45)
    Me.TabPage2.Controls.Add(Me.Panel46)
    Me.TabPage2.Controls.Add(Me.Panel20)
    Me.TabPage2.Controls.Add(Me.Panel21)
    Me.TabPage2.Controls.Add(Me.Panel22)
    Me.TabPage2.Controls.Add(Me.Panel23)
    Me.TabPage2.Controls.Add(Me.Panel24)
    Me.TabPage2.Controls.Add(Me.Panel25)
    Me.TabPage2.Controls.Add(Me.Panel10)
    Me.TabPage2.Controls.Add(Me.Panel15)
    Me.TabPage2.Controls.Add(Me.Panel17)
    Me.TabPage2.Controls.Add(Me.Panel19)
    Me.TabPage2.Controls.Add(Me.Panel9)
    Me.TabPage2.Controls.Add(Me.Panel140)
    Me.TabPage2.Controls.Add(Me.Panel141)
    Me.TabPage2.Controls.Add(Me.Panel142)
    Me.TabPage2.Controls.Add(Me.Panel143)
    Me.TabPage2.Controls.Add(Me.Panel136)
    Me.TabPage2.Controls.Add(Me.Panel137)
    Me.TabPage2.Controls.Add(Me.Panel139)
    Me.TabPage2.Controls.Add(Me.Panel134)
    Me.TabPage2.Controls.Add(Me.Panel135)
    Me.TabPage2.Controls.Add(Me.Panel133)
    Me.TabPage2.Controls.Add(Me.Panel132)
    Me.TabPage2.Controls.Add(Me.Panel7)
    Me.TabPage2.Controls.Add(Me.Panel49)
    Me.TabPage2.Controls.Add(Me.Panel51)
    Me.TabPage2.Controls.Add(Me.Panel50)
    Me.TabPage2.Controls.Add(Me.Panel37)
    Me.TabPage2.Controls.Add(Me.Panel38)
    Me.TabPage2.Controls.Add(Me.Panel30)
    Me.TabPage2.Controls.Add(Me.Panel31)
    Me.TabPage2.Controls.Add(Me.Panel8)
    Me.TabPage2.Controls.Add(Me.Panel12)
    Me.TabPage2.Controls.Add(Me.Panel138)
    Me.TabPage2.Font = New System.Drawing.Font("Arial", 6.75!)
    Me.TabPage2.Location = New System.Drawing.Point(4, 22)
    Me.TabPage2.Margin = New System.Windows.Forms.Padding(4)
    Me.TabPage2.Name = "TabPage2"
    Me.TabPage2.Padding = New System.Windows.Forms.Padding(4)
    Me.TabPage2.Size = New System.Drawing.Size(1012, 485)
    Me.TabPage2.TabIndex = 1
    Me.TabPage2.Text = "                         Part IV                         "
    '
    'Label51
    '
    Me.Label51.AutoSize = True
    Me.Label51.BackColor = System.Drawing.Color.Transparent
    Me.Label51.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
    Me.Label51.ForeColor = System.Drawing.Color.Black
    Me.Label51.Location = New System.Drawing.Point(4, 10)
    Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label51.Name = "Label51"
    Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label51.Size = New System.Drawing.Size(574, 18)
    Me.Label51.TabIndex = 2313
    Me.Label51.Text = "Part IV:  Covered Individuals (Enter the information for each covered individual.)" &
    ""
    '
    'Panel49
    '
    Me.Panel49.BackColor = System.Drawing.Color.Transparent
    Me.Panel49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel49.Controls.Add(Me.chkIs17Jan)
    Me.Panel49.Location = New System.Drawing.Point(484, 159)
    Me.Panel49.Margin = New System.Windows.Forms.Padding(4)
    Me.Panel49.Name = "Panel49"
    Me.Panel49.Size = New System.Drawing.Size(45, 39)
    Me.Panel49.TabIndex = 11
    Me.Panel49.TabStop = True
    '
    'chkIs17Jan
    '
    Me.chkIs17Jan.AutoSize = True
    Me.chkIs17Jan.Enabled = False
    Me.chkIs17Jan.Location = New System.Drawing.Point(13, 11)
    Me.chkIs17Jan.Margin = New System.Windows.Forms.Padding(4)
    Me.chkIs17Jan.Name = "chkIs17Jan"
    Me.chkIs17Jan.Size = New System.Drawing.Size(18, 17)
    Me.chkIs17Jan.TabIndex = 483
    Me.chkIs17Jan.TabStop = False
    Me.chkIs17Jan.UseVisualStyleBackColor = True
    '
    'Panel51
    '
    Me.Panel51.BackColor = System.Drawing.Color.Transparent
    Me.Panel51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel51.Controls.Add(Me.chkIs17AllMonths)
    Me.Panel51.Location = New System.Drawing.Point(427, 159)
    Me.Panel51.Margin = New System.Windows.Forms.Padding(4)
    Me.Panel51.Name = "Panel51"
    Me.Panel51.Size = New System.Drawing.Size(59, 39)
    Me.Panel51.TabIndex = 10
    Me.Panel51.TabStop = True
    '
    'chkIs17AllMonths
    '
    Me.chkIs17AllMonths.AutoSize = True
    Me.chkIs17AllMonths.Enabled = False
    Me.chkIs17AllMonths.Location = New System.Drawing.Point(21, 11)
    Me.chkIs17AllMonths.Margin = New System.Windows.Forms.Padding(4)
    Me.chkIs17AllMonths.Name = "chkIs17AllMonths"
    Me.chkIs17AllMonths.Size = New System.Drawing.Size(18, 17)
    Me.chkIs17AllMonths.TabIndex = 482
    Me.chkIs17AllMonths.TabStop = False
    Me.chkIs17AllMonths.UseVisualStyleBackColor = True
    '
    'Panel50
    '
    Me.Panel50.BackColor = System.Drawing.Color.Transparent
    Me.Panel50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel50.Controls.Add(Me.Label122)
    Me.Panel50.Location = New System.Drawing.Point(427, 87)
    Me.Panel50.Margin = New System.Windows.Forms.Padding(4)
    Me.Panel50.Name = "Panel50"
    Me.Panel50.Size = New System.Drawing.Size(59, 71)
    Me.Panel50.TabIndex = 1781
    Me.Panel50.TabStop = True
    '
    'Label122
    '
    Me.Label122.BackColor = System.Drawing.Color.Transparent
    Me.Label122.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label122.Font = New System.Drawing.Font("Arial", 8.0!)
    Me.Label122.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Label122.Location = New System.Drawing.Point(0, 5)
    Me.Label122.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label122.Name = "Label122"
    Me.Label122.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label122.Size = New System.Drawing.Size(56, 62)
    Me.Label122.TabIndex = 400
    Me.Label122.Text = "(d) Covered all 12 months"
    Me.Label122.TextAlign = System.Drawing.ContentAlignment.TopCenter
    '
    'Panel37
    '
    Me.Panel37.BackColor = System.Drawing.Color.Transparent
    Me.Panel37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel37.Controls.Add(Me.Label121)
    Me.Panel37.Location = New System.Drawing.Point(335, 87)
    Me.Panel37.Margin = New System.Windows.Forms.Padding(4)
    Me.Panel37.Name = "Panel37"
    Me.Panel37.Size = New System.Drawing.Size(94, 71)
    Me.Panel37.TabIndex = 1771
    Me.Panel37.TabStop = True
    '
    'Label121
    '
    Me.Label121.BackColor = System.Drawing.Color.Transparent
    Me.Label121.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label121.Font = New System.Drawing.Font("Arial", 8.0!)
    Me.Label121.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Label121.Location = New System.Drawing.Point(1, 5)
    Me.Label121.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label121.Name = "Label121"
    Me.Label121.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label121.Size = New System.Drawing.Size(88, 62)
    Me.Label121.TabIndex = 400
    Me.Label121.Text = "(c) DOB (If SSN or other TIN is not available)"
    Me.Label121.TextAlign = System.Drawing.ContentAlignment.TopCenter
    '
    'Panel38
    '
    Me.Panel38.BackColor = System.Drawing.Color.Transparent
    Me.Panel38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel38.Controls.Add(Me.DtpL17_Dob)
    Me.Panel38.Location = New System.Drawing.Point(335, 159)
    Me.Panel38.Margin = New System.Windows.Forms.Padding(4)
    Me.Panel38.Name = "Panel38"
    Me.Panel38.Size = New System.Drawing.Size(94, 39)
    Me.Panel38.TabIndex = 9
    Me.Panel38.TabStop = True
    '
    'DtpL17_Dob
    '
    Me.DtpL17_Dob.AcceptsReturn = True
    Me.DtpL17_Dob.BackColor = System.Drawing.Color.White
    Me.DtpL17_Dob.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.DtpL17_Dob.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.DtpL17_Dob.Font = New System.Drawing.Font("Courier New", 8.0!)
    Me.DtpL17_Dob.ForeColor = System.Drawing.SystemColors.WindowText
    Me.DtpL17_Dob.Location = New System.Drawing.Point(3, 17)
    Me.DtpL17_Dob.Margin = New System.Windows.Forms.Padding(4)
    Me.DtpL17_Dob.MaxLength = 10
    Me.DtpL17_Dob.Name = "DtpL17_Dob"
    Me.DtpL17_Dob.ReadOnly = True
    Me.DtpL17_Dob.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.DtpL17_Dob.Size = New System.Drawing.Size(85, 16)
    Me.DtpL17_Dob.TabIndex = 18
    Me.DtpL17_Dob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Panel30
    '
    Me.Panel30.BackColor = System.Drawing.Color.Transparent
    Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel30.Controls.Add(Me.Label120)
    Me.Panel30.Location = New System.Drawing.Point(243, 87)
    Me.Panel30.Margin = New System.Windows.Forms.Padding(4)
    Me.Panel30.Name = "Panel30"
    Me.Panel30.Size = New System.Drawing.Size(94, 71)
    Me.Panel30.TabIndex = 1762
    Me.Panel30.TabStop = True
    '
    'Label120
    '
    Me.Label120.BackColor = System.Drawing.Color.Transparent
    Me.Label120.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label120.Font = New System.Drawing.Font("Arial", 8.0!)
    Me.Label120.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Label120.Location = New System.Drawing.Point(5, 5)
    Me.Label120.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label120.Name = "Label120"
    Me.Label120.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label120.Size = New System.Drawing.Size(80, 37)
    Me.Label120.TabIndex = 400
    Me.Label120.Text = "(b) SSN or other TIN"
    Me.Label120.TextAlign = System.Drawing.ContentAlignment.TopCenter
    '
    'Panel31
    '
    Me.Panel31.BackColor = System.Drawing.Color.Transparent
    Me.Panel31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel31.Controls.Add(Me.txtL17_TIN)
    Me.Panel31.Location = New System.Drawing.Point(243, 159)
    Me.Panel31.Margin = New System.Windows.Forms.Padding(4)
    Me.Panel31.Name = "Panel31"
    Me.Panel31.Size = New System.Drawing.Size(94, 39)
    Me.Panel31.TabIndex = 8
    Me.Panel31.TabStop = True
    '
    'txtL17_TIN
    '
    Me.txtL17_TIN.AcceptsReturn = True
    Me.txtL17_TIN.BackColor = System.Drawing.Color.White
    Me.txtL17_TIN.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.txtL17_TIN.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtL17_TIN.Font = New System.Drawing.Font("Courier New", 8.0!)
    Me.txtL17_TIN.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtL17_TIN.Location = New System.Drawing.Point(1, 17)
    Me.txtL17_TIN.Margin = New System.Windows.Forms.Padding(4)
    Me.txtL17_TIN.MaxLength = 11
    Me.txtL17_TIN.Name = "txtL17_TIN"
    Me.txtL17_TIN.ReadOnly = True
    Me.txtL17_TIN.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtL17_TIN.Size = New System.Drawing.Size(88, 16)
    Me.txtL17_TIN.TabIndex = 17
    Me.txtL17_TIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Panel8
    '
    Me.Panel8.BackColor = System.Drawing.Color.Transparent
    Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel8.Controls.Add(Me.Label119)
    Me.Panel8.Location = New System.Drawing.Point(5, 87)
    Me.Panel8.Margin = New System.Windows.Forms.Padding(4)
    Me.Panel8.Name = "Panel8"
    Me.Panel8.Size = New System.Drawing.Size(238, 71)
    Me.Panel8.TabIndex = 1753
    Me.Panel8.TabStop = True
    '
    'Label119
    '
    Me.Label119.BackColor = System.Drawing.Color.Transparent
    Me.Label119.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label119.Font = New System.Drawing.Font("Arial", 8.0!)
    Me.Label119.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Label119.Location = New System.Drawing.Point(3, 5)
    Me.Label119.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label119.Name = "Label119"
    Me.Label119.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label119.Size = New System.Drawing.Size(229, 37)
    Me.Label119.TabIndex = 400
    Me.Label119.Text = "(a) Name of covered individual(s)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "First name, middle initial, last name"
    Me.Label119.TextAlign = System.Drawing.ContentAlignment.TopCenter
    '
    'Panel12
    '
    Me.Panel12.BackColor = System.Drawing.Color.Transparent
    Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel12.Controls.Add(Me.txtL17_Name)
    Me.Panel12.Controls.Add(Me.Label123)
    Me.Panel12.Location = New System.Drawing.Point(5, 159)
    Me.Panel12.Margin = New System.Windows.Forms.Padding(4)
    Me.Panel12.Name = "Panel12"
    Me.Panel12.Size = New System.Drawing.Size(238, 39)
    Me.Panel12.TabIndex = 7
    Me.Panel12.TabStop = True
    '
    'txtL17_Name
    '
    Me.txtL17_Name.BackColor = System.Drawing.Color.White
    Me.txtL17_Name.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.txtL17_Name.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtL17_Name.Font = New System.Drawing.Font("Courier New", 8.0!)
    Me.txtL17_Name.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtL17_Name.Location = New System.Drawing.Point(3, 17)
    Me.txtL17_Name.Margin = New System.Windows.Forms.Padding(4)
    Me.txtL17_Name.MaxLength = 47
    Me.txtL17_Name.Name = "txtL17_Name"
    Me.txtL17_Name.ReadOnly = True
    Me.txtL17_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtL17_Name.Size = New System.Drawing.Size(231, 16)
    Me.txtL17_Name.TabIndex = 16
    '
    'Label123
    '
    Me.Label123.BackColor = System.Drawing.Color.Transparent
    Me.Label123.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label123.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label123.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Label123.Location = New System.Drawing.Point(0, 0)
    Me.Label123.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label123.Name = "Label123"
    Me.Label123.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label123.Size = New System.Drawing.Size(27, 17)
    Me.Label123.TabIndex = 476
    Me.Label123.Text = "23"
    '
    'TabPage1
    '
    Me.TabPage1.BackColor = System.Drawing.SystemColors.ControlLight
    Me.TabPage1.Controls.Add(Me.Panel1)
    Me.TabPage1.Controls.Add(Me.pnDivider1)
    Me.TabPage1.Controls.Add(Me.txtRecipientNameFirst)
    Me.TabPage1.Controls.Add(Me.txtFilerName)
    Me.TabPage1.Controls.Add(Me.txtEmployerState)
    Me.TabPage1.Controls.Add(Me.Label29)
    Me.TabPage1.Controls.Add(Me.txtEmployerCity)
    Me.TabPage1.Controls.Add(Me.Label25)
    Me.TabPage1.Controls.Add(Me.txtEmployerName)
    Me.TabPage1.Controls.Add(Me.txtRecipientAddressLine1)
    Me.TabPage1.Controls.Add(Me.Label19)
    Me.TabPage1.Controls.Add(Me.Label45)
    Me.TabPage1.Controls.Add(Me.Label23)
    Me.TabPage1.Controls.Add(Me.Label1)
    Me.TabPage1.Controls.Add(Me.Label34)
    Me.TabPage1.Controls.Add(Me.cboCountry)
    Me.TabPage1.Controls.Add(Me.txtFilerAddressLine2)
    Me.TabPage1.Controls.Add(Me.txtFederalNum)
    Me.TabPage1.Controls.Add(Me.Label47)
    Me.TabPage1.Controls.Add(Me.txtFilerAddressState)
    Me.TabPage1.Controls.Add(Me.Label32)
    Me.TabPage1.Controls.Add(Me.Label33)
    Me.TabPage1.Controls.Add(Me.txtFilerAddressZip)
    Me.TabPage1.Controls.Add(Me.Label35)
    Me.TabPage1.Controls.Add(Me.txtFilerCity)
    Me.TabPage1.Controls.Add(Me.Label39)
    Me.TabPage1.Controls.Add(Me.txtFilerAddressLine1)
    Me.TabPage1.Controls.Add(Me.txtFilerPhone)
    Me.TabPage1.Controls.Add(Me.Label43)
    Me.TabPage1.Controls.Add(Me.Label44)
    Me.TabPage1.Controls.Add(Me.Label30)
    Me.TabPage1.Controls.Add(Me.txtEmployerPostal)
    Me.TabPage1.Controls.Add(Me.Label27)
    Me.TabPage1.Controls.Add(Me.Label28)
    Me.TabPage1.Controls.Add(Me.Label24)
    Me.TabPage1.Controls.Add(Me.Label22)
    Me.TabPage1.Controls.Add(Me.txtEmployerStreet)
    Me.TabPage1.Controls.Add(Me.txtEmployerEin)
    Me.TabPage1.Controls.Add(Me.Label21)
    Me.TabPage1.Controls.Add(Me.Label18)
    Me.TabPage1.Controls.Add(Me.Label17)
    Me.TabPage1.Controls.Add(Me.Label15)
    Me.TabPage1.Controls.Add(Me.txtReaserved)
    Me.TabPage1.Controls.Add(Me.Label16)
    Me.TabPage1.Controls.Add(Me.cbbCodeA)
    Me.TabPage1.Controls.Add(Me.Label13)
    Me.TabPage1.Controls.Add(Me.Label14)
    Me.TabPage1.Controls.Add(Me.Label11)
    Me.TabPage1.Controls.Add(Me.txtRecipientAddressState)
    Me.TabPage1.Controls.Add(Me.Label12)
    Me.TabPage1.Controls.Add(Me.Label10)
    Me.TabPage1.Controls.Add(Me.txtRecipientAddressZip)
    Me.TabPage1.Controls.Add(Me.Label9)
    Me.TabPage1.Controls.Add(Me.Label3)
    Me.TabPage1.Controls.Add(Me.txtRecipientAddressCity)
    Me.TabPage1.Controls.Add(Me.Label42)
    Me.TabPage1.Controls.Add(Me.Label7)
    Me.TabPage1.Controls.Add(Me.txtRecipientAddressLine2)
    Me.TabPage1.Controls.Add(Me.Label41)
    Me.TabPage1.Controls.Add(Me.txtRecipientDob)
    Me.TabPage1.Controls.Add(Me.Label5)
    Me.TabPage1.Controls.Add(Me.Label6)
    Me.TabPage1.Controls.Add(Me.txtTaxpayerNo)
    Me.TabPage1.Controls.Add(Me.Label37)
    Me.TabPage1.Controls.Add(Me.Label48)
    Me.TabPage1.Controls.Add(Me.Label49)
    Me.TabPage1.Controls.Add(Me.Label50)
    Me.TabPage1.Controls.Add(Me.Label54)
    Me.TabPage1.Controls.Add(Me.txtRecipientNameMiddleInitial)
    Me.TabPage1.Controls.Add(Me.txtRecipientNameLast)
    Me.TabPage1.Controls.Add(Me.txtRecipientNameSuffix)
    Me.TabPage1.Controls.Add(Me.Label20)
    Me.TabPage1.Controls.Add(Me.Label26)
    Me.TabPage1.Controls.Add(Me.Label40)
    Me.TabPage1.Controls.Add(Me.Label31)
    Me.TabPage1.Controls.Add(Me.Label46)
    Me.TabPage1.Controls.Add(Me.Label38)
    Me.TabPage1.Cursor = System.Windows.Forms.Cursors.Default
    Me.TabPage1.Font = New System.Drawing.Font("Arial", 6.75!)
    Me.TabPage1.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.TabPage1.Location = New System.Drawing.Point(4, 22)
    Me.TabPage1.Name = "TabPage1"
    Me.TabPage1.Padding = New System.Windows.Forms.Padding(4)
    Me.TabPage1.Size = New System.Drawing.Size(1012, 485)
    Me.TabPage1.TabIndex = 0
    Me.TabPage1.Text = "                      Part I, II & III                           "
    '
    'Panel1
    '
    Me.Panel1.BackColor = System.Drawing.Color.Transparent
    Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel1.Location = New System.Drawing.Point(5, 320)
    Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(1000, 2)
    Me.Panel1.TabIndex = 2012
    Me.Panel1.TabStop = True
    '
    'pnDivider1
    '
    Me.pnDivider1.BackColor = System.Drawing.Color.Transparent
    Me.pnDivider1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.pnDivider1.Location = New System.Drawing.Point(5, 184)
    Me.pnDivider1.Margin = New System.Windows.Forms.Padding(4)
    Me.pnDivider1.Name = "pnDivider1"
    Me.pnDivider1.Size = New System.Drawing.Size(1000, 2)
    Me.pnDivider1.TabIndex = 2011
    Me.pnDivider1.TabStop = True
    '
    'txtRecipientNameFirst
    '
    Me.txtRecipientNameFirst.AcceptsReturn = True
    Me.txtRecipientNameFirst.BackColor = System.Drawing.Color.White
    Me.txtRecipientNameFirst.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.txtRecipientNameFirst.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtRecipientNameFirst.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtRecipientNameFirst.Location = New System.Drawing.Point(8, 54)
    Me.txtRecipientNameFirst.Margin = New System.Windows.Forms.Padding(4)
    Me.txtRecipientNameFirst.MaxLength = 40
    Me.txtRecipientNameFirst.Name = "txtRecipientNameFirst"
    Me.txtRecipientNameFirst.ReadOnly = True
    Me.txtRecipientNameFirst.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtRecipientNameFirst.Size = New System.Drawing.Size(180, 17)
    Me.txtRecipientNameFirst.TabIndex = 2000
    '
    'txtFilerName
    '
    Me.txtFilerName.AcceptsReturn = True
    Me.txtFilerName.BackColor = System.Drawing.Color.White
    Me.txtFilerName.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.txtFilerName.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtFilerName.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtFilerName.Location = New System.Drawing.Point(8, 385)
    Me.txtFilerName.Margin = New System.Windows.Forms.Padding(4)
    Me.txtFilerName.MaxLength = 40
    Me.txtFilerName.Name = "txtFilerName"
    Me.txtFilerName.ReadOnly = True
    Me.txtFilerName.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtFilerName.Size = New System.Drawing.Size(457, 17)
    Me.txtFilerName.TabIndex = 8
    '
    'txtEmployerState
    '
    Me.txtEmployerState.AcceptsReturn = True
    End Sub

End Class
