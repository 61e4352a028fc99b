Partial Public Class IrsForm1095Buc
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()

        Panel26.BorderStyle = BorderStyle.FixedSingle
        Panel26.Controls.Add(Me.chkIs18Nov)
        Panel26.Location = New System.Drawing.Point(916, 197)
        Panel26.Margin = New System.Windows.Forms.Padding(4)
        Panel26.Name = "Panel26"
        Panel26.Size = New System.Drawing.Size(45, 39)
        Panel26.TabIndex = 37
        Panel26.TabStop = True
        '
        'chkIs18Nov
        '
        Me.chkIs18Nov.AutoSize = True
        Me.chkIs18Nov.Enabled = False
        Me.chkIs18Nov.Location = New System.Drawing.Point(13, 11)
        Me.chkIs18Nov.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs18Nov.Name = "chkIs18Nov"
        Me.chkIs18Nov.Size = New System.Drawing.Size(18, 17)
        Me.chkIs18Nov.TabIndex = 483
        Me.chkIs18Nov.TabStop = False
        Me.chkIs18Nov.UseVisualStyleBackColor = True
        '
        'Panel28
        '
        Panel28.BackColor = System.Drawing.Color.Transparent
        Panel28.BorderStyle = BorderStyle.FixedSingle
        Panel28.Controls.Add(Me.chkIs18Oct)
        Panel28.Location = New System.Drawing.Point(872, 197)
        Panel28.Margin = New System.Windows.Forms.Padding(4)
        Panel28.Name = "Panel28"
        Panel28.Size = New System.Drawing.Size(45, 39)
        Panel28.TabIndex = 36
        Panel28.TabStop = True
        '
        'chkIs18Oct
        '
        Me.chkIs18Oct.AutoSize = True
        Me.chkIs18Oct.Enabled = False
        Me.chkIs18Oct.Location = New System.Drawing.Point(13, 11)
        Me.chkIs18Oct.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs18Oct.Name = "chkIs18Oct"
        Me.chkIs18Oct.Size = New System.Drawing.Size(18, 17)
        Me.chkIs18Oct.TabIndex = 483
        Me.chkIs18Oct.TabStop = False
        Me.chkIs18Oct.UseVisualStyleBackColor = True
        '
        'Panel265
        '
        Panel265.BackColor = System.Drawing.Color.Transparent
        Panel265.BorderStyle = BorderStyle.FixedSingle
        Panel265.Controls.Add(Me.Label81)
        Panel265.Location = New System.Drawing.Point(705, 75)
        Panel265.Margin = New System.Windows.Forms.Padding(4)
        Panel265.Name = "Panel265"
        Panel265.Size = New System.Drawing.Size(43, 29)
        Panel265.TabIndex = 1911
        Panel265.TabStop = True
        '
        'Panel29
        '
        Panel29.BackColor = System.Drawing.Color.Transparent
        Panel29.BorderStyle = BorderStyle.FixedSingle
        Panel29.Controls.Add(Me.chkIs18Sep)
        Panel29.Location = New System.Drawing.Point(829, 197)
        Panel29.Margin = New System.Windows.Forms.Padding(4)
        Panel29.Name = "Panel29"
        Panel29.Size = New System.Drawing.Size(45, 39)
        Panel29.TabIndex = 35
        Panel29.TabStop = True
        '
        'chkIs18Sep
        '
        Me.chkIs18Sep.AutoSize = True
        Me.chkIs18Sep.Enabled = False
        Me.chkIs18Sep.Location = New System.Drawing.Point(13, 11)
        Me.chkIs18Sep.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs18Sep.Name = "chkIs18Sep"
        Me.chkIs18Sep.Size = New System.Drawing.Size(18, 17)
        Me.chkIs18Sep.TabIndex = 483
        Me.chkIs18Sep.TabStop = False
        Me.chkIs18Sep.UseVisualStyleBackColor = True
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label80.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label80.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label80.Location = New System.Drawing.Point(7, 5)
        Me.Label80.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label80.Size = New System.Drawing.Size(24, 16)
        Me.Label80.TabIndex = 475
        Me.Label80.Text = "Jul"
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.Transparent
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel32.Controls.Add(Me.chkIs18Aug)
        Me.Panel32.Location = New System.Drawing.Point(787, 197)
        Me.Panel32.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(45, 39)
        Me.Panel32.TabIndex = 34
        Me.Panel32.TabStop = True
        '
        'chkIs18Aug
        '
        Me.chkIs18Aug.AutoSize = True
        Me.chkIs18Aug.Enabled = False
        Me.chkIs18Aug.Location = New System.Drawing.Point(13, 11)
        Me.chkIs18Aug.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs18Aug.Name = "chkIs18Aug"
        Me.chkIs18Aug.Size = New System.Drawing.Size(18, 17)
        Me.chkIs18Aug.TabIndex = 483
        Me.chkIs18Aug.TabStop = False
        Me.chkIs18Aug.UseVisualStyleBackColor = True
        '
        'Panel264
        '
        Panel264.BackColor = System.Drawing.Color.Transparent
        Panel264.BorderStyle = BorderStyle.FixedSingle
        Panel264.Controls.Add(Me.Label80)
        Panel264.Location = New System.Drawing.Point(747, 75)
        Panel264.Margin = New System.Windows.Forms.Padding(4)
        Panel264.Name = "Panel264"
        Panel264.Size = New System.Drawing.Size(43, 29)
        Panel264.TabIndex = 1912
        Panel264.TabStop = True
        '
        'Panel33
        '
        Panel33.BackColor = System.Drawing.Color.Transparent
        Panel33.BorderStyle = BorderStyle.FixedSingle
        Panel33.Controls.Add(Me.chkIs18Dec)
        Panel33.Location = New System.Drawing.Point(959, 197)
        Panel33.Margin = New System.Windows.Forms.Padding(4)
        Panel33.Name = "Panel33"
        Panel33.Size = New System.Drawing.Size(45, 39)
        Panel33.TabIndex = 38
        Panel33.TabStop = True
        '
        'chkIs18Dec
        '
        Me.chkIs18Dec.AutoSize = True
        Me.chkIs18Dec.Enabled = False
        Me.chkIs18Dec.Location = New System.Drawing.Point(13, 11)
        Me.chkIs18Dec.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs18Dec.Name = "chkIs18Dec"
        Me.chkIs18Dec.Size = New System.Drawing.Size(18, 17)
        Me.chkIs18Dec.TabIndex = 483
        Me.chkIs18Dec.TabStop = False
        Me.chkIs18Dec.UseVisualStyleBackColor = True
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label79.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label79.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label79.Location = New System.Drawing.Point(4, 5)
        Me.Label79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label79.Size = New System.Drawing.Size(32, 16)
        Me.Label79.TabIndex = 475
        Me.Label79.Text = "Aug"
        '
        'Panel34
        '
        Panel34.BackColor = System.Drawing.Color.Transparent
        Panel34.BorderStyle = BorderStyle.FixedSingle
        Panel34.Controls.Add(Me.chkIs18July)
        Panel34.Location = New System.Drawing.Point(743, 197)
        Panel34.Margin = New System.Windows.Forms.Padding(4)
        Panel34.Name = "Panel34"
        Panel34.Size = New System.Drawing.Size(45, 39)
        Panel34.TabIndex = 33
        Panel34.TabStop = True
        '
        'chkIs18July
        '
        Me.chkIs18July.AutoSize = True
        Me.chkIs18July.Enabled = False
        Me.chkIs18July.Location = New System.Drawing.Point(13, 11)
        Me.chkIs18July.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs18July.Name = "chkIs18July"
        Me.chkIs18July.Size = New System.Drawing.Size(18, 17)
        Me.chkIs18July.TabIndex = 483
        Me.chkIs18July.TabStop = False
        Me.chkIs18July.UseVisualStyleBackColor = True
        '
        'Panel263
        '
        Panel263.BackColor = System.Drawing.Color.Transparent
        Panel263.BorderStyle = BorderStyle.FixedSingle
        Panel263.Controls.Add(Me.Label79)
        Panel263.Location = New System.Drawing.Point(788, 75)
        Panel263.Margin = New System.Windows.Forms.Padding(4)
        Panel263.Name = "Panel263"
        Panel263.Size = New System.Drawing.Size(43, 29)
        Panel263.TabIndex = 1913
        Panel263.TabStop = True
        '
        'Panel35
        '
        Panel35.BackColor = System.Drawing.Color.Transparent
        Panel35.BorderStyle = BorderStyle.FixedSingle
        Panel35.Controls.Add(Me.chkIs18May)
        Panel35.Location = New System.Drawing.Point(657, 197)
        Panel35.Margin = New System.Windows.Forms.Padding(4)
        Panel35.Name = "Panel35"
        Panel35.Size = New System.Drawing.Size(45, 39)
        Panel35.TabIndex = 31
        Panel35.TabStop = True
        '
        'chkIs18May
        '
        Me.chkIs18May.AutoSize = True
        Me.chkIs18May.Enabled = False
        Me.chkIs18May.Location = New System.Drawing.Point(13, 11)
        Me.chkIs18May.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs18May.Name = "chkIs18May"
        Me.chkIs18May.Size = New System.Drawing.Size(18, 17)
        Me.chkIs18May.TabIndex = 483
        Me.chkIs18May.TabStop = False
        Me.chkIs18May.UseVisualStyleBackColor = True
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label78.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label78.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label78.Location = New System.Drawing.Point(5, 5)
        Me.Label78.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label78.Size = New System.Drawing.Size(32, 16)
        Me.Label78.TabIndex = 475
        Me.Label78.Text = "Sep"
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.Color.Transparent
        Me.Panel36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel36.Controls.Add(Me.chkIs18April)
        Me.Panel36.Location = New System.Drawing.Point(613, 197)
        Me.Panel36.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(45, 39)
        Me.Panel36.TabIndex = 30
        Me.Panel36.TabStop = True
        '
        'chkIs18April
        '
        Me.chkIs18April.AutoSize = True
        Me.chkIs18April.Enabled = False
        Me.chkIs18April.Location = New System.Drawing.Point(12, 11)
        Me.chkIs18April.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs18April.Name = "chkIs18April"
        Me.chkIs18April.Size = New System.Drawing.Size(18, 17)
        Me.chkIs18April.TabIndex = 483
        Me.chkIs18April.TabStop = False
        Me.chkIs18April.UseVisualStyleBackColor = True
        '
        'Panel262
        '
        Panel262.BackColor = System.Drawing.Color.Transparent
        Panel262.BorderStyle = BorderStyle.FixedSingle
        Panel262.Controls.Add(Me.Label78)
        Panel262.Location = New System.Drawing.Point(829, 75)
        Panel262.Margin = New System.Windows.Forms.Padding(4)
        Panel262.Name = "Panel262"
        Panel262.Size = New System.Drawing.Size(43, 29)
        Panel262.TabIndex = 1914
        Panel262.TabStop = True
        '
        'Panel39
        '
        Panel39.BackColor = System.Drawing.Color.Transparent
        Panel39.BorderStyle = BorderStyle.FixedSingle
        Panel39.Controls.Add(Me.chkIs18Mar)
        Panel39.Location = New System.Drawing.Point(571, 197)
        Panel39.Margin = New System.Windows.Forms.Padding(4)
        Panel39.Name = "Panel39"
        Panel39.Size = New System.Drawing.Size(45, 39)
        Panel39.TabIndex = 29
        Panel39.TabStop = True
        '
        'chkIs18Mar
        '
        Me.chkIs18Mar.AutoSize = True
        Me.chkIs18Mar.Enabled = False
        Me.chkIs18Mar.Location = New System.Drawing.Point(13, 11)
        Me.chkIs18Mar.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs18Mar.Name = "chkIs18Mar"
        Me.chkIs18Mar.Size = New System.Drawing.Size(18, 17)
        Me.chkIs18Mar.TabIndex = 483
        Me.chkIs18Mar.TabStop = False
        Me.chkIs18Mar.UseVisualStyleBackColor = True
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label77.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label77.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label77.Location = New System.Drawing.Point(5, 5)
        Me.Label77.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label77.Size = New System.Drawing.Size(29, 16)
        Me.Label77.TabIndex = 475
        Me.Label77.Text = "Oct"
        '
        'Panel261
        '
        Me.Panel261.BackColor = System.Drawing.Color.Transparent
        Me.Panel261.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel261.Controls.Add(Me.Label77)
        Me.Panel261.Location = New System.Drawing.Point(872, 75)
        Me.Panel261.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel261.Name = "Panel261"
        Me.Panel261.Size = New System.Drawing.Size(43, 29)
        Me.Panel261.TabIndex = 1915
        Me.Panel261.TabStop = True
        '
        'Panel40
        '
        Panel40.BackColor = System.Drawing.Color.Transparent
        Panel40.BorderStyle = BorderStyle.FixedSingle
        Panel40.Controls.Add(Me.chkIs18Feb)
        Panel40.Location = New System.Drawing.Point(527, 197)
        Panel40.Margin = New System.Windows.Forms.Padding(4)
        Panel40.Name = "Panel40"
        Panel40.Size = New System.Drawing.Size(45, 39)
        Panel40.TabIndex = 28
        Panel40.TabStop = True
        '
        'chkIs18Feb
        '
        Me.chkIs18Feb.AutoSize = True
        Me.chkIs18Feb.Enabled = False
        Me.chkIs18Feb.Location = New System.Drawing.Point(13, 11)
        Me.chkIs18Feb.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs18Feb.Name = "chkIs18Feb"
        Me.chkIs18Feb.Size = New System.Drawing.Size(18, 17)
        Me.chkIs18Feb.TabIndex = 483
        Me.chkIs18Feb.TabStop = False
        Me.chkIs18Feb.UseVisualStyleBackColor = True
        '
        'Panel46
        '
        Me.Panel46.BackColor = System.Drawing.Color.Transparent
        Me.Panel46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel46.Controls.Add(Me.txtL18_Name)
        Me.Panel46.Controls.Add(Me.Label65)
        Me.Panel46.Location = New System.Drawing.Point(5, 197)
        Me.Panel46.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(238, 39)
        Me.Panel46.TabIndex = 23
        Me.Panel46.TabStop = True
        '
        'txtL18_Name
        '
        Me.txtL18_Name.BackColor = System.Drawing.Color.White
        Me.txtL18_Name.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL18_Name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL18_Name.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL18_Name.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL18_Name.Location = New System.Drawing.Point(3, 17)
        Me.txtL18_Name.Margin = New System.Windows.Forms.Padding(4)
        Me.txtL18_Name.MaxLength = 47
        Me.txtL18_Name.Name = "txtL18_Name"
        Me.txtL18_Name.ReadOnly = True
        Me.txtL18_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL18_Name.Size = New System.Drawing.Size(231, 16)
        Me.txtL18_Name.TabIndex = 19
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label65.Location = New System.Drawing.Point(0, 0)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label65.Size = New System.Drawing.Size(27, 17)
        Me.Label65.TabIndex = 476
        Me.Label65.Text = "24"
        '
        'Panel90
        '
        Me.Panel90.BackColor = System.Drawing.Color.Transparent
        Me.Panel90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel90.Controls.Add(Me.chkIs26July)
        Me.Panel90.Location = New System.Drawing.Point(747, 196)
        Me.Panel90.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel90.Name = "Panel90"
        Me.Panel90.Size = New System.Drawing.Size(43, 32)
        Me.Panel90.TabIndex = 160
        Me.Panel90.TabStop = True
        '
        'chkIs26July
        '
        Me.chkIs26July.AutoSize = True
        Me.chkIs26July.Enabled = False
        Me.chkIs26July.Location = New System.Drawing.Point(13, 6)
        Me.chkIs26July.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs26July.Name = "chkIs26July"
        Me.chkIs26July.Size = New System.Drawing.Size(18, 17)
        Me.chkIs26July.TabIndex = 483
        Me.chkIs26July.TabStop = False
        Me.chkIs26July.UseVisualStyleBackColor = True
        '
        'Panel206
        '
        Me.Panel206.BackColor = System.Drawing.Color.Transparent
        Me.Panel206.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel206.Controls.Add(Me.chkIs26May)
        Me.Panel206.Location = New System.Drawing.Point(664, 196)
        Me.Panel206.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel206.Name = "Panel206"
        Me.Panel206.Size = New System.Drawing.Size(43, 32)
        Me.Panel206.TabIndex = 158
        Me.Panel206.TabStop = True
        '
        'chkIs26May
        '
        Me.chkIs26May.AutoSize = True
        Me.chkIs26May.Enabled = False
        Me.chkIs26May.Location = New System.Drawing.Point(13, 6)
        Me.chkIs26May.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs26May.Name = "chkIs26May"
        Me.chkIs26May.Size = New System.Drawing.Size(18, 17)
        Me.chkIs26May.TabIndex = 483
        Me.chkIs26May.TabStop = False
        Me.chkIs26May.UseVisualStyleBackColor = True
        '
        'Panel207
        '
        Me.Panel207.BackColor = System.Drawing.Color.Transparent
        Me.Panel207.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel207.Controls.Add(Me.chkIs26April)
        Me.Panel207.Location = New System.Drawing.Point(621, 196)
        Me.Panel207.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel207.Name = "Panel207"
        Me.Panel207.Size = New System.Drawing.Size(43, 32)
        Me.Panel207.TabIndex = 157
        Me.Panel207.TabStop = True
        '
        'chkIs26April
        '
        Me.chkIs26April.AutoSize = True
        Me.chkIs26April.Enabled = False
        Me.chkIs26April.Location = New System.Drawing.Point(13, 6)
        Me.chkIs26April.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs26April.Name = "chkIs26April"
        Me.chkIs26April.Size = New System.Drawing.Size(18, 17)
        Me.chkIs26April.TabIndex = 483
        Me.chkIs26April.TabStop = False
        Me.chkIs26April.UseVisualStyleBackColor = True
        '
        'Panel208
        '
        Me.Panel208.BackColor = System.Drawing.Color.Transparent
        Me.Panel208.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel208.Controls.Add(Me.chkIs26Mar)
        Me.Panel208.Location = New System.Drawing.Point(580, 196)
        Me.Panel208.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel208.Name = "Panel208"
        Me.Panel208.Size = New System.Drawing.Size(43, 32)
        Me.Panel208.TabIndex = 156
        Me.Panel208.TabStop = True
        '
        'chkIs26Mar
        '
        Me.chkIs26Mar.AutoSize = True
        Me.chkIs26Mar.Enabled = False
        Me.chkIs26Mar.Location = New System.Drawing.Point(13, 6)
        Me.chkIs26Mar.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs26Mar.Name = "chkIs26Mar"
        Me.chkIs26Mar.Size = New System.Drawing.Size(18, 17)
        Me.chkIs26Mar.TabIndex = 483
        Me.chkIs26Mar.TabStop = False
        Me.chkIs26Mar.UseVisualStyleBackColor = True
        '
        'Panel209
        '
        Me.Panel209.BackColor = System.Drawing.Color.Transparent
        Me.Panel209.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel209.Controls.Add(Me.chkIs26Feb)
        Me.Panel209.Location = New System.Drawing.Point(537, 196)
        Me.Panel209.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel209.Name = "Panel209"
        Me.Panel209.Size = New System.Drawing.Size(43, 32)
        Me.Panel209.TabIndex = 155
        Me.Panel209.TabStop = True
        '
        'chkIs26Feb
        '
        Me.chkIs26Feb.AutoSize = True
        Me.chkIs26Feb.Enabled = False
        Me.chkIs26Feb.Location = New System.Drawing.Point(13, 6)
        Me.chkIs26Feb.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs26Feb.Name = "chkIs26Feb"
        Me.chkIs26Feb.Size = New System.Drawing.Size(18, 17)
        Me.chkIs26Feb.TabIndex = 483
        Me.chkIs26Feb.TabStop = False
        Me.chkIs26Feb.UseVisualStyleBackColor = True
        '
        'Panel210
        '
        Me.Panel210.BackColor = System.Drawing.Color.Transparent
        Me.Panel210.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel210.Controls.Add(Me.chkIs26June)
        Me.Panel210.Location = New System.Drawing.Point(705, 196)
        Me.Panel210.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel210.Name = "Panel210"
        Me.Panel210.Size = New System.Drawing.Size(43, 32)
        Me.Panel210.TabIndex = 159
        Me.Panel210.TabStop = True
        '
        'chkIs26June
        '
        Me.chkIs26June.AutoSize = True
        Me.chkIs26June.Enabled = False
        Me.chkIs26June.Location = New System.Drawing.Point(13, 6)
        Me.chkIs26June.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs26June.Name = "chkIs26June"
        Me.chkIs26June.Size = New System.Drawing.Size(18, 17)
        Me.chkIs26June.TabIndex = 483
        Me.chkIs26June.TabStop = False
        Me.chkIs26June.UseVisualStyleBackColor = True
        '
        'Panel211
        '
        Me.Panel211.BackColor = System.Drawing.Color.Transparent
        Me.Panel211.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel211.Controls.Add(Me.chkIs26Jan)
        Me.Panel211.Location = New System.Drawing.Point(495, 196)
        Me.Panel211.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel211.Name = "Panel211"
        Me.Panel211.Size = New System.Drawing.Size(43, 32)
        Me.Panel211.TabIndex = 154
        Me.Panel211.TabStop = True
        '
        'chkIs26Jan
        '
        Me.chkIs26Jan.AutoSize = True
        Me.chkIs26Jan.Enabled = False
        Me.chkIs26Jan.Location = New System.Drawing.Point(13, 6)
        Me.chkIs26Jan.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs26Jan.Name = "chkIs26Jan"
        Me.chkIs26Jan.Size = New System.Drawing.Size(18, 17)
        Me.chkIs26Jan.TabIndex = 483
        Me.chkIs26Jan.TabStop = False
        Me.chkIs26Jan.UseVisualStyleBackColor = True
        '
        'Panel212
        '
        Me.Panel212.BackColor = System.Drawing.Color.Transparent
        Me.Panel212.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel212.Controls.Add(Me.chkIs26AllMonths)
        Me.Panel212.Location = New System.Drawing.Point(436, 196)
        Me.Panel212.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel212.Name = "Panel212"
        Me.Panel212.Size = New System.Drawing.Size(61, 32)
        Me.Panel212.TabIndex = 153
        Me.Panel212.TabStop = True
        '
        'chkIs26AllMonths
        '
        Me.chkIs26AllMonths.AutoSize = True
        Me.chkIs26AllMonths.Enabled = False
        Me.chkIs26AllMonths.Location = New System.Drawing.Point(21, 6)
        Me.chkIs26AllMonths.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs26AllMonths.Name = "chkIs26AllMonths"
        Me.chkIs26AllMonths.Size = New System.Drawing.Size(18, 17)
        Me.chkIs26AllMonths.TabIndex = 482
        Me.chkIs26AllMonths.TabStop = False
        Me.chkIs26AllMonths.UseVisualStyleBackColor = True
        '
        'Panel213
        '
        Me.Panel213.BackColor = System.Drawing.Color.Transparent
        Me.Panel213.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel213.Controls.Add(Me.DtpL26_Dob)
        Me.Panel213.Location = New System.Drawing.Point(344, 196)
        Me.Panel213.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel213.Name = "Panel213"
        Me.Panel213.Size = New System.Drawing.Size(94, 32)
        Me.Panel213.TabIndex = 152
        Me.Panel213.TabStop = True
        '
        'DtpL26_Dob
        '
        Me.DtpL26_Dob.AcceptsReturn = True
        Me.DtpL26_Dob.BackColor = System.Drawing.Color.White
        Me.DtpL26_Dob.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DtpL26_Dob.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DtpL26_Dob.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.DtpL26_Dob.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DtpL26_Dob.Location = New System.Drawing.Point(3, 6)
        Me.DtpL26_Dob.Margin = New System.Windows.Forms.Padding(4)
        Me.DtpL26_Dob.MaxLength = 10
        Me.DtpL26_Dob.Name = "DtpL26_Dob"
        Me.DtpL26_Dob.ReadOnly = True
        Me.DtpL26_Dob.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DtpL26_Dob.Size = New System.Drawing.Size(87, 16)
        Me.DtpL26_Dob.TabIndex = 45
        Me.DtpL26_Dob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel214
        '
        Me.Panel214.BackColor = System.Drawing.Color.Transparent
        Me.Panel214.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel214.Controls.Add(Me.txtL26_TIN)
        Me.Panel214.Location = New System.Drawing.Point(252, 196)
        Me.Panel214.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel214.Name = "Panel214"
        Me.Panel214.Size = New System.Drawing.Size(94, 32)
        Me.Panel214.TabIndex = 151
        Me.Panel214.TabStop = True
        '
        'txtL26_TIN
        '
        Me.txtL26_TIN.AcceptsReturn = True
        Me.txtL26_TIN.BackColor = System.Drawing.Color.White
        Me.txtL26_TIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL26_TIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL26_TIN.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL26_TIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL26_TIN.Location = New System.Drawing.Point(1, 6)
        Me.txtL26_TIN.Margin = New System.Windows.Forms.Padding(4)
        Me.txtL26_TIN.MaxLength = 11
        Me.txtL26_TIN.Name = "txtL26_TIN"
        Me.txtL26_TIN.ReadOnly = True
        Me.txtL26_TIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL26_TIN.Size = New System.Drawing.Size(88, 16)
        Me.txtL26_TIN.TabIndex = 44
        Me.txtL26_TIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel215
        '
        Me.Panel215.BackColor = System.Drawing.Color.Transparent
        Me.Panel215.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel215.Controls.Add(Me.txtL26_Name)
        Me.Panel215.Controls.Add(Me.Label70)
        Me.Panel215.Location = New System.Drawing.Point(7, 196)
        Me.Panel215.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel215.Name = "Panel215"
        Me.Panel215.Size = New System.Drawing.Size(246, 32)
        Me.Panel215.TabIndex = 150
        Me.Panel215.TabStop = True
        '
        'txtL26_Name
        '
        Me.txtL26_Name.BackColor = System.Drawing.Color.White
        Me.txtL26_Name.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL26_Name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL26_Name.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL26_Name.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL26_Name.Location = New System.Drawing.Point(23, 6)
        Me.txtL26_Name.Margin = New System.Windows.Forms.Padding(4)
        Me.txtL26_Name.MaxLength = 47
        Me.txtL26_Name.Name = "txtL26_Name"
        Me.txtL26_Name.ReadOnly = True
        Me.txtL26_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL26_Name.Size = New System.Drawing.Size(219, 16)
        Me.txtL26_Name.TabIndex = 43
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label70.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label70.Location = New System.Drawing.Point(0, 5)
        Me.Label70.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label70.Size = New System.Drawing.Size(23, 16)
        Me.Label70.TabIndex = 476
        Me.Label70.Text = "32"
        '
        'Panel216
        '
        Me.Panel216.BackColor = System.Drawing.Color.Transparent
        Me.Panel216.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel216.Controls.Add(Me.chkIs25Nov)
        Me.Panel216.Location = New System.Drawing.Point(913, 165)
        Me.Panel216.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel216.Name = "Panel216"
        Me.Panel216.Size = New System.Drawing.Size(43, 32)
        Me.Panel216.TabIndex = 148
        Me.Panel216.TabStop = True
        '
        'chkIs25Nov
        '
        Me.chkIs25Nov.AutoSize = True
        Me.chkIs25Nov.Enabled = False
        Me.chkIs25Nov.Location = New System.Drawing.Point(13, 6)
        Me.chkIs25Nov.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs25Nov.Name = "chkIs25Nov"
        Me.chkIs25Nov.Size = New System.Drawing.Size(18, 17)
        Me.chkIs25Nov.TabIndex = 483
        Me.chkIs25Nov.TabStop = False
        Me.chkIs25Nov.UseVisualStyleBackColor = True
        '
        'Panel141
        '
        Me.Panel141.BackColor = System.Drawing.Color.Transparent
        Me.Panel141.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel141.Controls.Add(Me.Label62)
        Me.Panel141.Location = New System.Drawing.Point(916, 130)
        Me.Panel141.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel141.Name = "Panel141"
        Me.Panel141.Size = New System.Drawing.Size(45, 29)
        Me.Panel141.TabIndex = 1803
        Me.Panel141.TabStop = True
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label62.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label62.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label62.Location = New System.Drawing.Point(5, 5)
        Me.Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label62.Size = New System.Drawing.Size(31, 16)
        Me.Label62.TabIndex = 475
        Me.Label62.Text = "Nov"
        '
        'chkIs26Dec
        '
        Me.chkIs26Dec.AutoSize = True
        Me.chkIs26Dec.Enabled = False
        Me.chkIs26Dec.Location = New System.Drawing.Point(13, 6)
        Me.chkIs26Dec.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs26Dec.Name = "chkIs26Dec"
        Me.chkIs26Dec.Size = New System.Drawing.Size(18, 17)
        Me.chkIs26Dec.TabIndex = 483
        Me.chkIs26Dec.TabStop = False
        Me.chkIs26Dec.UseVisualStyleBackColor = True
        '
        'Panel76
        '
        Me.Panel76.BackColor = System.Drawing.Color.Transparent
        Me.Panel76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel76.Controls.Add(Me.chkIs27Mar)
        Me.Panel76.Location = New System.Drawing.Point(580, 226)
        Me.Panel76.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel76.Name = "Panel76"
        Me.Panel76.Size = New System.Drawing.Size(43, 32)
        Me.Panel76.TabIndex = 172
        Me.Panel76.TabStop = True
        '
        'chkIs27Mar
        '
        Me.chkIs27Mar.AutoSize = True
        Me.chkIs27Mar.Enabled = False
        Me.chkIs27Mar.Location = New System.Drawing.Point(13, 6)
        Me.chkIs27Mar.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs27Mar.Name = "chkIs27Mar"
        Me.chkIs27Mar.Size = New System.Drawing.Size(18, 17)
        Me.chkIs27Mar.TabIndex = 483
        Me.chkIs27Mar.TabStop = False
        Me.chkIs27Mar.UseVisualStyleBackColor = True
        '
        'Panel77
        '
        Me.Panel77.BackColor = System.Drawing.Color.Transparent
        Me.Panel77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel77.Controls.Add(Me.chkIs27Feb)
        Me.Panel77.Location = New System.Drawing.Point(537, 226)
        Me.Panel77.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel77.Name = "Panel77"
        Me.Panel77.Size = New System.Drawing.Size(43, 32)
        Me.Panel77.TabIndex = 171
        Me.Panel77.TabStop = True
        '
        'chkIs27Feb
        '
        Me.chkIs27Feb.AutoSize = True
        Me.chkIs27Feb.Enabled = False
        Me.chkIs27Feb.Location = New System.Drawing.Point(13, 6)
        Me.chkIs27Feb.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs27Feb.Name = "chkIs27Feb"
        Me.chkIs27Feb.Size = New System.Drawing.Size(18, 17)
        Me.chkIs27Feb.TabIndex = 483
        Me.chkIs27Feb.TabStop = False
        Me.chkIs27Feb.UseVisualStyleBackColor = True
        '
        'Panel78
        '
        Me.Panel78.BackColor = System.Drawing.Color.Transparent
        Me.Panel78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel78.Controls.Add(Me.chkIs27June)
        Me.Panel78.Location = New System.Drawing.Point(705, 226)
        Me.Panel78.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel78.Name = "Panel78"
        Me.Panel78.Size = New System.Drawing.Size(43, 32)
        Me.Panel78.TabIndex = 175
        Me.Panel78.TabStop = True
        '
        'chkIs27June
        '
        Me.chkIs27June.AutoSize = True
        Me.chkIs27June.Enabled = False
        Me.chkIs27June.Location = New System.Drawing.Point(13, 6)
        Me.chkIs27June.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs27June.Name = "chkIs27June"
        Me.chkIs27June.Size = New System.Drawing.Size(18, 17)
        Me.chkIs27June.TabIndex = 483
        Me.chkIs27June.TabStop = False
        Me.chkIs27June.UseVisualStyleBackColor = True
        '
        'Panel79
        '
        Me.Panel79.BackColor = System.Drawing.Color.Transparent
        Me.Panel79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel79.Controls.Add(Me.chkIs27Jan)
        Me.Panel79.Location = New System.Drawing.Point(495, 226)
        Me.Panel79.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel79.Name = "Panel79"
        Me.Panel79.Size = New System.Drawing.Size(43, 32)
        Me.Panel79.TabIndex = 170
        Me.Panel79.TabStop = True
        '
        'chkIs27Jan
        '
        Me.chkIs27Jan.AutoSize = True
        Me.chkIs27Jan.Enabled = False
        Me.chkIs27Jan.Location = New System.Drawing.Point(13, 6)
        Me.chkIs27Jan.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs27Jan.Name = "chkIs27Jan"
        Me.chkIs27Jan.Size = New System.Drawing.Size(18, 17)
        Me.chkIs27Jan.TabIndex = 483
        Me.chkIs27Jan.TabStop = False
        Me.chkIs27Jan.UseVisualStyleBackColor = True
        '
        'Panel80
        '
        Me.Panel80.BackColor = System.Drawing.Color.Transparent
        Me.Panel80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel80.Controls.Add(Me.chkIs27AllMonths)
        Me.Panel80.Location = New System.Drawing.Point(436, 226)
        Me.Panel80.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel80.Name = "Panel80"
        Me.Panel80.Size = New System.Drawing.Size(61, 32)
        Me.Panel80.TabIndex = 169
        Me.Panel80.TabStop = True
        '
        'chkIs27AllMonths
        '
        Me.chkIs27AllMonths.AutoSize = True
        Me.chkIs27AllMonths.Enabled = False
        Me.chkIs27AllMonths.Location = New System.Drawing.Point(21, 6)
        Me.chkIs27AllMonths.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs27AllMonths.Name = "chkIs27AllMonths"
        Me.chkIs27AllMonths.Size = New System.Drawing.Size(18, 17)
        Me.chkIs27AllMonths.TabIndex = 482
        Me.chkIs27AllMonths.TabStop = False
        Me.chkIs27AllMonths.UseVisualStyleBackColor = True
        '
        'Panel81
        '
        Me.Panel81.BackColor = System.Drawing.Color.Transparent
        Me.Panel81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel81.Controls.Add(Me.DtpL27_Dob)
        Me.Panel81.Location = New System.Drawing.Point(344, 226)
        Me.Panel81.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel81.Name = "Panel81"
        Me.Panel81.Size = New System.Drawing.Size(94, 32)
        Me.Panel81.TabIndex = 168
        Me.Panel81.TabStop = True
        '
        'DtpL27_Dob
        '
        Me.DtpL27_Dob.AcceptsReturn = True
        Me.DtpL27_Dob.BackColor = System.Drawing.Color.White
        Me.DtpL27_Dob.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DtpL27_Dob.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DtpL27_Dob.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.DtpL27_Dob.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DtpL27_Dob.Location = New System.Drawing.Point(3, 6)
        Me.DtpL27_Dob.Margin = New System.Windows.Forms.Padding(4)
        Me.DtpL27_Dob.MaxLength = 10
        Me.DtpL27_Dob.Name = "DtpL27_Dob"
        Me.DtpL27_Dob.ReadOnly = True
        Me.DtpL27_Dob.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DtpL27_Dob.Size = New System.Drawing.Size(87, 16)
        Me.DtpL27_Dob.TabIndex = 48
        Me.DtpL27_Dob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel82
        '
        Me.Panel82.BackColor = System.Drawing.Color.Transparent
        Me.Panel82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel82.Controls.Add(Me.txtL27_TIN)
        Me.Panel82.Location = New System.Drawing.Point(252, 226)
        Me.Panel82.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel82.Name = "Panel82"
        Me.Panel82.Size = New System.Drawing.Size(94, 32)
        Me.Panel82.TabIndex = 167
        Me.Panel82.TabStop = True
        '
        'txtL27_TIN
        '
        Me.txtL27_TIN.AcceptsReturn = True
        Me.txtL27_TIN.BackColor = System.Drawing.Color.White
        Me.txtL27_TIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL27_TIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL27_TIN.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL27_TIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL27_TIN.Location = New System.Drawing.Point(1, 6)
        Me.txtL27_TIN.Margin = New System.Windows.Forms.Padding(4)
        Me.txtL27_TIN.MaxLength = 11
        Me.txtL27_TIN.Name = "txtL27_TIN"
        Me.txtL27_TIN.ReadOnly = True
        Me.txtL27_TIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL27_TIN.Size = New System.Drawing.Size(88, 16)
        Me.txtL27_TIN.TabIndex = 47
        Me.txtL27_TIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel83
        '
        Me.Panel83.BackColor = System.Drawing.Color.Transparent
        Me.Panel83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel83.Controls.Add(Me.txtL27_Name)
        Me.Panel83.Controls.Add(Me.Label68)
        Me.Panel83.Location = New System.Drawing.Point(7, 226)
        Me.Panel83.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel83.Name = "Panel83"
        Me.Panel83.Size = New System.Drawing.Size(246, 32)
        Me.Panel83.TabIndex = 166
        Me.Panel83.TabStop = True
        '
        'txtL27_Name
        '
        Me.txtL27_Name.BackColor = System.Drawing.Color.White
        Me.txtL27_Name.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL27_Name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL27_Name.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL27_Name.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL27_Name.Location = New System.Drawing.Point(23, 6)
        Me.txtL27_Name.Margin = New System.Windows.Forms.Padding(4)
        Me.txtL27_Name.MaxLength = 47
        Me.txtL27_Name.Name = "txtL27_Name"
        Me.txtL27_Name.ReadOnly = True
        Me.txtL27_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL27_Name.Size = New System.Drawing.Size(219, 16)
        Me.txtL27_Name.TabIndex = 46
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label68.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label68.Location = New System.Drawing.Point(0, 5)
        Me.Label68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label68.Size = New System.Drawing.Size(23, 16)
        Me.Label68.TabIndex = 476
        Me.Label68.Text = "33"
        '
        'Panel217
        '
        Me.Panel217.BackColor = System.Drawing.Color.Transparent
        Me.Panel217.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel217.Controls.Add(Me.chkIs25Oct)
        Me.Panel217.Location = New System.Drawing.Point(872, 165)
        Me.Panel217.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel217.Name = "Panel217"
        Me.Panel217.Size = New System.Drawing.Size(43, 32)
        Me.Panel217.TabIndex = 147
        Me.Panel217.TabStop = True
        '
        'chkIs25Oct
        '
        Me.chkIs25Oct.AutoSize = True
        Me.chkIs25Oct.Enabled = False
        Me.chkIs25Oct.Location = New System.Drawing.Point(13, 6)
        Me.chkIs25Oct.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs25Oct.Name = "chkIs25Oct"
        Me.chkIs25Oct.Size = New System.Drawing.Size(18, 17)
        Me.chkIs25Oct.TabIndex = 483
        Me.chkIs25Oct.TabStop = False
        Me.chkIs25Oct.UseVisualStyleBackColor = True
        '
        'Panel85
        '
        Me.Panel85.BackColor = System.Drawing.Color.Transparent
        Me.Panel85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel85.Controls.Add(Me.chkIs26Nov)
        Me.Panel85.Location = New System.Drawing.Point(913, 196)
        Me.Panel85.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel85.Name = "Panel85"
        Me.Panel85.Size = New System.Drawing.Size(43, 32)
        Me.Panel85.TabIndex = 164
        Me.Panel85.TabStop = True
        '
        'chkIs26Nov
        '
        Me.chkIs26Nov.AutoSize = True
        Me.chkIs26Nov.Enabled = False
        Me.chkIs26Nov.Location = New System.Drawing.Point(13, 6)
        Me.chkIs26Nov.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs26Nov.Name = "chkIs26Nov"
        Me.chkIs26Nov.Size = New System.Drawing.Size(18, 17)
        Me.chkIs26Nov.TabIndex = 483
        Me.chkIs26Nov.TabStop = False
        Me.chkIs26Nov.UseVisualStyleBackColor = True
        '
        'Panel86
        '
        Me.Panel86.BackColor = System.Drawing.Color.Transparent
        Me.Panel86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel86.Controls.Add(Me.chkIs26Oct)
        Me.Panel86.Location = New System.Drawing.Point(872, 196)
        Me.Panel86.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel86.Name = "Panel86"
        Me.Panel86.Size = New System.Drawing.Size(43, 32)
        Me.Panel86.TabIndex = 163
        Me.Panel86.TabStop = True
        '
        'chkIs26Oct
        '
        Me.chkIs26Oct.AutoSize = True
        Me.chkIs26Oct.Enabled = False
        Me.chkIs26Oct.Location = New System.Drawing.Point(13, 6)
        Me.chkIs26Oct.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs26Oct.Name = "chkIs26Oct"
        Me.chkIs26Oct.Size = New System.Drawing.Size(18, 17)
        Me.chkIs26Oct.TabIndex = 483
        Me.chkIs26Oct.TabStop = False
        Me.chkIs26Oct.UseVisualStyleBackColor = True
        '
        'Panel87
        '
        Me.Panel87.BackColor = System.Drawing.Color.Transparent
        Me.Panel87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel87.Controls.Add(Me.chkIs26Sep)
        Me.Panel87.Location = New System.Drawing.Point(829, 196)
        Me.Panel87.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel87.Name = "Panel87"
        Me.Panel87.Size = New System.Drawing.Size(43, 32)
        Me.Panel87.TabIndex = 162
        Me.Panel87.TabStop = True
        '
        'chkIs26Sep
        '
        Me.chkIs26Sep.AutoSize = True
        Me.chkIs26Sep.Enabled = False
        Me.chkIs26Sep.Location = New System.Drawing.Point(13, 6)
        Me.chkIs26Sep.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs26Sep.Name = "chkIs26Sep"
        Me.chkIs26Sep.Size = New System.Drawing.Size(18, 17)
        Me.chkIs26Sep.TabIndex = 483
        Me.chkIs26Sep.TabStop = False
        Me.chkIs26Sep.UseVisualStyleBackColor = True
        '
        'Panel88
        '
        Me.Panel88.BackColor = System.Drawing.Color.Transparent
        Me.Panel88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel88.Controls.Add(Me.chkIs26Aug)
        Me.Panel88.Location = New System.Drawing.Point(788, 196)
        Me.Panel88.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel88.Name = "Panel88"
        Me.Panel88.Size = New System.Drawing.Size(43, 32)
        Me.Panel88.TabIndex = 161
        Me.Panel88.TabStop = True
        '
        'chkIs26Aug
        '
        Me.chkIs26Aug.AutoSize = True
        Me.chkIs26Aug.Enabled = False
        Me.chkIs26Aug.Location = New System.Drawing.Point(13, 6)
        Me.chkIs26Aug.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs26Aug.Name = "chkIs26Aug"
        Me.chkIs26Aug.Size = New System.Drawing.Size(18, 17)
        Me.chkIs26Aug.TabIndex = 483
        Me.chkIs26Aug.TabStop = False
        Me.chkIs26Aug.UseVisualStyleBackColor = True
        '
        'Panel89
        '
        Me.Panel89.BackColor = System.Drawing.Color.Transparent
        Me.Panel89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel89.Controls.Add(Me.chkIs26Dec)
        Me.Panel89.Location = New System.Drawing.Point(955, 196)
        Me.Panel89.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel89.Name = "Panel89"
        Me.Panel89.Size = New System.Drawing.Size(43, 32)
        Me.Panel89.TabIndex = 165
        Me.Panel89.TabStop = True
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Transparent
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.chkIs17May)
        Me.Panel10.Location = New System.Drawing.Point(657, 159)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(45, 39)
        Me.Panel10.TabIndex = 15
        Me.Panel10.TabStop = True
        '
        'chkIs17May
        '
        Me.chkIs17May.AutoSize = True
        Me.chkIs17May.Enabled = False
        Me.chkIs17May.Location = New System.Drawing.Point(13, 11)
        Me.chkIs17May.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs17May.Name = "chkIs17May"
        Me.chkIs17May.Size = New System.Drawing.Size(18, 17)
        Me.chkIs17May.TabIndex = 483
        Me.chkIs17May.TabStop = False
        Me.chkIs17May.UseVisualStyleBackColor = True
        '
        'Panel225
        '
        Me.Panel225.BackColor = System.Drawing.Color.Transparent
        Me.Panel225.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel225.Controls.Add(Me.chkIs25Feb)
        Me.Panel225.Location = New System.Drawing.Point(537, 165)
        Me.Panel225.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel225.Name = "Panel225"
        Me.Panel225.Size = New System.Drawing.Size(43, 32)
        Me.Panel225.TabIndex = 139
        Me.Panel225.TabStop = True
        '
        'chkIs25Feb
        '
        Me.chkIs25Feb.AutoSize = True
        Me.chkIs25Feb.Enabled = False
        Me.chkIs25Feb.Location = New System.Drawing.Point(13, 6)
        Me.chkIs25Feb.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs25Feb.Name = "chkIs25Feb"
        Me.chkIs25Feb.Size = New System.Drawing.Size(18, 17)
        Me.chkIs25Feb.TabIndex = 483
        Me.chkIs25Feb.TabStop = False
        Me.chkIs25Feb.UseVisualStyleBackColor = True
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Transparent
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.chkIs17Mar)
        Me.Panel17.Location = New System.Drawing.Point(571, 159)
        Me.Panel17.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(45, 39)
        Me.Panel17.TabIndex = 13
        Me.Panel17.TabStop = True
        '
        'chkIs17Mar
        '
        Me.chkIs17Mar.AutoSize = True
        Me.chkIs17Mar.Enabled = False
        Me.chkIs17Mar.Location = New System.Drawing.Point(13, 11)
        Me.chkIs17Mar.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs17Mar.Name = "chkIs17Mar"
        Me.chkIs17Mar.Size = New System.Drawing.Size(18, 17)
        Me.chkIs17Mar.TabIndex = 483
        Me.chkIs17Mar.TabStop = False
        Me.chkIs17Mar.UseVisualStyleBackColor = True
        '
        'Panel224
        '
        Me.Panel224.BackColor = System.Drawing.Color.Transparent
        Me.Panel224.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel224.Controls.Add(Me.chkIs25Mar)
        Me.Panel224.Location = New System.Drawing.Point(580, 165)
        Me.Panel224.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel224.Name = "Panel224"
        Me.Panel224.Size = New System.Drawing.Size(43, 32)
        Me.Panel224.TabIndex = 140
        Me.Panel224.TabStop = True
        '
        'chkIs25Mar
        '
        Me.chkIs25Mar.AutoSize = True
        Me.chkIs25Mar.Enabled = False
        Me.chkIs25Mar.Location = New System.Drawing.Point(13, 6)
        Me.chkIs25Mar.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs25Mar.Name = "chkIs25Mar"
        Me.chkIs25Mar.Size = New System.Drawing.Size(18, 17)
        Me.chkIs25Mar.TabIndex = 483
        Me.chkIs25Mar.TabStop = False
        Me.chkIs25Mar.UseVisualStyleBackColor = True
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.Transparent
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.chkIs17April)
        Me.Panel15.Location = New System.Drawing.Point(613, 159)
        Me.Panel15.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(45, 39)
        Me.Panel15.TabIndex = 14
        Me.Panel15.TabStop = True
        '
        'chkIs17April
        '
        Me.chkIs17April.AutoSize = True
        Me.chkIs17April.Enabled = False
        Me.chkIs17April.Location = New System.Drawing.Point(12, 11)
        Me.chkIs17April.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs17April.Name = "chkIs17April"
        Me.chkIs17April.Size = New System.Drawing.Size(18, 17)
        Me.chkIs17April.TabIndex = 483
        Me.chkIs17April.TabStop = False
        Me.chkIs17April.UseVisualStyleBackColor = True
        '
        'Panel223
        '
        Me.Panel223.BackColor = System.Drawing.Color.Transparent
        Me.Panel223.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel223.Controls.Add(Me.chkIs25April)
        Me.Panel223.Location = New System.Drawing.Point(621, 165)
        Me.Panel223.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel223.Name = "Panel223"
        Me.Panel223.Size = New System.Drawing.Size(43, 32)
        Me.Panel223.TabIndex = 141
        Me.Panel223.TabStop = True
        '
        'chkIs25April
        '
        Me.chkIs25April.AutoSize = True
        Me.chkIs25April.Enabled = False
        Me.chkIs25April.Location = New System.Drawing.Point(13, 6)
        Me.chkIs25April.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs25April.Name = "chkIs25April"
        Me.chkIs25April.Size = New System.Drawing.Size(18, 17)
        Me.chkIs25April.TabIndex = 483
        Me.chkIs25April.TabStop = False
        Me.chkIs25April.UseVisualStyleBackColor = True
        '
        'txtL25_Name
        '
        Me.txtL25_Name.BackColor = System.Drawing.Color.White
        Me.txtL25_Name.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL25_Name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL25_Name.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL25_Name.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL25_Name.Location = New System.Drawing.Point(23, 6)
        Me.txtL25_Name.Margin = New System.Windows.Forms.Padding(4)
        Me.txtL25_Name.MaxLength = 47
        Me.txtL25_Name.Name = "txtL25_Name"
        Me.txtL25_Name.ReadOnly = True
        Me.txtL25_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL25_Name.Size = New System.Drawing.Size(219, 16)
        Me.txtL25_Name.TabIndex = 40
        '
        'Panel139
        '
        Me.Panel139.BackColor = System.Drawing.Color.Transparent
        Me.Panel139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel139.Controls.Add(Me.Label60)
        Me.Panel139.Location = New System.Drawing.Point(657, 130)
        Me.Panel139.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel139.Name = "Panel139"
        Me.Panel139.Size = New System.Drawing.Size(45, 29)
        Me.Panel139.TabIndex = 1797
        Me.Panel139.TabStop = True
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label60.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label60.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label60.Location = New System.Drawing.Point(5, 5)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label60.Size = New System.Drawing.Size(33, 16)
        Me.Label60.TabIndex = 475
        Me.Label60.Text = "May"
        '
        'Panel218
        '
        Me.Panel218.BackColor = System.Drawing.Color.Transparent
        Me.Panel218.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel218.Controls.Add(Me.chkIs25Sep)
        Me.Panel218.Location = New System.Drawing.Point(829, 165)
        Me.Panel218.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel218.Name = "Panel218"
        Me.Panel218.Size = New System.Drawing.Size(43, 32)
        Me.Panel218.TabIndex = 146
        Me.Panel218.TabStop = True
        '
        'chkIs25Sep
        '
        Me.chkIs25Sep.AutoSize = True
        Me.chkIs25Sep.Enabled = False
        Me.chkIs25Sep.Location = New System.Drawing.Point(13, 6)
        Me.chkIs25Sep.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs25Sep.Name = "chkIs25Sep"
        Me.chkIs25Sep.Size = New System.Drawing.Size(18, 17)
        Me.chkIs25Sep.TabIndex = 483
        Me.chkIs25Sep.TabStop = False
        Me.chkIs25Sep.UseVisualStyleBackColor = True
        '
        'Panel221
        '
        Me.Panel221.BackColor = System.Drawing.Color.Transparent
        Me.Panel221.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel221.Controls.Add(Me.chkIs25July)
        Me.Panel221.Location = New System.Drawing.Point(747, 165)
        Me.Panel221.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel221.Name = "Panel221"
        Me.Panel221.Size = New System.Drawing.Size(43, 32)
        Me.Panel221.TabIndex = 144
        Me.Panel221.TabStop = True
        '
        'chkIs25July
        '
        Me.chkIs25July.AutoSize = True
        Me.chkIs25July.Enabled = False
        Me.chkIs25July.Location = New System.Drawing.Point(13, 6)
        Me.chkIs25July.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs25July.Name = "chkIs25July"
        Me.chkIs25July.Size = New System.Drawing.Size(18, 17)
        Me.chkIs25July.TabIndex = 483
        Me.chkIs25July.TabStop = False
        Me.chkIs25July.UseVisualStyleBackColor = True
        '
        'Panel135
        '
        Me.Panel135.BackColor = System.Drawing.Color.Transparent
        Me.Panel135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel135.Controls.Add(Me.Label56)
        Me.Panel135.Location = New System.Drawing.Point(571, 130)
        Me.Panel135.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel135.Name = "Panel135"
        Me.Panel135.Size = New System.Drawing.Size(45, 29)
        Me.Panel135.TabIndex = 1795
        Me.Panel135.TabStop = True
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label56.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label56.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label56.Location = New System.Drawing.Point(5, 5)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label56.Size = New System.Drawing.Size(31, 16)
        Me.Label56.TabIndex = 475
        Me.Label56.Text = "Mar"
        '
        'Panel220
        '
        Me.Panel220.BackColor = System.Drawing.Color.Transparent
        Me.Panel220.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel220.Controls.Add(Me.chkIs25Dec)
        Me.Panel220.Location = New System.Drawing.Point(955, 165)
        Me.Panel220.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel220.Name = "Panel220"
        Me.Panel220.Size = New System.Drawing.Size(43, 32)
        Me.Panel220.TabIndex = 149
        Me.Panel220.TabStop = True
        '
        'chkIs25Dec
        '
        Me.chkIs25Dec.AutoSize = True
        Me.chkIs25Dec.Enabled = False
        Me.chkIs25Dec.Location = New System.Drawing.Point(13, 6)
        Me.chkIs25Dec.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs25Dec.Name = "chkIs25Dec"
        Me.chkIs25Dec.Size = New System.Drawing.Size(18, 17)
        Me.chkIs25Dec.TabIndex = 483
        Me.chkIs25Dec.TabStop = False
        Me.chkIs25Dec.UseVisualStyleBackColor = True
        '
        'Panel132
        '
        Me.Panel132.BackColor = System.Drawing.Color.Transparent
        Me.Panel132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel132.Controls.Add(Me.Label125)
        Me.Panel132.Location = New System.Drawing.Point(484, 130)
        Me.Panel132.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel132.Name = "Panel132"
        Me.Panel132.Size = New System.Drawing.Size(45, 29)
        Me.Panel132.TabIndex = 1793
        Me.Panel132.TabStop = True
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.BackColor = System.Drawing.Color.Transparent
        Me.Label125.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label125.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label125.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label125.Location = New System.Drawing.Point(5, 5)
        Me.Label125.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label125.Size = New System.Drawing.Size(29, 16)
        Me.Label125.TabIndex = 475
        Me.Label125.Text = "Jan"
        '
        'Panel219
        '
        Me.Panel219.BackColor = System.Drawing.Color.Transparent
        Me.Panel219.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel219.Controls.Add(Me.chkIs25Aug)
        Me.Panel219.Location = New System.Drawing.Point(788, 165)
        Me.Panel219.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel219.Name = "Panel219"
        Me.Panel219.Size = New System.Drawing.Size(43, 32)
        Me.Panel219.TabIndex = 145
        Me.Panel219.TabStop = True
        '
        'chkIs25Aug
        '
        Me.chkIs25Aug.AutoSize = True
        Me.chkIs25Aug.Enabled = False
        Me.chkIs25Aug.Location = New System.Drawing.Point(13, 6)
        Me.chkIs25Aug.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs25Aug.Name = "chkIs25Aug"
        Me.chkIs25Aug.Size = New System.Drawing.Size(18, 17)
        Me.chkIs25Aug.TabIndex = 483
        Me.chkIs25Aug.TabStop = False
        Me.chkIs25Aug.UseVisualStyleBackColor = True
        '
        'Panel134
        '
        Me.Panel134.BackColor = System.Drawing.Color.Transparent
        Me.Panel134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel134.Controls.Add(Me.Label55)
        Me.Panel134.Location = New System.Drawing.Point(613, 130)
        Me.Panel134.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel134.Name = "Panel134"
        Me.Panel134.Size = New System.Drawing.Size(45, 29)
        Me.Panel134.TabIndex = 1796
        Me.Panel134.TabStop = True
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label55.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label55.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label55.Location = New System.Drawing.Point(7, 5)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label55.Size = New System.Drawing.Size(29, 16)
        Me.Label55.TabIndex = 475
        Me.Label55.Text = "Apr"
    End Sub

End Class
