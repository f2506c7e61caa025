Partial Class IrsForm1095BUC
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        DtpL24_Dob.BackColor = System.Drawing.Color.White
        DtpL24_Dob.BorderStyle = System.Windows.Forms.BorderStyle.None
        DtpL24_Dob.Cursor = System.Windows.Forms.Cursors.IBeam
        DtpL24_Dob.Font = New System.Drawing.Font("Courier New", 8.0!)
        DtpL24_Dob.ForeColor = System.Drawing.SystemColors.WindowText
        DtpL24_Dob.Location = New System.Drawing.Point(2, 5)
        DtpL24_Dob.MaxLength = 10
        DtpL24_Dob.Name = "DtpL24_Dob"
        DtpL24_Dob.ReadOnly = True
        DtpL24_Dob.RightToLeft = System.Windows.Forms.RightToLeft.No
        DtpL24_Dob.Size = New System.Drawing.Size(65, 13)
        DtpL24_Dob.TabIndex = 39
        DtpL24_Dob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel159
        '
        Panel159.BackColor = System.Drawing.Color.Transparent
        Panel159.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel159.Controls.Add(chkIs20Oct)
        Panel159.Location = New System.Drawing.Point(654, 222)
        Panel159.Name = "Panel159"
        Panel159.Size = New System.Drawing.Size(34, 32)
        Panel159.TabIndex = 67
        Panel159.TabStop = True
        '
        'chkIs20Oct
        '
        chkIs20Oct.AutoSize = True
        chkIs20Oct.Enabled = False
        chkIs20Oct.Location = New System.Drawing.Point(10, 9)
        chkIs20Oct.Name = "chkIs20Oct"
        chkIs20Oct.Size = New System.Drawing.Size(15, 14)
        chkIs20Oct.TabIndex = 483
        chkIs20Oct.TabStop = False
        chkIs20Oct.UseVisualStyleBackColor = True
        '
        'Panel160
        '
        Panel160.BackColor = System.Drawing.Color.Transparent
        Panel160.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel160.Controls.Add(chkIs20Sep)
        Panel160.Location = New System.Drawing.Point(622, 222)
        Panel160.Name = "Panel160"
        Panel160.Size = New System.Drawing.Size(34, 32)
        Panel160.TabIndex = 66
        Panel160.TabStop = True
        '
        'chkIs20Sep
        '
        chkIs20Sep.AutoSize = True
        chkIs20Sep.Enabled = False
        chkIs20Sep.Location = New System.Drawing.Point(10, 9)
        chkIs20Sep.Name = "chkIs20Sep"
        chkIs20Sep.Size = New System.Drawing.Size(15, 14)
        chkIs20Sep.TabIndex = 483
        chkIs20Sep.TabStop = False
        chkIs20Sep.UseVisualStyleBackColor = True
        '
        'chkIs24AllMonths
        '
        chkIs24AllMonths.AutoSize = True
        chkIs24AllMonths.Enabled = False
        chkIs24AllMonths.Location = New System.Drawing.Point(16, 5)
        chkIs24AllMonths.Name = "chkIs24AllMonths"
        chkIs24AllMonths.Size = New System.Drawing.Size(15, 14)
        chkIs24AllMonths.TabIndex = 482
        chkIs24AllMonths.TabStop = False
        chkIs24AllMonths.UseVisualStyleBackColor = True
        '
        'Panel158
        '
        Panel158.BackColor = System.Drawing.Color.Transparent
        Panel158.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel158.Controls.Add(chkIs20Nov)
        Panel158.Location = New System.Drawing.Point(687, 222)
        Panel158.Name = "Panel158"
        Panel158.Size = New System.Drawing.Size(34, 32)
        Panel158.TabIndex = 68
        Panel158.TabStop = True
        '
        'chkIs20Nov
        '
        chkIs20Nov.AutoSize = True
        chkIs20Nov.Enabled = False
        chkIs20Nov.Location = New System.Drawing.Point(10, 9)
        chkIs20Nov.Name = "chkIs20Nov"
        chkIs20Nov.Size = New System.Drawing.Size(15, 14)
        chkIs20Nov.TabIndex = 483
        chkIs20Nov.TabStop = False
        chkIs20Nov.UseVisualStyleBackColor = True
        '
        'chkIs23Nov
        '
        chkIs23Nov.AutoSize = True
        chkIs23Nov.Enabled = False
        chkIs23Nov.Location = New System.Drawing.Point(10, 5)
        chkIs23Nov.Name = "chkIs23Nov"
        chkIs23Nov.Size = New System.Drawing.Size(15, 14)
        chkIs23Nov.TabIndex = 483
        chkIs23Nov.TabStop = False
        chkIs23Nov.UseVisualStyleBackColor = True
        '
        'Panel189
        '
        Panel189.BackColor = System.Drawing.Color.Transparent
        Panel189.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel189.Controls.Add(txtL21_Name)
        Panel189.Controls.Add(Label72)
        Panel189.Location = New System.Drawing.Point(4, 253)
        Panel189.Name = "Panel189"
        Panel189.Size = New System.Drawing.Size(179, 32)
        Panel189.TabIndex = 70
        Panel189.TabStop = True
        '
        'txtL21_Name
        '
        txtL21_Name.BackColor = System.Drawing.Color.White
        txtL21_Name.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtL21_Name.Cursor = System.Windows.Forms.Cursors.IBeam
        txtL21_Name.Font = New System.Drawing.Font("Courier New", 8.0!)
        txtL21_Name.ForeColor = System.Drawing.SystemColors.WindowText
        txtL21_Name.Location = New System.Drawing.Point(2, 14)
        txtL21_Name.MaxLength = 47
        txtL21_Name.Name = "txtL21_Name"
        txtL21_Name.ReadOnly = True
        txtL21_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtL21_Name.Size = New System.Drawing.Size(173, 13)
        txtL21_Name.TabIndex = 28
        '
        'Label72
        '
        Label72.BackColor = System.Drawing.Color.Transparent
        Label72.Cursor = System.Windows.Forms.Cursors.Default
        Label72.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label72.ForeColor = System.Drawing.SystemColors.WindowText
        Label72.Location = New System.Drawing.Point(0, 0)
        Label72.Name = "Label72"
        Label72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label72.Size = New System.Drawing.Size(20, 14)
        Label72.TabIndex = 476
        Label72.Text = "27"
        '
        'Panel168
        '
        Panel168.BackColor = System.Drawing.Color.Transparent
        Panel168.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel168.Controls.Add(chkIs20June)
        Panel168.Location = New System.Drawing.Point(525, 222)
        Panel168.Name = "Panel168"
        Panel168.Size = New System.Drawing.Size(34, 32)
        Panel168.TabIndex = 63
        Panel168.TabStop = True
        '
        'chkIs20June
        '
        chkIs20June.AutoSize = True
        chkIs20June.Enabled = False
        chkIs20June.Location = New System.Drawing.Point(10, 9)
        chkIs20June.Name = "chkIs20June"
        chkIs20June.Size = New System.Drawing.Size(15, 14)
        chkIs20June.TabIndex = 483
        chkIs20June.TabStop = False
        chkIs20June.UseVisualStyleBackColor = True
        '
        'chkIs23Feb
        '
        chkIs23Feb.AutoSize = True
        chkIs23Feb.Enabled = False
        chkIs23Feb.Location = New System.Drawing.Point(10, 5)
        chkIs23Feb.Name = "chkIs23Feb"
        chkIs23Feb.Size = New System.Drawing.Size(15, 14)
        chkIs23Feb.TabIndex = 483
        chkIs23Feb.TabStop = False
        chkIs23Feb.UseVisualStyleBackColor = True
        '
        'chkIs23Mar
        '
        chkIs23Mar.AutoSize = True
        chkIs23Mar.Enabled = False
        chkIs23Mar.Location = New System.Drawing.Point(10, 5)
        chkIs23Mar.Name = "chkIs23Mar"
        chkIs23Mar.Size = New System.Drawing.Size(15, 14)
        chkIs23Mar.TabIndex = 483
        chkIs23Mar.TabStop = False
        chkIs23Mar.UseVisualStyleBackColor = True
        '
        'chkIs23April
        '
        chkIs23April.AutoSize = True
        chkIs23April.Enabled = False
        chkIs23April.Location = New System.Drawing.Point(10, 5)
        chkIs23April.Name = "chkIs23April"
        chkIs23April.Size = New System.Drawing.Size(15, 14)
        chkIs23April.TabIndex = 483
        chkIs23April.TabStop = False
        chkIs23April.UseVisualStyleBackColor = True
        '
        'chkIs23May
        '
        chkIs23May.AutoSize = True
        chkIs23May.Enabled = False
        chkIs23May.Location = New System.Drawing.Point(10, 5)
        chkIs23May.Name = "chkIs23May"
        chkIs23May.Size = New System.Drawing.Size(15, 14)
        chkIs23May.TabIndex = 483
        chkIs23May.TabStop = False
        chkIs23May.UseVisualStyleBackColor = True
        '
        'Panel145
        '
        Panel145.BackColor = System.Drawing.Color.Transparent
        Panel145.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel145.Controls.Add(chkIs19Aug)
        Panel145.Location = New System.Drawing.Point(590, 191)
        Panel145.Name = "Panel145"
        Panel145.Size = New System.Drawing.Size(34, 32)
        Panel145.TabIndex = 49
        Panel145.TabStop = True
        '
        'chkIs19Aug
        '
        chkIs19Aug.AutoSize = True
        chkIs19Aug.Enabled = False
        chkIs19Aug.Location = New System.Drawing.Point(10, 9)
        chkIs19Aug.Name = "chkIs19Aug"
        chkIs19Aug.Size = New System.Drawing.Size(15, 14)
        chkIs19Aug.TabIndex = 483
        chkIs19Aug.TabStop = False
        chkIs19Aug.UseVisualStyleBackColor = True
        '
        'chkIs23July
        '
        chkIs23July.AutoSize = True
        chkIs23July.Enabled = False
        chkIs23July.Location = New System.Drawing.Point(10, 5)
        chkIs23July.Name = "chkIs23July"
        chkIs23July.Size = New System.Drawing.Size(15, 14)
        chkIs23July.TabIndex = 483
        chkIs23July.TabStop = False
        chkIs23July.UseVisualStyleBackColor = True
        '
        'Panel48
        '
        Panel48.BackColor = System.Drawing.Color.Transparent
        Panel48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel48.Controls.Add(chkIs19Oct)
        Panel48.Location = New System.Drawing.Point(654, 191)
        Panel48.Name = "Panel48"
        Panel48.Size = New System.Drawing.Size(34, 32)
        Panel48.TabIndex = 51
        Panel48.TabStop = True
        '
        'chkIs19Oct
        '
        chkIs19Oct.AutoSize = True
        chkIs19Oct.Enabled = False
        chkIs19Oct.Location = New System.Drawing.Point(10, 9)
        chkIs19Oct.Name = "chkIs19Oct"
        chkIs19Oct.Size = New System.Drawing.Size(15, 14)
        chkIs19Oct.TabIndex = 483
        chkIs19Oct.TabStop = False
        chkIs19Oct.UseVisualStyleBackColor = True
        '
        'Panel144
        '
        Panel144.BackColor = System.Drawing.Color.Transparent
        Panel144.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel144.Controls.Add(chkIs19Sep)
        Panel144.Location = New System.Drawing.Point(622, 191)
        Panel144.Name = "Panel144"
        Panel144.Size = New System.Drawing.Size(34, 32)
        Panel144.TabIndex = 50
        Panel144.TabStop = True
        '
        'chkIs19Sep
        '
        chkIs19Sep.AutoSize = True
        chkIs19Sep.Enabled = False
        chkIs19Sep.Location = New System.Drawing.Point(10, 9)
        chkIs19Sep.Name = "chkIs19Sep"
        chkIs19Sep.Size = New System.Drawing.Size(15, 14)
        chkIs19Sep.TabIndex = 483
        chkIs19Sep.TabStop = False
        chkIs19Sep.UseVisualStyleBackColor = True
        '
        'chkIs23Dec
        '
        chkIs23Dec.AutoSize = True
        chkIs23Dec.Enabled = False
        chkIs23Dec.Location = New System.Drawing.Point(10, 5)
        chkIs23Dec.Name = "chkIs23Dec"
        chkIs23Dec.Size = New System.Drawing.Size(15, 14)
        chkIs23Dec.TabIndex = 483
        chkIs23Dec.TabStop = False
        chkIs23Dec.UseVisualStyleBackColor = True
        '
        'Panel47
        '
        Panel47.BackColor = System.Drawing.Color.Transparent
        Panel47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel47.Controls.Add(chkIs19Nov)
        Panel47.Location = New System.Drawing.Point(687, 191)
        Panel47.Name = "Panel47"
        Panel47.Size = New System.Drawing.Size(34, 32)
        Panel47.TabIndex = 52
        Panel47.TabStop = True
        '
        'chkIs19Nov
        '
        chkIs19Nov.AutoSize = True
        chkIs19Nov.Enabled = False
        chkIs19Nov.Location = New System.Drawing.Point(10, 9)
        chkIs19Nov.Name = "chkIs19Nov"
        chkIs19Nov.Size = New System.Drawing.Size(15, 14)
        chkIs19Nov.TabIndex = 483
        chkIs19Nov.TabStop = False
        chkIs19Nov.UseVisualStyleBackColor = True
        '
        'chkIs23Aug
        '
        chkIs23Aug.AutoSize = True
        chkIs23Aug.Enabled = False
        chkIs23Aug.Location = New System.Drawing.Point(10, 5)
        chkIs23Aug.Name = "chkIs23Aug"
        chkIs23Aug.Size = New System.Drawing.Size(15, 14)
        chkIs23Aug.TabIndex = 483
        chkIs23Aug.TabStop = False
        chkIs23Aug.UseVisualStyleBackColor = True
        '
        'Panel172
        '
        Panel172.BackColor = System.Drawing.Color.Transparent
        Panel172.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel172.Controls.Add(txtL20_TIN)
        Panel172.Location = New System.Drawing.Point(182, 222)
        Panel172.Name = "Panel172"
        Panel172.Size = New System.Drawing.Size(71, 32)
        Panel172.TabIndex = 55
        Panel172.TabStop = True
        '
        'txtL20_TIN
        '
        txtL20_TIN.AcceptsReturn = True
        txtL20_TIN.BackColor = System.Drawing.Color.White
        txtL20_TIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtL20_TIN.Cursor = System.Windows.Forms.Cursors.IBeam
        txtL20_TIN.Font = New System.Drawing.Font("Courier New", 8.0!)
        txtL20_TIN.ForeColor = System.Drawing.SystemColors.WindowText
        txtL20_TIN.Location = New System.Drawing.Point(1, 14)
        txtL20_TIN.MaxLength = 11
        txtL20_TIN.Name = "txtL20_TIN"
        txtL20_TIN.ReadOnly = True
        txtL20_TIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtL20_TIN.Size = New System.Drawing.Size(66, 13)
        txtL20_TIN.TabIndex = 26
        '
        'Panel173
        '
        Panel173.BackColor = System.Drawing.Color.Transparent
        Panel173.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel173.Controls.Add(txtL20_Name)
        Panel173.Controls.Add(Label69)
        Panel173.Location = New System.Drawing.Point(4, 222)
        Panel173.Name = "Panel173"
        Panel173.Size = New System.Drawing.Size(179, 32)
        Panel173.TabIndex = 54
        Panel173.TabStop = True
        '
        'txtL20_Name
        '
        txtL20_Name.BackColor = System.Drawing.Color.White
        txtL20_Name.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtL20_Name.Cursor = System.Windows.Forms.Cursors.IBeam
        txtL20_Name.Font = New System.Drawing.Font("Courier New", 8.0!)
        txtL20_Name.ForeColor = System.Drawing.SystemColors.WindowText
        txtL20_Name.Location = New System.Drawing.Point(2, 14)
        txtL20_Name.MaxLength = 47
        txtL20_Name.Name = "txtL20_Name"
        txtL20_Name.ReadOnly = True
        txtL20_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtL20_Name.Size = New System.Drawing.Size(173, 13)
        txtL20_Name.TabIndex = 25
        '
        'Label69
        '
        Label69.BackColor = System.Drawing.Color.Transparent
        Label69.Cursor = System.Windows.Forms.Cursors.Default
        Label69.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label69.ForeColor = System.Drawing.SystemColors.WindowText
        Label69.Location = New System.Drawing.Point(0, 0)
        Label69.Name = "Label69"
        Label69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label69.Size = New System.Drawing.Size(20, 14)
        Label69.TabIndex = 476
        Label69.Text = "26"
        '
        'chkIs23Sep
        '
        chkIs23Sep.AutoSize = True
        chkIs23Sep.Enabled = False
        chkIs23Sep.Location = New System.Drawing.Point(10, 5)
        chkIs23Sep.Name = "chkIs23Sep"
        chkIs23Sep.Size = New System.Drawing.Size(15, 14)
        chkIs23Sep.TabIndex = 483
        chkIs23Sep.TabStop = False
        chkIs23Sep.UseVisualStyleBackColor = True
        '
        'Panel169
        '
        Panel169.BackColor = System.Drawing.Color.Transparent
        Panel169.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel169.Controls.Add(chkIs20Jan)
        Panel169.Location = New System.Drawing.Point(363, 222)
        Panel169.Name = "Panel169"
        Panel169.Size = New System.Drawing.Size(34, 32)
        Panel169.TabIndex = 58
        Panel169.TabStop = True
        '
        'chkIs20Jan
        '
        chkIs20Jan.AutoSize = True
        chkIs20Jan.Enabled = False
        chkIs20Jan.Location = New System.Drawing.Point(10, 9)
        chkIs20Jan.Name = "chkIs20Jan"
        chkIs20Jan.Size = New System.Drawing.Size(15, 14)
        chkIs20Jan.TabIndex = 483
        chkIs20Jan.TabStop = False
        chkIs20Jan.UseVisualStyleBackColor = True
        '
        'Panel170
        '
        Panel170.BackColor = System.Drawing.Color.Transparent
        Panel170.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel170.Controls.Add(chkIs20AllMonths)
        Panel170.Location = New System.Drawing.Point(320, 222)
        Panel170.Name = "Panel170"
        Panel170.Size = New System.Drawing.Size(45, 32)
        Panel170.TabIndex = 57
        Panel170.TabStop = True
        '
        'chkIs20AllMonths
        '
        chkIs20AllMonths.AutoSize = True
        chkIs20AllMonths.Enabled = False
        chkIs20AllMonths.Location = New System.Drawing.Point(16, 9)
        chkIs20AllMonths.Name = "chkIs20AllMonths"
        chkIs20AllMonths.Size = New System.Drawing.Size(15, 14)
        chkIs20AllMonths.TabIndex = 482
        chkIs20AllMonths.TabStop = False
        chkIs20AllMonths.UseVisualStyleBackColor = True
        '
        'Panel171
        '
        Panel171.BackColor = System.Drawing.Color.Transparent
        Panel171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel171.Controls.Add(DtpL20_Dob)
        Panel171.Location = New System.Drawing.Point(251, 222)
        Panel171.Name = "Panel171"
        Panel171.Size = New System.Drawing.Size(71, 32)
        Panel171.TabIndex = 56
        Panel171.TabStop = True
        '
        'DtpL20_Dob
        '
        DtpL20_Dob.AcceptsReturn = True
        DtpL20_Dob.BackColor = System.Drawing.Color.White
        DtpL20_Dob.BorderStyle = System.Windows.Forms.BorderStyle.None
        DtpL20_Dob.Cursor = System.Windows.Forms.Cursors.IBeam
        DtpL20_Dob.Font = New System.Drawing.Font("Courier New", 8.0!)
        DtpL20_Dob.ForeColor = System.Drawing.SystemColors.WindowText
        DtpL20_Dob.Location = New System.Drawing.Point(2, 14)
        DtpL20_Dob.MaxLength = 10
        DtpL20_Dob.Name = "DtpL20_Dob"
        DtpL20_Dob.ReadOnly = True
        DtpL20_Dob.RightToLeft = System.Windows.Forms.RightToLeft.No
        DtpL20_Dob.Size = New System.Drawing.Size(64, 13)
        DtpL20_Dob.TabIndex = 27
        DtpL20_Dob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkIs23Oct
        '
        chkIs23Oct.AutoSize = True
        chkIs23Oct.Enabled = False
        chkIs23Oct.Location = New System.Drawing.Point(10, 5)
        chkIs23Oct.Name = "chkIs23Oct"
        chkIs23Oct.Size = New System.Drawing.Size(15, 14)
        chkIs23Oct.TabIndex = 483
        chkIs23Oct.TabStop = False
        chkIs23Oct.UseVisualStyleBackColor = True
        '
        'Panel233
        '
        Panel233.BackColor = System.Drawing.Color.Transparent
        Panel233.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel233.Controls.Add(chkIs24Oct)
        Panel233.Location = New System.Drawing.Point(654, 112)
        Panel233.Name = "Panel233"
        Panel233.Size = New System.Drawing.Size(33, 26)
        Panel233.TabIndex = 131
        Panel233.TabStop = True
        '
        'chkIs24Oct
        '
        chkIs24Oct.AutoSize = True
        chkIs24Oct.Enabled = False
        chkIs24Oct.Location = New System.Drawing.Point(10, 5)
        chkIs24Oct.Name = "chkIs24Oct"
        chkIs24Oct.Size = New System.Drawing.Size(15, 14)
        chkIs24Oct.TabIndex = 483
        chkIs24Oct.TabStop = False
        chkIs24Oct.UseVisualStyleBackColor = True
        '
        'Panel238
        '
        Panel238.BackColor = System.Drawing.Color.Transparent
        Panel238.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel238.Controls.Add(chkIs24May)
        Panel238.Location = New System.Drawing.Point(498, 112)
        Panel238.Name = "Panel238"
        Panel238.Size = New System.Drawing.Size(33, 26)
        Panel238.TabIndex = 126
        Panel238.TabStop = True
        '
        'chkIs24May
        '
        chkIs24May.AutoSize = True
        chkIs24May.Enabled = False
        chkIs24May.Location = New System.Drawing.Point(10, 5)
        chkIs24May.Name = "chkIs24May"
        chkIs24May.Size = New System.Drawing.Size(15, 14)
        chkIs24May.TabIndex = 483
        chkIs24May.TabStop = False
        chkIs24May.UseVisualStyleBackColor = True
        '
        'Panel250
        '
        Panel250.BackColor = System.Drawing.Color.Transparent
        Panel250.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel250.Controls.Add(chkIs23Sep)
        Panel250.Location = New System.Drawing.Point(622, 87)
        Panel250.Name = "Panel250"
        Panel250.Size = New System.Drawing.Size(33, 26)
        Panel250.TabIndex = 114
        Panel250.TabStop = True
        '
        'chkIs24July
        '
        chkIs24July.AutoSize = True
        chkIs24July.Enabled = False
        chkIs24July.Location = New System.Drawing.Point(10, 5)
        chkIs24July.Name = "chkIs24July"
        chkIs24July.Size = New System.Drawing.Size(15, 14)
        chkIs24July.TabIndex = 483
        chkIs24July.TabStop = False
        chkIs24July.UseVisualStyleBackColor = True
        '
        'Panel204
        '
        Panel204.BackColor = System.Drawing.Color.Transparent
        Panel204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel204.Controls.Add(txtL22_TIN)
        Panel204.Location = New System.Drawing.Point(182, 284)
        Panel204.Name = "Panel204"
        Panel204.Size = New System.Drawing.Size(71, 32)
        Panel204.TabIndex = 87
        Panel204.TabStop = True
        '
        'txtL22_TIN
        '
        txtL22_TIN.AcceptsReturn = True
        txtL22_TIN.BackColor = System.Drawing.Color.White
        txtL22_TIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtL22_TIN.Cursor = System.Windows.Forms.Cursors.IBeam
        txtL22_TIN.Font = New System.Drawing.Font("Courier New", 8.0!)
        txtL22_TIN.ForeColor = System.Drawing.SystemColors.WindowText
        txtL22_TIN.Location = New System.Drawing.Point(1, 14)
        txtL22_TIN.MaxLength = 11
        txtL22_TIN.Name = "txtL22_TIN"
        txtL22_TIN.ReadOnly = True
        txtL22_TIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtL22_TIN.Size = New System.Drawing.Size(66, 13)
        txtL22_TIN.TabIndex = 32
        '
        'Panel237
        '
        Panel237.BackColor = System.Drawing.Color.Transparent
        Panel237.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel237.Controls.Add(chkIs24July)
        Panel237.Location = New System.Drawing.Point(560, 112)
        Panel237.Name = "Panel237"
        Panel237.Size = New System.Drawing.Size(33, 26)
        Panel237.TabIndex = 128
        Panel237.TabStop = True
        '
        'Panel251
        '
        Panel251.BackColor = System.Drawing.Color.Transparent
        Panel251.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel251.Controls.Add(chkIs23Aug)
        Panel251.Location = New System.Drawing.Point(591, 87)
        Panel251.Name = "Panel251"
        Panel251.Size = New System.Drawing.Size(33, 26)
        Panel251.TabIndex = 113
        Panel251.TabStop = True
        '
        'chkIs24Dec
        '
        chkIs24Dec.AutoSize = True
        chkIs24Dec.Enabled = False
        chkIs24Dec.Location = New System.Drawing.Point(10, 5)
        chkIs24Dec.Name = "chkIs24Dec"
        chkIs24Dec.Size = New System.Drawing.Size(15, 14)
        chkIs24Dec.TabIndex = 483
        chkIs24Dec.TabStop = False
        chkIs24Dec.UseVisualStyleBackColor = True
        '
        'Panel205
        '
        Panel205.BackColor = System.Drawing.Color.Transparent
        Panel205.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel205.Controls.Add(txtL22_Name)
        Panel205.Controls.Add(Label73)
        Panel205.Location = New System.Drawing.Point(4, 284)
        Panel205.Name = "Panel205"
        Panel205.Size = New System.Drawing.Size(179, 32)
        Panel205.TabIndex = 86
        Panel205.TabStop = True
        '
        'txtL22_Name
        '
        txtL22_Name.BackColor = System.Drawing.Color.White
        txtL22_Name.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtL22_Name.Cursor = System.Windows.Forms.Cursors.IBeam
        txtL22_Name.Font = New System.Drawing.Font("Courier New", 8.0!)
        txtL22_Name.ForeColor = System.Drawing.SystemColors.WindowText
        txtL22_Name.Location = New System.Drawing.Point(2, 14)
        txtL22_Name.MaxLength = 47
        txtL22_Name.Name = "txtL22_Name"
        txtL22_Name.ReadOnly = True
        txtL22_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtL22_Name.Size = New System.Drawing.Size(173, 13)
        txtL22_Name.TabIndex = 31
        '
        'Label73
        '
        Label73.BackColor = System.Drawing.Color.Transparent
        Label73.Cursor = System.Windows.Forms.Cursors.Default
        Label73.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label73.ForeColor = System.Drawing.SystemColors.WindowText
        Label73.Location = New System.Drawing.Point(0, 0)
        Label73.Name = "Label73"
        Label73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label73.Size = New System.Drawing.Size(20, 14)
        Label73.TabIndex = 476
        Label73.Text = "28"
        '
        'Panel236
        '
        Panel236.BackColor = System.Drawing.Color.Transparent
        Panel236.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel236.Controls.Add(chkIs24Dec)
        Panel236.Location = New System.Drawing.Point(716, 112)
        Panel236.Name = "Panel236"
        Panel236.Size = New System.Drawing.Size(33, 26)
        Panel236.TabIndex = 133
        Panel236.TabStop = True
        '
        'Panel252
        '
        Panel252.BackColor = System.Drawing.Color.Transparent
        Panel252.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel252.Controls.Add(chkIs23Dec)
        Panel252.Location = New System.Drawing.Point(716, 87)
        Panel252.Name = "Panel252"
        Panel252.Size = New System.Drawing.Size(33, 26)
        Panel252.TabIndex = 117
        Panel252.TabStop = True
        '
        'Panel174
        '
        Panel174.BackColor = System.Drawing.Color.Transparent
        Panel174.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel174.Controls.Add(chkIs21Nov)
        Panel174.Location = New System.Drawing.Point(687, 253)
        Panel174.Name = "Panel174"
        Panel174.Size = New System.Drawing.Size(34, 32)
        Panel174.TabIndex = 84
        Panel174.TabStop = True
        '
        'chkIs21Nov
        '
        chkIs21Nov.AutoSize = True
        chkIs21Nov.Enabled = False
        chkIs21Nov.Location = New System.Drawing.Point(10, 9)
        chkIs21Nov.Name = "chkIs21Nov"
        chkIs21Nov.Size = New System.Drawing.Size(15, 14)
        chkIs21Nov.TabIndex = 483
        chkIs21Nov.TabStop = False
        chkIs21Nov.UseVisualStyleBackColor = True
        '
        'Panel178
        '
        Panel178.BackColor = System.Drawing.Color.Transparent
        Panel178.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel178.Controls.Add(chkIs21Dec)
        Panel178.Location = New System.Drawing.Point(719, 253)
        Panel178.Name = "Panel178"
        Panel178.Size = New System.Drawing.Size(34, 32)
        Panel178.TabIndex = 85
        Panel178.TabStop = True
        '
        'chkIs21Dec
        '
        chkIs21Dec.AutoSize = True
        chkIs21Dec.Enabled = False
        chkIs21Dec.Location = New System.Drawing.Point(10, 9)
        chkIs21Dec.Name = "chkIs21Dec"
        chkIs21Dec.Size = New System.Drawing.Size(15, 14)
        chkIs21Dec.TabIndex = 483
        chkIs21Dec.TabStop = False
        chkIs21Dec.UseVisualStyleBackColor = True
        '
        'chkIs24Aug
        '
        chkIs24Aug.AutoSize = True
        chkIs24Aug.Enabled = False
        chkIs24Aug.Location = New System.Drawing.Point(10, 5)
        chkIs24Aug.Name = "chkIs24Aug"
        chkIs24Aug.Size = New System.Drawing.Size(15, 14)
        chkIs24Aug.TabIndex = 483
        chkIs24Aug.TabStop = False
        chkIs24Aug.UseVisualStyleBackColor = True
        '
        'Panel175
        '
        Panel175.BackColor = System.Drawing.Color.Transparent
        Panel175.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel175.Controls.Add(chkIs21Oct)
        Panel175.Location = New System.Drawing.Point(654, 253)
        Panel175.Name = "Panel175"
        Panel175.Size = New System.Drawing.Size(34, 32)
        Panel175.TabIndex = 83
        Panel175.TabStop = True
        '
        'chkIs21Oct
        '
        chkIs21Oct.AutoSize = True
        chkIs21Oct.Enabled = False
        chkIs21Oct.Location = New System.Drawing.Point(10, 9)
        chkIs21Oct.Name = "chkIs21Oct"
        chkIs21Oct.Size = New System.Drawing.Size(15, 14)
        chkIs21Oct.TabIndex = 483
        chkIs21Oct.TabStop = False
        chkIs21Oct.UseVisualStyleBackColor = True
        '
        'Panel235
        '
        Panel235.BackColor = System.Drawing.Color.Transparent
        Panel235.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel235.Controls.Add(chkIs24Aug)
        Panel235.Location = New System.Drawing.Point(591, 112)
        Panel235.Name = "Panel235"
        Panel235.Size = New System.Drawing.Size(33, 26)
        Panel235.TabIndex = 129
        Panel235.TabStop = True
        '
        'Panel254
        '
        Panel254.BackColor = System.Drawing.Color.Transparent
        Panel254.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel254.Controls.Add(chkIs23May)
        Panel254.Location = New System.Drawing.Point(498, 87)
        Panel254.Name = "Panel254"
        Panel254.Size = New System.Drawing.Size(33, 26)
        Panel254.TabIndex = 110
        Panel254.TabStop = True
        '
        'Panel176
        '
        Panel176.BackColor = System.Drawing.Color.Transparent
        Panel176.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel176.Controls.Add(chkIs21Sep)
        Panel176.Location = New System.Drawing.Point(622, 253)
        Panel176.Name = "Panel176"
        Panel176.Size = New System.Drawing.Size(34, 32)
        Panel176.TabIndex = 82
        Panel176.TabStop = True
        '
        'chkIs21Sep
        '
        chkIs21Sep.AutoSize = True
        chkIs21Sep.Enabled = False
        chkIs21Sep.Location = New System.Drawing.Point(10, 9)
        chkIs21Sep.Name = "chkIs21Sep"
        chkIs21Sep.Size = New System.Drawing.Size(15, 14)
        chkIs21Sep.TabIndex = 483
        chkIs21Sep.TabStop = False
        chkIs21Sep.UseVisualStyleBackColor = True
        '
        'chkIs24Sep
        '
        chkIs24Sep.AutoSize = True
        chkIs24Sep.Enabled = False
        chkIs24Sep.Location = New System.Drawing.Point(10, 5)
        chkIs24Sep.Name = "chkIs24Sep"
        chkIs24Sep.Size = New System.Drawing.Size(15, 14)
        chkIs24Sep.TabIndex = 483
        chkIs24Sep.TabStop = False
        chkIs24Sep.UseVisualStyleBackColor = True
        '
        'Panel255
        '
        Panel255.BackColor = System.Drawing.Color.Transparent
        Panel255.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel255.Controls.Add(chkIs23April)
        Panel255.Location = New System.Drawing.Point(466, 87)
        Panel255.Name = "Panel255"
        Panel255.Size = New System.Drawing.Size(33, 26)
        Panel255.TabIndex = 109
        Panel255.TabStop = True
        '
        'Panel177
        '
        Panel177.BackColor = System.Drawing.Color.Transparent
        Panel177.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel177.Controls.Add(chkIs21Aug)
        Panel177.Location = New System.Drawing.Point(590, 253)
        Panel177.Name = "Panel177"
        Panel177.Size = New System.Drawing.Size(34, 32)
        Panel177.TabIndex = 81
        Panel177.TabStop = True
        '
        'chkIs21Aug
        '
        chkIs21Aug.AutoSize = True
        chkIs21Aug.Enabled = False
        chkIs21Aug.Location = New System.Drawing.Point(10, 9)
        chkIs21Aug.Name = "chkIs21Aug"
        chkIs21Aug.Size = New System.Drawing.Size(15, 14)
        chkIs21Aug.TabIndex = 483
        chkIs21Aug.TabStop = False
        chkIs21Aug.UseVisualStyleBackColor = True
        '
        'Panel234
        '
        Panel234.BackColor = System.Drawing.Color.Transparent
        Panel234.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel234.Controls.Add(chkIs24Sep)
        Panel234.Location = New System.Drawing.Point(622, 112)
        Panel234.Name = "Panel234"
        Panel234.Size = New System.Drawing.Size(33, 26)
        Panel234.TabIndex = 130
        Panel234.TabStop = True
        '
        'Panel245
        '
        Panel245.BackColor = System.Drawing.Color.Transparent
        Panel245.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel245.Controls.Add(DtpL24_Dob)
        Panel245.Location = New System.Drawing.Point(258, 112)
        Panel245.Name = "Panel245"
        Panel245.Size = New System.Drawing.Size(71, 26)
        Panel245.TabIndex = 120
        Panel245.TabStop = True
        '
        'Panel253
        '
        Panel253.BackColor = System.Drawing.Color.Transparent
        Panel253.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel253.Controls.Add(chkIs23July)
        Panel253.Location = New System.Drawing.Point(560, 87)
        Panel253.Name = "Panel253"
        Panel253.Size = New System.Drawing.Size(33, 26)
        Panel253.TabIndex = 112
        Panel253.TabStop = True
        '
        'Panel256
        '
        Panel256.BackColor = System.Drawing.Color.Transparent
        Panel256.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel256.Controls.Add(chkIs23Mar)
        Panel256.Location = New System.Drawing.Point(435, 87)
        Panel256.Name = "Panel256"
        Panel256.Size = New System.Drawing.Size(33, 26)
        Panel256.TabIndex = 108
        Panel256.TabStop = True
        '
        'Panel179
        '
        Panel179.BackColor = System.Drawing.Color.Transparent
        Panel179.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel179.Controls.Add(chkIs21July)
        Panel179.Location = New System.Drawing.Point(557, 253)
        Panel179.Name = "Panel179"
        Panel179.Size = New System.Drawing.Size(34, 32)
        Panel179.TabIndex = 80
        Panel179.TabStop = True
        '
        'chkIs21July
        '
        chkIs21July.AutoSize = True
        chkIs21July.Enabled = False
        chkIs21July.Location = New System.Drawing.Point(10, 9)
        chkIs21July.Name = "chkIs21July"
        chkIs21July.Size = New System.Drawing.Size(15, 14)
        chkIs21July.TabIndex = 483
        chkIs21July.TabStop = False
        chkIs21July.UseVisualStyleBackColor = True
        '
        'Panel184
        '
        Panel184.BackColor = System.Drawing.Color.Transparent
        Panel184.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel184.Controls.Add(chkIs21June)
        Panel184.Location = New System.Drawing.Point(525, 253)
        Panel184.Name = "Panel184"
        Panel184.Size = New System.Drawing.Size(34, 32)
        Panel184.TabIndex = 79
        Panel184.TabStop = True
        '
        'chkIs21June
        '
        chkIs21June.AutoSize = True
        chkIs21June.Enabled = False
        chkIs21June.Location = New System.Drawing.Point(10, 9)
        chkIs21June.Name = "chkIs21June"
        chkIs21June.Size = New System.Drawing.Size(15, 14)
        chkIs21June.TabIndex = 483
        chkIs21June.TabStop = False
        chkIs21June.UseVisualStyleBackColor = True
        '
        'Panel244
        '
        Panel244.BackColor = System.Drawing.Color.Transparent
        Panel244.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel244.Controls.Add(chkIs24AllMonths)
        Panel244.Location = New System.Drawing.Point(327, 112)
        Panel244.Name = "Panel244"
        Panel244.Size = New System.Drawing.Size(46, 26)
        Panel244.TabIndex = 121
        Panel244.TabStop = True
        '
        'Panel180
        '
        Panel180.BackColor = System.Drawing.Color.Transparent
        Panel180.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel180.Controls.Add(chkIs21May)
        Panel180.Location = New System.Drawing.Point(493, 253)
        Panel180.Name = "Panel180"
        Panel180.Size = New System.Drawing.Size(34, 32)
        Panel180.TabIndex = 78
        Panel180.TabStop = True
        '
        'chkIs21May
        '
        chkIs21May.AutoSize = True
        chkIs21May.Enabled = False
        chkIs21May.Location = New System.Drawing.Point(10, 9)
        chkIs21May.Name = "chkIs21May"
        chkIs21May.Size = New System.Drawing.Size(15, 14)
        chkIs21May.TabIndex = 483
        chkIs21May.TabStop = False
        chkIs21May.UseVisualStyleBackColor = True
        '
        'chkIs24June
        '
        chkIs24June.AutoSize = True
        chkIs24June.Enabled = False
        chkIs24June.Location = New System.Drawing.Point(10, 5)
        chkIs24June.Name = "chkIs24June"
        chkIs24June.Size = New System.Drawing.Size(15, 14)
        chkIs24June.TabIndex = 483
        chkIs24June.TabStop = False
        chkIs24June.UseVisualStyleBackColor = True
        '
        'Panel181
        '
        Panel181.BackColor = System.Drawing.Color.Transparent
        Panel181.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel181.Controls.Add(chkIs21April)
        Panel181.Location = New System.Drawing.Point(460, 253)
        Panel181.Name = "Panel181"
        Panel181.Size = New System.Drawing.Size(34, 32)
        Panel181.TabIndex = 77
        Panel181.TabStop = True
        '
        'chkIs21April
        '
        chkIs21April.AutoSize = True
        chkIs21April.Enabled = False
        chkIs21April.Location = New System.Drawing.Point(9, 9)
        chkIs21April.Name = "chkIs21April"
        chkIs21April.Size = New System.Drawing.Size(15, 14)
        chkIs21April.TabIndex = 483
        chkIs21April.TabStop = False
        chkIs21April.UseVisualStyleBackColor = True
        '
        'Panel187
        '
        Panel187.BackColor = System.Drawing.Color.Transparent
        Panel187.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel187.Controls.Add(DtpL21_Dob)
        Panel187.Location = New System.Drawing.Point(251, 253)
        Panel187.Name = "Panel187"
        Panel187.Size = New System.Drawing.Size(71, 32)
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
        DtpL21_Dob.Location = New System.Drawing.Point(2, 14)
        DtpL21_Dob.MaxLength = 10
        DtpL21_Dob.Name = "DtpL21_Dob"
        DtpL21_Dob.ReadOnly = True
        DtpL21_Dob.RightToLeft = System.Windows.Forms.RightToLeft.No
        DtpL21_Dob.Size = New System.Drawing.Size(64, 13)
        DtpL21_Dob.TabIndex = 30
        DtpL21_Dob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel242
        '
        Panel242.BackColor = System.Drawing.Color.Transparent
        Panel242.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel242.Controls.Add(chkIs24June)
        Panel242.Location = New System.Drawing.Point(529, 112)
        Panel242.Name = "Panel242"
        Panel242.Size = New System.Drawing.Size(33, 26)
        Panel242.TabIndex = 127
        Panel242.TabStop = True
        '
        'Panel182
        '
        Panel182.BackColor = System.Drawing.Color.Transparent
        Panel182.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel182.Controls.Add(chkIs21Mar)
        Panel182.Location = New System.Drawing.Point(428, 253)
        Panel182.Name = "Panel182"
        Panel182.Size = New System.Drawing.Size(34, 32)
        Panel182.TabIndex = 76
        Panel182.TabStop = True
        '
        'chkIs21Mar
        '
        chkIs21Mar.AutoSize = True
        chkIs21Mar.Enabled = False
        chkIs21Mar.Location = New System.Drawing.Point(10, 9)
        chkIs21Mar.Name = "chkIs21Mar"
        chkIs21Mar.Size = New System.Drawing.Size(15, 14)
        chkIs21Mar.TabIndex = 483
        chkIs21Mar.TabStop = False
        chkIs21Mar.UseVisualStyleBackColor = True
        '
        'Panel257
        '
        Panel257.BackColor = System.Drawing.Color.Transparent
        Panel257.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel257.Controls.Add(chkIs23Feb)
        Panel257.Location = New System.Drawing.Point(403, 87)
        Panel257.Name = "Panel257"
        Panel257.Size = New System.Drawing.Size(33, 26)
        Panel257.TabIndex = 107
        Panel257.TabStop = True
        '
        'Panel183
        '
        Panel183.BackColor = System.Drawing.Color.Transparent
        Panel183.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel183.Controls.Add(chkIs21Feb)
        Panel183.Location = New System.Drawing.Point(395, 253)
        Panel183.Name = "Panel183"
        Panel183.Size = New System.Drawing.Size(34, 32)
        Panel183.TabIndex = 75
        Panel183.TabStop = True
        '
        'chkIs21Feb
        '
        chkIs21Feb.AutoSize = True
        chkIs21Feb.Enabled = False
        chkIs21Feb.Location = New System.Drawing.Point(10, 9)
        chkIs21Feb.Name = "chkIs21Feb"
        chkIs21Feb.Size = New System.Drawing.Size(15, 14)
        chkIs21Feb.TabIndex = 483
        chkIs21Feb.TabStop = False
        chkIs21Feb.UseVisualStyleBackColor = True
        '
        'Panel186
        '
        Panel186.BackColor = System.Drawing.Color.Transparent
        Panel186.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel186.Controls.Add(chkIs21AllMonths)
        Panel186.Location = New System.Drawing.Point(320, 253)
        Panel186.Name = "Panel186"
        Panel186.Size = New System.Drawing.Size(45, 32)
        Panel186.TabIndex = 73
        Panel186.TabStop = True
        '
        'chkIs21AllMonths
        '
        chkIs21AllMonths.AutoSize = True
        chkIs21AllMonths.Enabled = False
        chkIs21AllMonths.Location = New System.Drawing.Point(16, 9)
        chkIs21AllMonths.Name = "chkIs21AllMonths"
        chkIs21AllMonths.Size = New System.Drawing.Size(15, 14)
        chkIs21AllMonths.TabIndex = 482
        chkIs21AllMonths.TabStop = False
        chkIs21AllMonths.UseVisualStyleBackColor = True
        '
        'chkIs24Feb
        '
        chkIs24Feb.AutoSize = True
        chkIs24Feb.Enabled = False
        chkIs24Feb.Location = New System.Drawing.Point(10, 5)
        chkIs24Feb.Name = "chkIs24Feb"
        chkIs24Feb.Size = New System.Drawing.Size(15, 14)
        chkIs24Feb.TabIndex = 483
        chkIs24Feb.TabStop = False
        chkIs24Feb.UseVisualStyleBackColor = True
        '
        'Panel185
        '
        Panel185.BackColor = System.Drawing.Color.Transparent
        Panel185.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel185.Controls.Add(chkIs21Jan)
        Panel185.Location = New System.Drawing.Point(363, 253)
        Panel185.Name = "Panel185"
        Panel185.Size = New System.Drawing.Size(34, 32)
        Panel185.TabIndex = 74
        Panel185.TabStop = True
        '
        'chkIs21Jan
        '
        chkIs21Jan.AutoSize = True
        chkIs21Jan.Enabled = False
        chkIs21Jan.Location = New System.Drawing.Point(10, 9)
        chkIs21Jan.Name = "chkIs21Jan"
        chkIs21Jan.Size = New System.Drawing.Size(15, 14)
        chkIs21Jan.TabIndex = 483
        chkIs21Jan.TabStop = False
        chkIs21Jan.UseVisualStyleBackColor = True
        '
        'Panel246
        '
        Panel246.BackColor = System.Drawing.Color.Transparent
        Panel246.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel246.Controls.Add(txtL24_TIN)
        Panel246.Location = New System.Drawing.Point(189, 112)
        Panel246.Name = "Panel246"
        Panel246.Size = New System.Drawing.Size(71, 26)
        Panel246.TabIndex = 119
        Panel246.TabStop = True
        '
        'Panel188
        '
        Panel188.BackColor = System.Drawing.Color.Transparent
        Panel188.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel188.Controls.Add(txtL21_TIN)
        Panel188.Location = New System.Drawing.Point(182, 253)
        Panel188.Name = "Panel188"
        Panel188.Size = New System.Drawing.Size(71, 32)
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
        txtL21_TIN.Location = New System.Drawing.Point(1, 14)
        txtL21_TIN.MaxLength = 11
        txtL21_TIN.Name = "txtL21_TIN"
        txtL21_TIN.ReadOnly = True
        txtL21_TIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtL21_TIN.Size = New System.Drawing.Size(66, 13)
        txtL21_TIN.TabIndex = 29
        '
        'Panel243
        '
        Panel243.BackColor = System.Drawing.Color.Transparent
        Panel243.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel243.Controls.Add(chkIs24Jan)
        Panel243.Location = New System.Drawing.Point(371, 112)
        Panel243.Name = "Panel243"
        Panel243.Size = New System.Drawing.Size(33, 26)
        Panel243.TabIndex = 122
        Panel243.TabStop = True
        '
        'chkIs24Mar
        '
        chkIs24Mar.AutoSize = True
        chkIs24Mar.Enabled = False
        chkIs24Mar.Location = New System.Drawing.Point(10, 5)
        chkIs24Mar.Name = "chkIs24Mar"
        chkIs24Mar.Size = New System.Drawing.Size(15, 14)
        chkIs24Mar.TabIndex = 483
        chkIs24Mar.TabStop = False
        chkIs24Mar.UseVisualStyleBackColor = True
        '
        'Panel240
        '
        Panel240.BackColor = System.Drawing.Color.Transparent
        Panel240.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel240.Controls.Add(chkIs24Mar)
        Panel240.Location = New System.Drawing.Point(435, 112)
        Panel240.Name = "Panel240"
        Panel240.Size = New System.Drawing.Size(33, 26)
        Panel240.TabIndex = 124
        Panel240.TabStop = True
        '
        'Panel247
        '
        Panel247.BackColor = System.Drawing.Color.Transparent
        Panel247.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel247.Controls.Add(txtL24_Name)
        Panel247.Controls.Add(Label74)
        Panel247.Location = New System.Drawing.Point(5, 112)
        Panel247.Name = "Panel247"
        Panel247.Size = New System.Drawing.Size(185, 26)
        Panel247.TabIndex = 118
        Panel247.TabStop = True
        '
        'chkIs24April
        '
        chkIs24April.AutoSize = True
        chkIs24April.Enabled = False
        chkIs24April.Location = New System.Drawing.Point(10, 5)
        chkIs24April.Name = "chkIs24April"
        chkIs24April.Size = New System.Drawing.Size(15, 14)
        chkIs24April.TabIndex = 483
        chkIs24April.TabStop = False
        chkIs24April.UseVisualStyleBackColor = True
        '
        'Panel239
        '
        Panel239.BackColor = System.Drawing.Color.Transparent
        Panel239.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel239.Controls.Add(chkIs24April)
        Panel239.Location = New System.Drawing.Point(466, 112)
        Panel239.Name = "Panel239"
        Panel239.Size = New System.Drawing.Size(33, 26)
        Panel239.TabIndex = 125
        Panel239.TabStop = True
        '
        'Panel248
        '
        Panel248.BackColor = System.Drawing.Color.Transparent
        Panel248.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel248.Controls.Add(chkIs23Nov)
        Panel248.Location = New System.Drawing.Point(685, 87)
        Panel248.Name = "Panel248"
        Panel248.Size = New System.Drawing.Size(33, 26)
        Panel248.TabIndex = 116
        Panel248.TabStop = True
        '
        'Panel241
        '
        Panel241.BackColor = System.Drawing.Color.Transparent
        Panel241.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel241.Controls.Add(chkIs24Feb)
        Panel241.Location = New System.Drawing.Point(403, 112)
        Panel241.Name = "Panel241"
        Panel241.Size = New System.Drawing.Size(33, 26)
        Panel241.TabIndex = 123
        Panel241.TabStop = True
        '
        'Panel249
        '
        Panel249.BackColor = System.Drawing.Color.Transparent
        Panel249.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel249.Controls.Add(chkIs23Oct)
        Panel249.Location = New System.Drawing.Point(654, 87)
        Panel249.Name = "Panel249"
        Panel249.Size = New System.Drawing.Size(33, 26)
        Panel249.TabIndex = 115
        Panel249.TabStop = True
        '
        'Panel146
        '
        Panel146.BackColor = System.Drawing.Color.Transparent
        Panel146.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel146.Controls.Add(chkIs19Dec)
        Panel146.Location = New System.Drawing.Point(719, 191)
        Panel146.Name = "Panel146"
        Panel146.Size = New System.Drawing.Size(34, 32)
        Panel146.TabIndex = 53
        Panel146.TabStop = True
        '
        'chkIs19Dec
        '
        chkIs19Dec.AutoSize = True
        chkIs19Dec.Enabled = False
        chkIs19Dec.Location = New System.Drawing.Point(10, 9)
        chkIs19Dec.Name = "chkIs19Dec"
        chkIs19Dec.Size = New System.Drawing.Size(15, 14)
        chkIs19Dec.TabIndex = 483
        chkIs19Dec.TabStop = False
        chkIs19Dec.UseVisualStyleBackColor = True
        '
        'Panel268
        '
        Panel268.BackColor = System.Drawing.Color.Transparent
        Panel268.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel268.Controls.Add(Label84)
        Panel268.Location = New System.Drawing.Point(435, 63)
        Panel268.Name = "Panel268"
        Panel268.Size = New System.Drawing.Size(33, 24)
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
        Label84.Location = New System.Drawing.Point(4, 4)
        Label84.Name = "Label84"
        Label84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label84.Size = New System.Drawing.Size(25, 14)
        Label84.TabIndex = 475
        Label84.Text = "Mar"
        '
        'Panel271
        '
        Panel271.BackColor = System.Drawing.Color.Transparent
        Panel271.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel271.Controls.Add(Label87)
        Panel271.Location = New System.Drawing.Point(371, 29)
        Panel271.Name = "Panel271"
        Panel271.Size = New System.Drawing.Size(378, 36)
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
        Label87.Location = New System.Drawing.Point(125, 9)
        Label87.Name = "Label87"
        Label87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label87.Size = New System.Drawing.Size(122, 14)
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
        Label86.Location = New System.Drawing.Point(4, 4)
        Label86.Name = "Label86"
        Label86.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label86.Size = New System.Drawing.Size(24, 14)
        Label86.TabIndex = 475
        Label86.Text = "Jan"
        '
        'Panel267
        '
        Panel267.BackColor = System.Drawing.Color.Transparent
        Panel267.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel267.Controls.Add(Label83)
        Panel267.Location = New System.Drawing.Point(466, 63)
        Panel267.Name = "Panel267"
        Panel267.Size = New System.Drawing.Size(33, 24)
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
        Label83.Location = New System.Drawing.Point(4, 4)
        Label83.Name = "Label83"
        Label83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label83.Size = New System.Drawing.Size(25, 14)
        Label83.TabIndex = 475
        Label83.Text = "Apr"
        '
        'Panel270
        '
        Panel270.BackColor = System.Drawing.Color.Transparent
        Panel270.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel270.Controls.Add(Label86)
        Panel270.Location = New System.Drawing.Point(371, 63)
        Panel270.Name = "Panel270"
        Panel270.Size = New System.Drawing.Size(33, 24)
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
        Label85.Location = New System.Drawing.Point(4, 4)
        Label85.Name = "Label85"
        Label85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label85.Size = New System.Drawing.Size(25, 14)
        Label85.TabIndex = 475
        Label85.Text = "Feb"
        '
        'Panel269
        '
        Panel269.BackColor = System.Drawing.Color.Transparent
        Panel269.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel269.Controls.Add(Label85)
        Panel269.Location = New System.Drawing.Point(403, 63)
        Panel269.Name = "Panel269"
        Panel269.Size = New System.Drawing.Size(33, 24)
        Panel269.TabIndex = 1907
        Panel269.TabStop = True
        '
        'Panel272
        '
        Panel272.BackColor = System.Drawing.Color.Transparent
        Panel272.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel272.Controls.Add(chkIs23Jan)
        Panel272.Location = New System.Drawing.Point(371, 87)
        Panel272.Name = "Panel272"
        Panel272.Size = New System.Drawing.Size(33, 26)
        Panel272.TabIndex = 106
        Panel272.TabStop = True
        '
        'chkIs23Jan
        '
        chkIs23Jan.AutoSize = True
        chkIs23Jan.Enabled = False
        chkIs23Jan.Location = New System.Drawing.Point(10, 5)
        chkIs23Jan.Name = "chkIs23Jan"
        chkIs23Jan.Size = New System.Drawing.Size(15, 14)
        chkIs23Jan.TabIndex = 483
        chkIs23Jan.TabStop = False
        chkIs23Jan.UseVisualStyleBackColor = True
        '
        'Panel45
        '
        Panel45.BackColor = System.Drawing.Color.Transparent
        Panel45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel45.Controls.Add(txtL18_TIN)
        Panel45.Location = New System.Drawing.Point(182, 160)
        Panel45.Name = "Panel45"
        Panel45.Size = New System.Drawing.Size(71, 32)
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
        txtL18_TIN.Location = New System.Drawing.Point(1, 14)
        txtL18_TIN.MaxLength = 11
        txtL18_TIN.Name = "txtL18_TIN"
        txtL18_TIN.ReadOnly = True
        txtL18_TIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtL18_TIN.Size = New System.Drawing.Size(66, 13)
        txtL18_TIN.TabIndex = 20
        '
        'Panel43
        '
        Panel43.BackColor = System.Drawing.Color.Transparent
        Panel43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel43.Controls.Add(chkIs18AllMonths)
        Panel43.Location = New System.Drawing.Point(320, 160)
        Panel43.Name = "Panel43"
        Panel43.Size = New System.Drawing.Size(45, 32)
        Panel43.TabIndex = 26
        Panel43.TabStop = True
        '
        'chkIs18AllMonths
        '
        chkIs18AllMonths.AutoSize = True
        chkIs18AllMonths.Enabled = False
        chkIs18AllMonths.Location = New System.Drawing.Point(16, 9)
        chkIs18AllMonths.Name = "chkIs18AllMonths"
        chkIs18AllMonths.Size = New System.Drawing.Size(15, 14)
        chkIs18AllMonths.TabIndex = 482
        chkIs18AllMonths.TabStop = False
        chkIs18AllMonths.UseVisualStyleBackColor = True
        '
        'Panel44
        '
        Panel44.BackColor = System.Drawing.Color.Transparent
        Panel44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel44.Controls.Add(DtpL18_Dob)
        Panel44.Location = New System.Drawing.Point(251, 160)
        Panel44.Name = "Panel44"
        Panel44.Size = New System.Drawing.Size(71, 32)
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
        DtpL18_Dob.Location = New System.Drawing.Point(2, 14)
        DtpL18_Dob.MaxLength = 10
        DtpL18_Dob.Name = "DtpL18_Dob"
        DtpL18_Dob.ReadOnly = True
        DtpL18_Dob.RightToLeft = System.Windows.Forms.RightToLeft.No
        DtpL18_Dob.Size = New System.Drawing.Size(64, 13)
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
        Label82.Location = New System.Drawing.Point(4, 4)
        Label82.Name = "Label82"
        Label82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label82.Size = New System.Drawing.Size(27, 14)
        Label82.TabIndex = 475
        Label82.Text = "May"
        '
        'Panel42
        '
        Panel42.BackColor = System.Drawing.Color.Transparent
        Panel42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel42.Controls.Add(chkIs18Jan)
        Panel42.Location = New System.Drawing.Point(363, 160)
        Panel42.Name = "Panel42"
        Panel42.Size = New System.Drawing.Size(34, 32)
        Panel42.TabIndex = 27
        Panel42.TabStop = True
    End Sub

End Class
