Partial Class IrsForm1095Buc
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Me.TabPage3.Controls.Add(Me.Panel89)
        Me.TabPage3.Controls.Add(Me.Panel90)
        Me.TabPage3.Controls.Add(Me.Panel206)
        Me.TabPage3.Controls.Add(Me.Panel207)
        Me.TabPage3.Controls.Add(Me.Panel208)
        Me.TabPage3.Controls.Add(Me.Panel209)
        Me.TabPage3.Controls.Add(Me.Panel210)
        Me.TabPage3.Controls.Add(Me.Panel211)
        Me.TabPage3.Controls.Add(Me.Panel212)
        Me.TabPage3.Controls.Add(Me.Panel213)
        Me.TabPage3.Controls.Add(Me.Panel214)
        Me.TabPage3.Controls.Add(Me.Panel215)
        Me.TabPage3.Controls.Add(Me.Panel216)
        Me.TabPage3.Controls.Add(Me.Panel217)
        Me.TabPage3.Controls.Add(Me.Panel218)
        Me.TabPage3.Controls.Add(Me.Panel219)
        Me.TabPage3.Controls.Add(Me.Panel220)
        Me.TabPage3.Controls.Add(Me.Panel221)
        Me.TabPage3.Controls.Add(Me.Panel222)
        Me.TabPage3.Controls.Add(Me.Panel223)
        Me.TabPage3.Controls.Add(Me.Panel224)
        Me.TabPage3.Controls.Add(Me.Panel225)
        Me.TabPage3.Controls.Add(Me.Panel226)
        Me.TabPage3.Controls.Add(Me.Panel227)
        Me.TabPage3.Controls.Add(Me.Panel228)
        Me.TabPage3.Controls.Add(Me.Panel229)
        Me.TabPage3.Controls.Add(Me.Panel230)
        Me.TabPage3.Controls.Add(Me.Panel231)
        Me.TabPage3.Controls.Add(Me.Panel232)
        Me.TabPage3.Controls.Add(Me.Panel233)
        Me.TabPage3.Controls.Add(Me.Panel234)
        Me.TabPage3.Controls.Add(Me.Panel235)
        Me.TabPage3.Controls.Add(Me.Panel236)
        Me.TabPage3.Controls.Add(Me.Panel237)
        Me.TabPage3.Controls.Add(Me.Panel238)
        Me.TabPage3.Controls.Add(Me.Panel239)
        Me.TabPage3.Controls.Add(Me.Panel240)
        Me.TabPage3.Controls.Add(Me.Panel241)
        Me.TabPage3.Controls.Add(Me.Panel242)
        Me.TabPage3.Controls.Add(Me.Panel243)
        Me.TabPage3.Controls.Add(Me.Panel244)
        Me.TabPage3.Controls.Add(Me.Panel245)
        Me.TabPage3.Controls.Add(Me.Panel246)
        Me.TabPage3.Controls.Add(Me.Panel247)
        Me.TabPage3.Controls.Add(Me.Panel248)
        Me.TabPage3.Controls.Add(Me.Panel249)
        Me.TabPage3.Controls.Add(Me.Panel250)
        Me.TabPage3.Controls.Add(Me.Panel251)
        Me.TabPage3.Controls.Add(Me.Panel252)
        Me.TabPage3.Controls.Add(Me.Panel253)
        Me.TabPage3.Controls.Add(Me.Panel254)
        Me.TabPage3.Controls.Add(Me.Panel255)
        Me.TabPage3.Controls.Add(Me.Panel258)
        Me.TabPage3.Controls.Add(Me.Panel273)
        Me.TabPage3.Controls.Add(Me.Panel274)
        Me.TabPage3.Controls.Add(Me.Panel276)
        Me.TabPage3.Controls.Add(Me.Panel277)
        Me.TabPage3.Controls.Add(Me.Panel278)
        Me.TabPage3.Controls.Add(Me.Panel279)
        Me.TabPage3.Controls.Add(Me.Panel280)
        Me.TabPage3.Controls.Add(Me.Panel293)
        Me.TabPage3.Controls.Add(Me.Panel309)
        Me.TabPage3.Controls.Add(Me.Panel325)
        Me.TabPage3.Controls.Add(Me.Panel341)
        Me.TabPage3.Controls.Add(Me.Panel357)
        Me.TabPage3.Controls.Add(Me.Panel64)
        Me.TabPage3.Controls.Add(Me.Panel80)
        Me.TabPage3.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage3.Size = New System.Drawing.Size(1012, 485)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "                    Part IV (continued)                    "
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.Color.Transparent
        Me.Label93.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label93.ForeColor = System.Drawing.Color.Black
        Me.Label93.Location = New System.Drawing.Point(4, 10)
        Me.Label93.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label93.Size = New System.Drawing.Size(290, 18)
        Me.Label93.TabIndex = 1918
        Me.Label93.Text = "Part IV:  Covered Individuals (continued)"
        '
        'Panel281
        '
        Me.Panel281.BackColor = System.Drawing.Color.Transparent
        Me.Panel281.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel281.Controls.Add(Me.chkIs34Nov)
        Me.Panel281.Location = New System.Drawing.Point(913, 442)
        Me.Panel281.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel281.Name = "Panel281"
        Me.Panel281.Size = New System.Drawing.Size(43, 32)
        Me.Panel281.TabIndex = 292
        Me.Panel281.TabStop = True
        '
        'chkIs34Nov
        '
        Me.chkIs34Nov.AutoSize = True
        Me.chkIs34Nov.Enabled = False
        Me.chkIs34Nov.Location = New System.Drawing.Point(13, 6)
        Me.chkIs34Nov.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs34Nov.Name = "chkIs34Nov"
        Me.chkIs34Nov.Size = New System.Drawing.Size(18, 17)
        Me.chkIs34Nov.TabIndex = 483
        Me.chkIs34Nov.TabStop = False
        Me.chkIs34Nov.UseVisualStyleBackColor = True
        '
        'Panel282
        '
        Me.Panel282.BackColor = System.Drawing.Color.Transparent
        Me.Panel282.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel282.Controls.Add(Me.chkIs34Oct)
        Me.Panel282.Location = New System.Drawing.Point(872, 442)
        Me.Panel282.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel282.Name = "Panel282"
        Me.Panel282.Size = New System.Drawing.Size(43, 32)
        Me.Panel282.TabIndex = 291
        Me.Panel282.TabStop = True
        '
        'chkIs34Oct
        '
        Me.chkIs34Oct.AutoSize = True
        Me.chkIs34Oct.Enabled = False
        Me.chkIs34Oct.Location = New System.Drawing.Point(13, 6)
        Me.chkIs34Oct.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs34Oct.Name = "chkIs34Oct"
        Me.chkIs34Oct.Size = New System.Drawing.Size(18, 17)
        Me.chkIs34Oct.TabIndex = 483
        Me.chkIs34Oct.TabStop = False
        Me.chkIs34Oct.UseVisualStyleBackColor = True
        '
        'Panel283
        '
        Me.Panel283.BackColor = System.Drawing.Color.Transparent
        Me.Panel283.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel283.Controls.Add(Me.chkIs34Sep)
        Me.Panel283.Location = New System.Drawing.Point(829, 442)
        Me.Panel283.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel283.Name = "Panel283"
        Me.Panel283.Size = New System.Drawing.Size(43, 32)
        Me.Panel283.TabIndex = 290
        Me.Panel283.TabStop = True
        '
        'chkIs34Sep
        '
        Me.chkIs34Sep.AutoSize = True
        Me.chkIs34Sep.Enabled = False
        Me.chkIs34Sep.Location = New System.Drawing.Point(13, 6)
        Me.chkIs34Sep.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs34Sep.Name = "chkIs34Sep"
        Me.chkIs34Sep.Size = New System.Drawing.Size(18, 17)
        Me.chkIs34Sep.TabIndex = 483
        Me.chkIs34Sep.TabStop = False
        Me.chkIs34Sep.UseVisualStyleBackColor = True
        '
        'Panel284
        '
        Me.Panel284.BackColor = System.Drawing.Color.Transparent
        Me.Panel284.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel284.Controls.Add(Me.chkIs34Aug)
        Me.Panel284.Location = New System.Drawing.Point(788, 442)
        Me.Panel284.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel284.Name = "Panel284"
        Me.Panel284.Size = New System.Drawing.Size(43, 32)
        Me.Panel284.TabIndex = 289
        Me.Panel284.TabStop = True
        '
        'chkIs34Aug
        '
        Me.chkIs34Aug.AutoSize = True
        Me.chkIs34Aug.Enabled = False
        Me.chkIs34Aug.Location = New System.Drawing.Point(13, 6)
        Me.chkIs34Aug.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs34Aug.Name = "chkIs34Aug"
        Me.chkIs34Aug.Size = New System.Drawing.Size(18, 17)
        Me.chkIs34Aug.TabIndex = 483
        Me.chkIs34Aug.TabStop = False
        Me.chkIs34Aug.UseVisualStyleBackColor = True
        '
        'Panel285
        '
        Me.Panel285.BackColor = System.Drawing.Color.Transparent
        Me.Panel285.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel285.Controls.Add(Me.chkIs34Dec)
        Me.Panel285.Location = New System.Drawing.Point(955, 442)
        Me.Panel285.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel285.Name = "Panel285"
        Me.Panel285.Size = New System.Drawing.Size(43, 32)
        Me.Panel285.TabIndex = 293
        Me.Panel285.TabStop = True
        '
        'chkIs34Dec
        '
        Me.chkIs34Dec.AutoSize = True
        Me.chkIs34Dec.Enabled = False
        Me.chkIs34Dec.Location = New System.Drawing.Point(13, 6)
        Me.chkIs34Dec.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs34Dec.Name = "chkIs34Dec"
        Me.chkIs34Dec.Size = New System.Drawing.Size(18, 17)
        Me.chkIs34Dec.TabIndex = 483
        Me.chkIs34Dec.TabStop = False
        Me.chkIs34Dec.UseVisualStyleBackColor = True
        '
        'Panel286
        '
        Me.Panel286.BackColor = System.Drawing.Color.Transparent
        Me.Panel286.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel286.Controls.Add(Me.chkIs34July)
        Me.Panel286.Location = New System.Drawing.Point(747, 442)
        Me.Panel286.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel286.Name = "Panel286"
        Me.Panel286.Size = New System.Drawing.Size(43, 32)
        Me.Panel286.TabIndex = 288
        Me.Panel286.TabStop = True
        '
        'chkIs34July
        '
        Me.chkIs34July.AutoSize = True
        Me.chkIs34July.Enabled = False
        Me.chkIs34July.Location = New System.Drawing.Point(13, 6)
        Me.chkIs34July.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs34July.Name = "chkIs34July"
        Me.chkIs34July.Size = New System.Drawing.Size(18, 17)
        Me.chkIs34July.TabIndex = 483
        Me.chkIs34July.TabStop = False
        Me.chkIs34July.UseVisualStyleBackColor = True
        '
        'Panel287
        '
        Me.Panel287.BackColor = System.Drawing.Color.Transparent
        Me.Panel287.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel287.Controls.Add(Me.chkIs34May)
        Me.Panel287.Location = New System.Drawing.Point(664, 442)
        Me.Panel287.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel287.Name = "Panel287"
        Me.Panel287.Size = New System.Drawing.Size(43, 32)
        Me.Panel287.TabIndex = 286
        Me.Panel287.TabStop = True
        '
        'chkIs34May
        '
        Me.chkIs34May.AutoSize = True
        Me.chkIs34May.Enabled = False
        Me.chkIs34May.Location = New System.Drawing.Point(13, 6)
        Me.chkIs34May.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs34May.Name = "chkIs34May"
        Me.chkIs34May.Size = New System.Drawing.Size(18, 17)
        Me.chkIs34May.TabIndex = 483
        Me.chkIs34May.TabStop = False
        Me.chkIs34May.UseVisualStyleBackColor = True
        '
        'Panel288
        '
        Me.Panel288.BackColor = System.Drawing.Color.Transparent
        Me.Panel288.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel288.Controls.Add(Me.chkIs34April)
        Me.Panel288.Location = New System.Drawing.Point(621, 442)
        Me.Panel288.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel288.Name = "Panel288"
        Me.Panel288.Size = New System.Drawing.Size(43, 32)
        Me.Panel288.TabIndex = 285
        Me.Panel288.TabStop = True
        '
        'chkIs34April
        '
        Me.chkIs34April.AutoSize = True
        Me.chkIs34April.Enabled = False
        Me.chkIs34April.Location = New System.Drawing.Point(13, 6)
        Me.chkIs34April.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs34April.Name = "chkIs34April"
        Me.chkIs34April.Size = New System.Drawing.Size(18, 17)
        Me.chkIs34April.TabIndex = 483
        Me.chkIs34April.TabStop = False
        Me.chkIs34April.UseVisualStyleBackColor = True
        '
        'Panel289
        '
        Me.Panel289.BackColor = System.Drawing.Color.Transparent
        Me.Panel289.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel289.Controls.Add(Me.chkIs34Mar)
        Me.Panel289.Location = New System.Drawing.Point(580, 442)
        Me.Panel289.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel289.Name = "Panel289"
        Me.Panel289.Size = New System.Drawing.Size(43, 32)
        Me.Panel289.TabIndex = 284
        Me.Panel289.TabStop = True
        '
        'chkIs34Mar
        '
        Me.chkIs34Mar.AutoSize = True
        Me.chkIs34Mar.Enabled = False
        Me.chkIs34Mar.Location = New System.Drawing.Point(13, 6)
        Me.chkIs34Mar.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs34Mar.Name = "chkIs34Mar"
        Me.chkIs34Mar.Size = New System.Drawing.Size(18, 17)
        Me.chkIs34Mar.TabIndex = 483
        Me.chkIs34Mar.TabStop = False
        Me.chkIs34Mar.UseVisualStyleBackColor = True
        '
        'Panel290
        '
        Me.Panel290.BackColor = System.Drawing.Color.Transparent
        Me.Panel290.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel290.Controls.Add(Me.chkIs34Feb)
        Me.Panel290.Location = New System.Drawing.Point(537, 442)
        Me.Panel290.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel290.Name = "Panel290"
        Me.Panel290.Size = New System.Drawing.Size(43, 32)
        Me.Panel290.TabIndex = 283
        Me.Panel290.TabStop = True
        '
        'chkIs34Feb
        '
        Me.chkIs34Feb.AutoSize = True
        Me.chkIs34Feb.Enabled = False
        Me.chkIs34Feb.Location = New System.Drawing.Point(13, 6)
        Me.chkIs34Feb.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs34Feb.Name = "chkIs34Feb"
        Me.chkIs34Feb.Size = New System.Drawing.Size(18, 17)
        Me.chkIs34Feb.TabIndex = 483
        Me.chkIs34Feb.TabStop = False
        Me.chkIs34Feb.UseVisualStyleBackColor = True
        '
        'Panel291
        '
        Me.Panel291.BackColor = System.Drawing.Color.Transparent
        Me.Panel291.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel291.Controls.Add(Me.chkIs34June)
        Me.Panel291.Location = New System.Drawing.Point(705, 442)
        Me.Panel291.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel291.Name = "Panel291"
        Me.Panel291.Size = New System.Drawing.Size(43, 32)
        Me.Panel291.TabIndex = 287
        Me.Panel291.TabStop = True
        '
        'chkIs34June
        '
        Me.chkIs34June.AutoSize = True
        Me.chkIs34June.Enabled = False
        Me.chkIs34June.Location = New System.Drawing.Point(13, 6)
        Me.chkIs34June.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs34June.Name = "chkIs34June"
        Me.chkIs34June.Size = New System.Drawing.Size(18, 17)
        Me.chkIs34June.TabIndex = 483
        Me.chkIs34June.TabStop = False
        Me.chkIs34June.UseVisualStyleBackColor = True
        '
        'Panel292
        '
        Me.Panel292.BackColor = System.Drawing.Color.Transparent
        Me.Panel292.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel292.Controls.Add(Me.chkIs34Jan)
        Me.Panel292.Location = New System.Drawing.Point(495, 442)
        Me.Panel292.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel292.Name = "Panel292"
        Me.Panel292.Size = New System.Drawing.Size(43, 32)
        Me.Panel292.TabIndex = 282
        Me.Panel292.TabStop = True
        '
        'chkIs34Jan
        '
        Me.chkIs34Jan.AutoSize = True
        Me.chkIs34Jan.Enabled = False
        Me.chkIs34Jan.Location = New System.Drawing.Point(13, 6)
        Me.chkIs34Jan.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs34Jan.Name = "chkIs34Jan"
        Me.chkIs34Jan.Size = New System.Drawing.Size(18, 17)
        Me.chkIs34Jan.TabIndex = 483
        Me.chkIs34Jan.TabStop = False
        Me.chkIs34Jan.UseVisualStyleBackColor = True
        '
        'Panel294
        '
        Me.Panel294.BackColor = System.Drawing.Color.Transparent
        Me.Panel294.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel294.Controls.Add(Me.DtpL34_Dob)
        Me.Panel294.Location = New System.Drawing.Point(344, 442)
        Me.Panel294.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel294.Name = "Panel294"
        Me.Panel294.Size = New System.Drawing.Size(94, 32)
        Me.Panel294.TabIndex = 280
        Me.Panel294.TabStop = True
        '
        'DtpL34_Dob
        '
        Me.DtpL34_Dob.AcceptsReturn = True
        Me.DtpL34_Dob.BackColor = System.Drawing.Color.White
        Me.DtpL34_Dob.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DtpL34_Dob.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DtpL34_Dob.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.DtpL34_Dob.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DtpL34_Dob.Location = New System.Drawing.Point(3, 6)
        Me.DtpL34_Dob.Margin = New System.Windows.Forms.Padding(4)
        Me.DtpL34_Dob.MaxLength = 10
        Me.DtpL34_Dob.Name = "DtpL34_Dob"
        Me.DtpL34_Dob.ReadOnly = True
        Me.DtpL34_Dob.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DtpL34_Dob.Size = New System.Drawing.Size(87, 16)
        Me.DtpL34_Dob.TabIndex = 69
        Me.DtpL34_Dob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel295
        '
        Me.Panel295.BackColor = System.Drawing.Color.Transparent
        Me.Panel295.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel295.Controls.Add(Me.txtL34_TIN)
        Me.Panel295.Location = New System.Drawing.Point(252, 442)
        Me.Panel295.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel295.Name = "Panel295"
        Me.Panel295.Size = New System.Drawing.Size(94, 32)
        Me.Panel295.TabIndex = 279
        Me.Panel295.TabStop = True
        '
        'txtL34_TIN
        '
        Me.txtL34_TIN.AcceptsReturn = True
        Me.txtL34_TIN.BackColor = System.Drawing.Color.White
        Me.txtL34_TIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL34_TIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL34_TIN.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL34_TIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL34_TIN.Location = New System.Drawing.Point(1, 6)
        Me.txtL34_TIN.Margin = New System.Windows.Forms.Padding(4)
        Me.txtL34_TIN.MaxLength = 11
        Me.txtL34_TIN.Name = "txtL34_TIN"
        Me.txtL34_TIN.ReadOnly = True
        Me.txtL34_TIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL34_TIN.Size = New System.Drawing.Size(88, 16)
        Me.txtL34_TIN.TabIndex = 68
        Me.txtL34_TIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel296
        '
        Me.Panel296.BackColor = System.Drawing.Color.Transparent
        Me.Panel296.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel296.Controls.Add(Me.txtL34_Name)
        Me.Panel296.Controls.Add(Me.Label94)
        Me.Panel296.Location = New System.Drawing.Point(7, 442)
        Me.Panel296.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel296.Name = "Panel296"
        Me.Panel296.Size = New System.Drawing.Size(246, 32)
        Me.Panel296.TabIndex = 278
        Me.Panel296.TabStop = True
        '
        'txtL34_Name
        '
        Me.txtL34_Name.BackColor = System.Drawing.Color.White
        Me.txtL34_Name.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL34_Name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL34_Name.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL34_Name.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL34_Name.Location = New System.Drawing.Point(23, 6)
        Me.txtL34_Name.Margin = New System.Windows.Forms.Padding(4)
        Me.txtL34_Name.MaxLength = 47
        Me.txtL34_Name.Name = "txtL34_Name"
        Me.txtL34_Name.ReadOnly = True
        Me.txtL34_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL34_Name.Size = New System.Drawing.Size(219, 16)
        Me.txtL34_Name.TabIndex = 67
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.BackColor = System.Drawing.Color.Transparent
        Me.Label94.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label94.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label94.Location = New System.Drawing.Point(0, 5)
        Me.Label94.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label94.Size = New System.Drawing.Size(23, 16)
        Me.Label94.TabIndex = 476
        Me.Label94.Text = "40"
        '
        'Panel297
        '
        Me.Panel297.BackColor = System.Drawing.Color.Transparent
        Me.Panel297.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel297.Controls.Add(Me.chkIs33Nov)
        Me.Panel297.Location = New System.Drawing.Point(913, 411)
        Me.Panel297.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel297.Name = "Panel297"
        Me.Panel297.Size = New System.Drawing.Size(43, 32)
        Me.Panel297.TabIndex = 276
        Me.Panel297.TabStop = True
        '
        'chkIs33Nov
        '
        Me.chkIs33Nov.AutoSize = True
        Me.chkIs33Nov.Enabled = False
        Me.chkIs33Nov.Location = New System.Drawing.Point(13, 6)
        Me.chkIs33Nov.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs33Nov.Name = "chkIs33Nov"
        Me.chkIs33Nov.Size = New System.Drawing.Size(18, 17)
        Me.chkIs33Nov.TabIndex = 483
        Me.chkIs33Nov.TabStop = False
        Me.chkIs33Nov.UseVisualStyleBackColor = True
        '
        'Panel298
        '
        Me.Panel298.BackColor = System.Drawing.Color.Transparent
        Me.Panel298.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel298.Controls.Add(Me.chkIs33Oct)
        Me.Panel298.Location = New System.Drawing.Point(872, 411)
        Me.Panel298.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel298.Name = "Panel298"
        Me.Panel298.Size = New System.Drawing.Size(43, 32)
        Me.Panel298.TabIndex = 275
        Me.Panel298.TabStop = True
        '
        'chkIs33Oct
        '
        Me.chkIs33Oct.AutoSize = True
        Me.chkIs33Oct.Enabled = False
        Me.chkIs33Oct.Location = New System.Drawing.Point(13, 6)
        Me.chkIs33Oct.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs33Oct.Name = "chkIs33Oct"
        Me.chkIs33Oct.Size = New System.Drawing.Size(18, 17)
        Me.chkIs33Oct.TabIndex = 483
        Me.chkIs33Oct.TabStop = False
        Me.chkIs33Oct.UseVisualStyleBackColor = True
        '
        'Panel299
        '
        Me.Panel299.BackColor = System.Drawing.Color.Transparent
        Me.Panel299.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel299.Controls.Add(Me.chkIs33Sep)
        Me.Panel299.Location = New System.Drawing.Point(829, 411)
        Me.Panel299.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel299.Name = "Panel299"
        Me.Panel299.Size = New System.Drawing.Size(43, 32)
        Me.Panel299.TabIndex = 274
        Me.Panel299.TabStop = True
        '
        'chkIs33Sep
        '
        Me.chkIs33Sep.AutoSize = True
        Me.chkIs33Sep.Enabled = False
        Me.chkIs33Sep.Location = New System.Drawing.Point(13, 6)
        Me.chkIs33Sep.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs33Sep.Name = "chkIs33Sep"
        Me.chkIs33Sep.Size = New System.Drawing.Size(18, 17)
        Me.chkIs33Sep.TabIndex = 483
        Me.chkIs33Sep.TabStop = False
        Me.chkIs33Sep.UseVisualStyleBackColor = True
        '
        'Panel300
        '
        Me.Panel300.BackColor = System.Drawing.Color.Transparent
        Me.Panel300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel300.Controls.Add(Me.chkIs33Aug)
        Me.Panel300.Location = New System.Drawing.Point(788, 411)
        Me.Panel300.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel300.Name = "Panel300"
        Me.Panel300.Size = New System.Drawing.Size(43, 32)
        Me.Panel300.TabIndex = 273
        Me.Panel300.TabStop = True
        '
        'chkIs33Aug
        '
        Me.chkIs33Aug.AutoSize = True
        Me.chkIs33Aug.Enabled = False
        Me.chkIs33Aug.Location = New System.Drawing.Point(13, 6)
        Me.chkIs33Aug.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs33Aug.Name = "chkIs33Aug"
        Me.chkIs33Aug.Size = New System.Drawing.Size(18, 17)
        Me.chkIs33Aug.TabIndex = 483
        Me.chkIs33Aug.TabStop = False
        Me.chkIs33Aug.UseVisualStyleBackColor = True
        '
        'Panel301
        '
        Me.Panel301.BackColor = System.Drawing.Color.Transparent
        Me.Panel301.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel301.Controls.Add(Me.chkIs33Dec)
        Me.Panel301.Location = New System.Drawing.Point(955, 411)
        Me.Panel301.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel301.Name = "Panel301"
        Me.Panel301.Size = New System.Drawing.Size(43, 32)
        Me.Panel301.TabIndex = 277
        Me.Panel301.TabStop = True
        '
        'chkIs33Dec
        '
        Me.chkIs33Dec.AutoSize = True
        Me.chkIs33Dec.Enabled = False
        Me.chkIs33Dec.Location = New System.Drawing.Point(13, 6)
        Me.chkIs33Dec.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs33Dec.Name = "chkIs33Dec"
        Me.chkIs33Dec.Size = New System.Drawing.Size(18, 17)
        Me.chkIs33Dec.TabIndex = 483
        Me.chkIs33Dec.TabStop = False
        Me.chkIs33Dec.UseVisualStyleBackColor = True
        '
        'Panel302
        '
        Me.Panel302.BackColor = System.Drawing.Color.Transparent
        Me.Panel302.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel302.Controls.Add(Me.chkIs33July)
        Me.Panel302.Location = New System.Drawing.Point(747, 411)
        Me.Panel302.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel302.Name = "Panel302"
        Me.Panel302.Size = New System.Drawing.Size(43, 32)
        Me.Panel302.TabIndex = 272
        Me.Panel302.TabStop = True
        '
        'chkIs33July
        '
        Me.chkIs33July.AutoSize = True
        Me.chkIs33July.Enabled = False
        Me.chkIs33July.Location = New System.Drawing.Point(13, 6)
        Me.chkIs33July.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs33July.Name = "chkIs33July"
        Me.chkIs33July.Size = New System.Drawing.Size(18, 17)
        Me.chkIs33July.TabIndex = 483
        Me.chkIs33July.TabStop = False
        Me.chkIs33July.UseVisualStyleBackColor = True
        '
        'Panel303
        '
        Me.Panel303.BackColor = System.Drawing.Color.Transparent
        Me.Panel303.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel303.Controls.Add(Me.chkIs33May)
        Me.Panel303.Location = New System.Drawing.Point(664, 411)
        Me.Panel303.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel303.Name = "Panel303"
        Me.Panel303.Size = New System.Drawing.Size(43, 32)
        Me.Panel303.TabIndex = 270
        Me.Panel303.TabStop = True
        '
        'chkIs33May
        '
        Me.chkIs33May.AutoSize = True
        Me.chkIs33May.Enabled = False
        Me.chkIs33May.Location = New System.Drawing.Point(13, 6)
        Me.chkIs33May.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs33May.Name = "chkIs33May"
        Me.chkIs33May.Size = New System.Drawing.Size(18, 17)
        Me.chkIs33May.TabIndex = 483
        Me.chkIs33May.TabStop = False
        Me.chkIs33May.UseVisualStyleBackColor = True
        '
        'Panel304
        '
        Me.Panel304.BackColor = System.Drawing.Color.Transparent
        Me.Panel304.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel304.Controls.Add(Me.chkIs33April)
        Me.Panel304.Location = New System.Drawing.Point(621, 411)
        Me.Panel304.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel304.Name = "Panel304"
        Me.Panel304.Size = New System.Drawing.Size(43, 32)
        Me.Panel304.TabIndex = 269
        Me.Panel304.TabStop = True
        '
        'chkIs33April
        '
        Me.chkIs33April.AutoSize = True
        Me.chkIs33April.Enabled = False
        Me.chkIs33April.Location = New System.Drawing.Point(13, 6)
        Me.chkIs33April.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs33April.Name = "chkIs33April"
        Me.chkIs33April.Size = New System.Drawing.Size(18, 17)
        Me.chkIs33April.TabIndex = 483
        Me.chkIs33April.TabStop = False
        Me.chkIs33April.UseVisualStyleBackColor = True
        '
        'Panel305
        '
        Me.Panel305.BackColor = System.Drawing.Color.Transparent
        Me.Panel305.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel305.Controls.Add(Me.chkIs33Mar)
        Me.Panel305.Location = New System.Drawing.Point(580, 411)
        Me.Panel305.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel305.Name = "Panel305"
        Me.Panel305.Size = New System.Drawing.Size(43, 32)
        Me.Panel305.TabIndex = 268
        Me.Panel305.TabStop = True
        '
        'chkIs33Mar
        '
        Me.chkIs33Mar.AutoSize = True
        Me.chkIs33Mar.Enabled = False
        Me.chkIs33Mar.Location = New System.Drawing.Point(13, 6)
        Me.chkIs33Mar.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs33Mar.Name = "chkIs33Mar"
        Me.chkIs33Mar.Size = New System.Drawing.Size(18, 17)
        Me.chkIs33Mar.TabIndex = 483
        Me.chkIs33Mar.TabStop = False
        Me.chkIs33Mar.UseVisualStyleBackColor = True
        '
        'Panel306
        '
        Me.Panel306.BackColor = System.Drawing.Color.Transparent
        Me.Panel306.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel306.Controls.Add(Me.chkIs33Feb)
        Me.Panel306.Location = New System.Drawing.Point(537, 411)
        Me.Panel306.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel306.Name = "Panel306"
        Me.Panel306.Size = New System.Drawing.Size(43, 32)
        Me.Panel306.TabIndex = 267
        Me.Panel306.TabStop = True
        '
        'chkIs33Feb
        '
        Me.chkIs33Feb.AutoSize = True
        Me.chkIs33Feb.Enabled = False
        Me.chkIs33Feb.Location = New System.Drawing.Point(13, 6)
        Me.chkIs33Feb.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs33Feb.Name = "chkIs33Feb"
        Me.chkIs33Feb.Size = New System.Drawing.Size(18, 17)
        Me.chkIs33Feb.TabIndex = 483
        Me.chkIs33Feb.TabStop = False
        Me.chkIs33Feb.UseVisualStyleBackColor = True
        '
        'Panel307
        '
        Me.Panel307.BackColor = System.Drawing.Color.Transparent
        Me.Panel307.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel307.Controls.Add(Me.chkIs33June)
        Me.Panel307.Location = New System.Drawing.Point(705, 411)
        Me.Panel307.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel307.Name = "Panel307"
        Me.Panel307.Size = New System.Drawing.Size(43, 32)
        Me.Panel307.TabIndex = 271
        Me.Panel307.TabStop = True
        '
        'chkIs33June
        '
        Me.chkIs33June.AutoSize = True
        Me.chkIs33June.Enabled = False
        Me.chkIs33June.Location = New System.Drawing.Point(13, 6)
        Me.chkIs33June.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs33June.Name = "chkIs33June"
        Me.chkIs33June.Size = New System.Drawing.Size(18, 17)
        Me.chkIs33June.TabIndex = 483
        Me.chkIs33June.TabStop = False
        Me.chkIs33June.UseVisualStyleBackColor = True
        '
        'Panel308
        '
        Me.Panel308.BackColor = System.Drawing.Color.Transparent
        Me.Panel308.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel308.Controls.Add(Me.chkIs33Jan)
        Me.Panel308.Location = New System.Drawing.Point(495, 411)
        Me.Panel308.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel308.Name = "Panel308"
        Me.Panel308.Size = New System.Drawing.Size(43, 32)
        Me.Panel308.TabIndex = 266
        Me.Panel308.TabStop = True
        '
        'chkIs33Jan
        '
        Me.chkIs33Jan.AutoSize = True
        Me.chkIs33Jan.Enabled = False
        Me.chkIs33Jan.Location = New System.Drawing.Point(13, 6)
        Me.chkIs33Jan.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs33Jan.Name = "chkIs33Jan"
        Me.chkIs33Jan.Size = New System.Drawing.Size(18, 17)
        Me.chkIs33Jan.TabIndex = 483
        Me.chkIs33Jan.TabStop = False
        Me.chkIs33Jan.UseVisualStyleBackColor = True
        '
        'Panel310
        '
        Me.Panel310.BackColor = System.Drawing.Color.Transparent
        Me.Panel310.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel310.Controls.Add(Me.DtpL33_Dob)
        Me.Panel310.Location = New System.Drawing.Point(344, 411)
        Me.Panel310.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel310.Name = "Panel310"
        Me.Panel310.Size = New System.Drawing.Size(94, 32)
        Me.Panel310.TabIndex = 264
        Me.Panel310.TabStop = True
        '
        'DtpL33_Dob
        '
        Me.DtpL33_Dob.AcceptsReturn = True
        Me.DtpL33_Dob.BackColor = System.Drawing.Color.White
        Me.DtpL33_Dob.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DtpL33_Dob.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DtpL33_Dob.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.DtpL33_Dob.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DtpL33_Dob.Location = New System.Drawing.Point(3, 6)
        Me.DtpL33_Dob.Margin = New System.Windows.Forms.Padding(4)
        Me.DtpL33_Dob.MaxLength = 10
        Me.DtpL33_Dob.Name = "DtpL33_Dob"
        Me.DtpL33_Dob.ReadOnly = True
        Me.DtpL33_Dob.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DtpL33_Dob.Size = New System.Drawing.Size(87, 16)
        Me.DtpL33_Dob.TabIndex = 66
        Me.DtpL33_Dob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel311
        '
        Me.Panel311.BackColor = System.Drawing.Color.Transparent
        Me.Panel311.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel311.Controls.Add(Me.txtL33_TIN)
        Me.Panel311.Location = New System.Drawing.Point(252, 411)
        Me.Panel311.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel311.Name = "Panel311"
        Me.Panel311.Size = New System.Drawing.Size(94, 32)
        Me.Panel311.TabIndex = 263
        Me.Panel311.TabStop = True
        '
        'txtL33_TIN
        '
        Me.txtL33_TIN.AcceptsReturn = True
        Me.txtL33_TIN.BackColor = System.Drawing.Color.White
        Me.txtL33_TIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL33_TIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL33_TIN.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL33_TIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL33_TIN.Location = New System.Drawing.Point(1, 6)
        Me.txtL33_TIN.Margin = New System.Windows.Forms.Padding(4)
        Me.txtL33_TIN.MaxLength = 11
        Me.txtL33_TIN.Name = "txtL33_TIN"
        Me.txtL33_TIN.ReadOnly = True
        Me.txtL33_TIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL33_TIN.Size = New System.Drawing.Size(88, 16)
        Me.txtL33_TIN.TabIndex = 65
        Me.txtL33_TIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel309
        '
        Me.Panel309.BackColor = System.Drawing.Color.Transparent
        Me.Panel309.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel309.Controls.Add(Me.chkIs33AllMonths)
        Me.Panel309.Location = New System.Drawing.Point(436, 411)
        Me.Panel309.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel309.Name = "Panel309"
        Me.Panel309.Size = New System.Drawing.Size(61, 32)
        Me.Panel309.TabIndex = 265
        Me.Panel309.TabStop = True
        '
        'chkIs33AllMonths
        '
        Me.chkIs33AllMonths.AutoSize = True
        Me.chkIs33AllMonths.Enabled = False
        Me.chkIs33AllMonths.Location = New System.Drawing.Point(21, 6)
        Me.chkIs33AllMonths.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs33AllMonths.Name = "chkIs33AllMonths"
        Me.chkIs33AllMonths.Size = New System.Drawing.Size(18, 17)
        Me.chkIs33AllMonths.TabIndex = 482
        Me.chkIs33AllMonths.TabStop = False
        Me.chkIs33AllMonths.UseVisualStyleBackColor = True
        '
        'Panel293
        '
        Me.Panel293.BackColor = System.Drawing.Color.Transparent
        Me.Panel293.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel293.Controls.Add(Me.chkIs34AllMonths)
        Me.Panel293.Location = New System.Drawing.Point(436, 442)
        Me.Panel293.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel293.Name = "Panel293"
        Me.Panel293.Size = New System.Drawing.Size(61, 32)
        Me.Panel293.TabIndex = 281
        Me.Panel293.TabStop = True
        '
        'chkIs34AllMonths
        '
        Me.chkIs34AllMonths.AutoSize = True
        Me.chkIs34AllMonths.Enabled = False
        Me.chkIs34AllMonths.Location = New System.Drawing.Point(21, 6)
        Me.chkIs34AllMonths.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIs34AllMonths.Name = "chkIs34AllMonths"
        Me.chkIs34AllMonths.Size = New System.Drawing.Size(18, 17)
        Me.chkIs34AllMonths.TabIndex = 482
        Me.chkIs34AllMonths.TabStop = False
        Me.chkIs34AllMonths.UseVisualStyleBackColor = True
        '
        'chkIsVoid
        '
        Me.chkIsVoid.AutoSize = True
        Me.chkIsVoid.BackColor = System.Drawing.Color.Transparent
        Me.chkIsVoid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkIsVoid.Location = New System.Drawing.Point(200, 8)
        Me.chkIsVoid.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIsVoid.Name = "chkIsVoid"
        Me.chkIsVoid.Size = New System.Drawing.Size(53, 18)
        Me.chkIsVoid.TabIndex = 1862
        Me.chkIsVoid.Text = "VOID"
        Me.chkIsVoid.UseVisualStyleBackColor = True
        '
        'chkIsCorrected
        '
        Me.chkIsCorrected.AutoSize = True
        Me.chkIsCorrected.BackColor = System.Drawing.Color.Transparent
        Me.chkIsCorrected.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkIsCorrected.Location = New System.Drawing.Point(290, 8)
        Me.chkIsCorrected.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIsCorrected.Name = "chkIsCorrected"
        Me.chkIsCorrected.Size = New System.Drawing.Size(96, 18)
        Me.chkIsCorrected.TabIndex = 1863
        Me.chkIsCorrected.Text = "CORRECTED"
        Me.chkIsCorrected.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(7, 6)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(100, 19)
        Me.Label4.TabIndex = 1864
        Me.Label4.Text = "Form 1095-B"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(440, 6)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(132, 19)
        Me.Label36.TabIndex = 1865
        Me.Label36.Text = "Health Coverage"
        '
        'lblFormYear
        '
        Me.lblFormYear.AutoSize = True
        Me.lblFormYear.BackColor = System.Drawing.Color.Transparent
        Me.lblFormYear.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblFormYear.ForeColor = System.Drawing.Color.Black
        Me.lblFormYear.Location = New System.Drawing.Point(915, 26)
        Me.lblFormYear.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblFormYear.Name = "lblFormYear"
        Me.lblFormYear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFormYear.Size = New System.Drawing.Size(53, 22)
        Me.lblFormYear.TabIndex = 1866
        Me.lblFormYear.Text = "2022"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(9, 30)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(129, 12)
        Me.Label8.TabIndex = 1867
        Me.Label8.Text = "Department of the Treasury"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(9, 43)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(118, 12)
        Me.Label2.TabIndex = 1868
        Me.Label2.Text = "Internal Revenue Service"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.BackColor = System.Drawing.Color.Transparent
        Me.Label102.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.Label102.ForeColor = System.Drawing.Color.Black
        Me.Label102.Location = New System.Drawing.Point(330, 36)
        Me.Label102.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label102.Name = "Label102"
        Me.Label102.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label102.Size = New System.Drawing.Size(345, 12)
        Me.Label102.TabIndex = 1869
        Me.Label102.Text = "Go to www.irs.gov/Form1095B for instructions and the latest information."
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.BackColor = System.Drawing.Color.Transparent
        Me.Label103.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.Label103.ForeColor = System.Drawing.Color.Black
        Me.Label103.Location = New System.Drawing.Point(900, 8)
        Me.Label103.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label103.Name = "Label103"
        Me.Label103.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label103.Size = New System.Drawing.Size(88, 12)
        Me.Label103.TabIndex = 1870
        Me.Label103.Text = "OMB No. 1545-2252"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.BackColor = System.Drawing.Color.Transparent
        Me.Label101.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.Label101.ForeColor = System.Drawing.Color.Black
        Me.Label101.Location = New System.Drawing.Point(560, 578)
        Me.Label101.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label101.Name = "Label101"
        Me.Label101.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label101.Size = New System.Drawing.Size(372, 12)
        Me.Label101.TabIndex = 1871
        Me.Label101.Text = "For Privacy Act and Paperwork Reduction Act Notice, see separate instructions."
        '
        'IrsForm1095Buc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.chkIsVoid)
        Me.Controls.Add(Me.chkIsCorrected)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.lblFormYear)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label102)
        Me.Controls.Add(Me.Label103)
        Me.Controls.Add(Me.Label101)
        Me.Controls.Add(Me.lblInstruction)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "IrsForm1095Buc"
        Me.Size = New System.Drawing.Size(1030, 600)
        Me.Panel190.ResumeLayout(False)
        Me.Panel190.PerformLayout()
        Me.Panel191.ResumeLayout(False)
        Me.Panel191.PerformLayout()
        Me.Panel192.ResumeLayout(False)
        Me.Panel192.PerformLayout()
        Me.Panel193.ResumeLayout(False)
        Me.Panel193.PerformLayout()
        Me.Panel194.ResumeLayout(False)
        Me.Panel194.PerformLayout()
        Me.Panel195.ResumeLayout(False)
        Me.Panel195.PerformLayout()
        Me.Panel196.ResumeLayout(False)
        Me.Panel196.PerformLayout()
        Me.Panel197.ResumeLayout(False)
        Me.Panel197.PerformLayout()
        Me.Panel198.ResumeLayout(False)
        Me.Panel198.PerformLayout()
        Me.Panel199.ResumeLayout(False)
        Me.Panel199.PerformLayout()
        Me.Panel200.ResumeLayout(False)
        Me.Panel200.PerformLayout()
        Me.Panel201.ResumeLayout(False)
        Me.Panel201.PerformLayout()
        Me.Panel202.ResumeLayout(False)
        Me.Panel202.PerformLayout()
        Me.Panel312.ResumeLayout(False)
        Me.Panel312.PerformLayout()
        Me.Panel328.ResumeLayout(False)
        Me.Panel328.PerformLayout()
        Me.Panel329.ResumeLayout(False)
        Me.Panel329.PerformLayout()
        Me.Panel330.ResumeLayout(False)
        Me.Panel330.PerformLayout()
        Me.Panel331.ResumeLayout(False)
        Me.Panel331.PerformLayout()
        Me.Panel332.ResumeLayout(False)
        Me.Panel332.PerformLayout()
        Me.Panel333.ResumeLayout(False)
        Me.Panel333.PerformLayout()
        Me.Panel334.ResumeLayout(False)
        Me.Panel334.PerformLayout()
        Me.Panel335.ResumeLayout(False)
        Me.Panel335.PerformLayout()
        Me.Panel336.ResumeLayout(False)
        Me.Panel336.PerformLayout()
        Me.Panel337.ResumeLayout(False)
        Me.Panel337.PerformLayout()
        Me.Panel338.ResumeLayout(False)
        Me.Panel338.PerformLayout()
        Me.Panel339.ResumeLayout(False)
        Me.Panel339.PerformLayout()
        Me.Panel340.ResumeLayout(False)
        Me.Panel340.PerformLayout()
        Me.Panel341.ResumeLayout(False)
        Me.Panel341.PerformLayout()
        Me.Panel342.ResumeLayout(False)
        Me.Panel342.PerformLayout()
        Me.Panel343.ResumeLayout(False)
        Me.Panel343.PerformLayout()
        Me.Panel344.ResumeLayout(False)
        Me.Panel344.PerformLayout()
        Me.Panel345.ResumeLayout(False)
        Me.Panel345.PerformLayout()
        Me.Panel317.ResumeLayout(False)
        Me.Panel317.PerformLayout()
        Me.Panel318.ResumeLayout(False)
        Me.Panel318.PerformLayout()
        Me.Panel316.ResumeLayout(False)
        Me.Panel316.PerformLayout()
        Me.Panel320.ResumeLayout(False)
        Me.Panel320.PerformLayout()
        Me.Panel315.ResumeLayout(False)
        Me.Panel315.PerformLayout()
        Me.Panel321.ResumeLayout(False)
        Me.Panel321.PerformLayout()
        Me.Panel322.ResumeLayout(False)
        Me.Panel322.PerformLayout()
        Me.Panel314.ResumeLayout(False)
        Me.Panel314.PerformLayout()
        Me.Panel323.ResumeLayout(False)
        Me.Panel323.PerformLayout()
        Me.Panel324.ResumeLayout(False)
        Me.Panel324.PerformLayout()
        Me.Panel313.ResumeLayout(False)
        Me.Panel313.PerformLayout()
        Me.Panel325.ResumeLayout(False)
        Me.Panel325.PerformLayout()
        Me.Panel326.ResumeLayout(False)
        Me.Panel326.PerformLayout()
        Me.Panel319.ResumeLayout(False)
        Me.Panel319.PerformLayout()
        Me.Panel327.ResumeLayout(False)
        Me.Panel327.PerformLayout()
        Me.Panel72.ResumeLayout(False)
        Me.Panel72.PerformLayout()
        Me.Panel71.ResumeLayout(False)
        Me.Panel71.PerformLayout()
        Me.Panel73.ResumeLayout(False)
        Me.Panel73.PerformLayout()
        Me.Panel70.ResumeLayout(False)
        Me.Panel70.PerformLayout()
        Me.Panel74.ResumeLayout(False)
        Me.Panel74.PerformLayout()
        Me.Panel363.ResumeLayout(False)
        Me.Panel363.PerformLayout()
        Me.Panel364.ResumeLayout(False)
        Me.Panel364.PerformLayout()
        Me.Panel361.ResumeLayout(False)
        Me.Panel361.PerformLayout()
        Me.Panel362.ResumeLayout(False)
        Me.Panel362.PerformLayout()
        Me.Panel365.ResumeLayout(False)
        Me.Panel365.PerformLayout()
        Me.Panel366.ResumeLayout(False)
        Me.Panel366.PerformLayout()
        Me.Panel367.ResumeLayout(False)
        Me.Panel367.PerformLayout()
        Me.Panel368.ResumeLayout(False)
        Me.Panel368.PerformLayout()
        Me.Panel369.ResumeLayout(False)
        Me.Panel369.PerformLayout()
        Me.Panel371.ResumeLayout(False)
        Me.Panel371.PerformLayout()
        Me.Panel372.ResumeLayout(False)
        Me.Panel372.PerformLayout()
        Me.Panel373.ResumeLayout(False)
        Me.Panel373.PerformLayout()
        Me.Panel374.ResumeLayout(False)
        Me.Panel374.PerformLayout()
        Me.Panel375.ResumeLayout(False)
        Me.Panel375.PerformLayout()
        Me.Panel376.ResumeLayout(False)
        Me.Panel376.PerformLayout()
        Me.Panel52.ResumeLayout(False)
        Me.Panel52.PerformLayout()
        Me.Panel53.ResumeLayout(False)
        Me.Panel53.PerformLayout()
        Me.Panel54.ResumeLayout(False)
        Me.Panel54.PerformLayout()
        Me.Panel55.ResumeLayout(False)
        Me.Panel55.PerformLayout()
        Me.Panel56.ResumeLayout(False)
        Me.Panel56.PerformLayout()
        Me.Panel57.ResumeLayout(False)
        Me.Panel57.PerformLayout()
        Me.Panel58.ResumeLayout(False)
        Me.Panel58.PerformLayout()
        Me.Panel59.ResumeLayout(False)
        Me.Panel59.PerformLayout()
        Me.Panel60.ResumeLayout(False)
        Me.Panel60.PerformLayout()
        Me.Panel61.ResumeLayout(False)
        Me.Panel61.PerformLayout()
        Me.Panel62.ResumeLayout(False)
        Me.Panel62.PerformLayout()
        Me.Panel75.ResumeLayout(False)
        Me.Panel75.PerformLayout()
        Me.Panel346.ResumeLayout(False)
        Me.Panel346.PerformLayout()
        Me.Panel347.ResumeLayout(False)
        Me.Panel347.PerformLayout()
        Me.Panel348.ResumeLayout(False)
        Me.Panel348.PerformLayout()
        Me.Panel349.ResumeLayout(False)
        Me.Panel349.PerformLayout()
        Me.Panel350.ResumeLayout(False)
        Me.Panel350.PerformLayout()
        Me.Panel351.ResumeLayout(False)
        Me.Panel351.PerformLayout()
        Me.Panel352.ResumeLayout(False)
        Me.Panel352.PerformLayout()
        Me.Panel353.ResumeLayout(False)
        Me.Panel353.PerformLayout()
        Me.Panel354.ResumeLayout(False)
        Me.Panel354.PerformLayout()
        Me.Panel370.ResumeLayout(False)
        Me.Panel370.PerformLayout()
        Me.Panel360.ResumeLayout(False)
        Me.Panel360.PerformLayout()
        Me.Panel63.ResumeLayout(False)
        Me.Panel63.PerformLayout()
        Me.Panel64.ResumeLayout(False)
        Me.Panel64.PerformLayout()
        Me.Panel65.ResumeLayout(False)
        Me.Panel65.PerformLayout()
        Me.Panel359.ResumeLayout(False)
        Me.Panel359.PerformLayout()
        Me.Panel66.ResumeLayout(False)
        Me.Panel66.PerformLayout()
        Me.Panel67.ResumeLayout(False)
        Me.Panel67.PerformLayout()
        Me.Panel358.ResumeLayout(False)
        Me.Panel358.PerformLayout()
        Me.Panel68.ResumeLayout(False)
        Me.Panel68.PerformLayout()
        Me.Panel357.ResumeLayout(False)
        Me.Panel357.PerformLayout()
        Me.Panel69.ResumeLayout(False)
        Me.Panel69.PerformLayout()
        Me.Panel355.ResumeLayout(False)
        Me.Panel355.PerformLayout()
        Me.Panel356.ResumeLayout(False)
        Me.Panel356.PerformLayout()
        Me.Panel203.ResumeLayout(False)
        Me.Panel203.PerformLayout()
        Me.Panel166.ResumeLayout(False)
        Me.Panel166.PerformLayout()
        Me.Panel167.ResumeLayout(False)
        Me.Panel167.PerformLayout()
        Me.Panel165.ResumeLayout(False)
        Me.Panel165.PerformLayout()
        Me.Panel163.ResumeLayout(False)
        Me.Panel163.PerformLayout()
        Me.Panel164.ResumeLayout(False)
        Me.Panel164.PerformLayout()
        Me.Panel161.ResumeLayout(False)
        Me.Panel161.PerformLayout()
        Me.Panel162.ResumeLayout(False)
        Me.Panel162.PerformLayout()
        Me.Panel159.ResumeLayout(False)
        Me.Panel159.PerformLayout()
        Me.Panel160.ResumeLayout(False)
        Me.Panel160.PerformLayout()
        Me.Panel158.ResumeLayout(False)
        Me.Panel158.PerformLayout()
        Me.Panel189.ResumeLayout(False)
        Me.Panel189.PerformLayout()
        Me.Panel168.ResumeLayout(False)
        Me.Panel168.PerformLayout()
        Me.Panel145.ResumeLayout(False)
        Me.Panel145.PerformLayout()
        Me.Panel48.ResumeLayout(False)
        Me.Panel48.PerformLayout()
        Me.Panel144.ResumeLayout(False)
        Me.Panel144.PerformLayout()
        Me.Panel47.ResumeLayout(False)
        Me.Panel47.PerformLayout()
        Me.Panel172.ResumeLayout(False)
        Me.Panel172.PerformLayout()
        Me.Panel173.ResumeLayout(False)
    End Sub

End Class
