Partial Public Class IrsForm1095BUC
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'Label66
        '
        Me.Label66.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label66.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label66.Location = New System.Drawing.Point(0, 4)
        Me.Label66.Name = "Label66"
        Me.Label66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label66.Size = New System.Drawing.Size(19, 14)
        Me.Label66.TabIndex = 476
        Me.Label66.Text = "34"
        '
        'txtL28_TIN
        '
        Me.txtL28_TIN.AcceptsReturn = True
        Me.txtL28_TIN.BackColor = System.Drawing.Color.White
        Me.txtL28_TIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL28_TIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL28_TIN.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL28_TIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL28_TIN.Location = New System.Drawing.Point(1, 5)
        Me.txtL28_TIN.MaxLength = 11
        Me.txtL28_TIN.Name = "txtL28_TIN"
        Me.txtL28_TIN.ReadOnly = True
        Me.txtL28_TIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL28_TIN.Size = New System.Drawing.Size(66, 13)
        Me.txtL28_TIN.TabIndex = 50
        '
        'DtpL28_Dob
        '
        Me.DtpL28_Dob.AcceptsReturn = True
        Me.DtpL28_Dob.BackColor = System.Drawing.Color.White
        Me.DtpL28_Dob.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DtpL28_Dob.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DtpL28_Dob.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.DtpL28_Dob.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DtpL28_Dob.Location = New System.Drawing.Point(2, 5)
        Me.DtpL28_Dob.MaxLength = 10
        Me.DtpL28_Dob.Name = "DtpL28_Dob"
        Me.DtpL28_Dob.ReadOnly = True
        Me.DtpL28_Dob.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DtpL28_Dob.Size = New System.Drawing.Size(65, 13)
        Me.DtpL28_Dob.TabIndex = 51
        Me.DtpL28_Dob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkIs28AllMonths
        '
        Me.chkIs28AllMonths.AutoSize = True
        Me.chkIs28AllMonths.Enabled = False
        Me.chkIs28AllMonths.Location = New System.Drawing.Point(16, 5)
        Me.chkIs28AllMonths.Name = "chkIs28AllMonths"
        Me.chkIs28AllMonths.Size = New System.Drawing.Size(15, 14)
        Me.chkIs28AllMonths.TabIndex = 482
        Me.chkIs28AllMonths.TabStop = False
        Me.chkIs28AllMonths.UseVisualStyleBackColor = True
        '
        'chkIs28Jan
        '
        Me.chkIs28Jan.AutoSize = True
        Me.chkIs28Jan.Enabled = False
        Me.chkIs28Jan.Location = New System.Drawing.Point(10, 5)
        Me.chkIs28Jan.Name = "chkIs28Jan"
        Me.chkIs28Jan.Size = New System.Drawing.Size(15, 14)
        Me.chkIs28Jan.TabIndex = 483
        Me.chkIs28Jan.TabStop = False
        Me.chkIs28Jan.UseVisualStyleBackColor = True
        '
        'chkIs28June
        '
        Me.chkIs28June.AutoSize = True
        Me.chkIs28June.Enabled = False
        Me.chkIs28June.Location = New System.Drawing.Point(10, 5)
        Me.chkIs28June.Name = "chkIs28June"
        Me.chkIs28June.Size = New System.Drawing.Size(15, 14)
        Me.chkIs28June.TabIndex = 483
        Me.chkIs28June.TabStop = False
        Me.chkIs28June.UseVisualStyleBackColor = True
        '
        'chkIs28Feb
        '
        Me.chkIs28Feb.AutoSize = True
        Me.chkIs28Feb.Enabled = False
        Me.chkIs28Feb.Location = New System.Drawing.Point(10, 5)
        Me.chkIs28Feb.Name = "chkIs28Feb"
        Me.chkIs28Feb.Size = New System.Drawing.Size(15, 14)
        Me.chkIs28Feb.TabIndex = 483
        Me.chkIs28Feb.TabStop = False
        Me.chkIs28Feb.UseVisualStyleBackColor = True
        '
        'chkIs28Mar
        '
        Me.chkIs28Mar.AutoSize = True
        Me.chkIs28Mar.Enabled = False
        Me.chkIs28Mar.Location = New System.Drawing.Point(10, 5)
        Me.chkIs28Mar.Name = "chkIs28Mar"
        Me.chkIs28Mar.Size = New System.Drawing.Size(15, 14)
        Me.chkIs28Mar.TabIndex = 483
        Me.chkIs28Mar.TabStop = False
        Me.chkIs28Mar.UseVisualStyleBackColor = True
        '
        'lblL34_FirstName
        '
        Me.lblL34_FirstName.AutoSize = True
        Me.lblL34_FirstName.Location = New System.Drawing.Point(692, 372)
        Me.lblL34_FirstName.Name = "lblL34_FirstName"
        Me.lblL34_FirstName.Size = New System.Drawing.Size(0, 13)
        Me.lblL34_FirstName.TabIndex = 1961
        Me.lblL34_FirstName.Visible = False
        '
        'chkIs29Feb
        '
        Me.chkIs29Feb.AutoSize = True
        Me.chkIs29Feb.Enabled = False
        Me.chkIs29Feb.Location = New System.Drawing.Point(10, 5)
        Me.chkIs29Feb.Name = "chkIs29Feb"
        Me.chkIs29Feb.Size = New System.Drawing.Size(15, 14)
        Me.chkIs29Feb.TabIndex = 483
        Me.chkIs29Feb.TabStop = False
        Me.chkIs29Feb.UseVisualStyleBackColor = True
        '
        'chkIs28April
        '
        Me.chkIs28April.AutoSize = True
        Me.chkIs28April.Enabled = False
        Me.chkIs28April.Location = New System.Drawing.Point(10, 5)
        Me.chkIs28April.Name = "chkIs28April"
        Me.chkIs28April.Size = New System.Drawing.Size(15, 14)
        Me.chkIs28April.TabIndex = 483
        Me.chkIs28April.TabStop = False
        Me.chkIs28April.UseVisualStyleBackColor = True
        '
        'lblL33_Suffix
        '
        Me.lblL33_Suffix.AutoSize = True
        Me.lblL33_Suffix.Location = New System.Drawing.Point(651, 372)
        Me.lblL33_Suffix.Name = "lblL33_Suffix"
        Me.lblL33_Suffix.Size = New System.Drawing.Size(0, 13)
        Me.lblL33_Suffix.TabIndex = 1960
        Me.lblL33_Suffix.Visible = False
        '
        'lblL33_LastName
        '
        Me.lblL33_LastName.AutoSize = True
        Me.lblL33_LastName.Location = New System.Drawing.Point(619, 372)
        Me.lblL33_LastName.Name = "lblL33_LastName"
        Me.lblL33_LastName.Size = New System.Drawing.Size(0, 13)
        Me.lblL33_LastName.TabIndex = 1959
        Me.lblL33_LastName.Visible = False
        '
        'lblL33_MI
        '
        Me.lblL33_MI.AutoSize = True
        Me.lblL33_MI.Location = New System.Drawing.Point(592, 372)
        Me.lblL33_MI.Name = "lblL33_MI"
        Me.lblL33_MI.Size = New System.Drawing.Size(0, 13)
        Me.lblL33_MI.TabIndex = 1958
        Me.lblL33_MI.Visible = False
        '
        'lblL33_FirstName
        '
        Me.lblL33_FirstName.AutoSize = True
        Me.lblL33_FirstName.Location = New System.Drawing.Point(560, 372)
        Me.lblL33_FirstName.Name = "lblL33_FirstName"
        Me.lblL33_FirstName.Size = New System.Drawing.Size(0, 13)
        Me.lblL33_FirstName.TabIndex = 1957
        Me.lblL33_FirstName.Visible = False
        '
        'lblL32_Suffix
        '
        Me.lblL32_Suffix.AutoSize = True
        Me.lblL32_Suffix.Location = New System.Drawing.Point(783, 351)
        Me.lblL32_Suffix.Name = "lblL32_Suffix"
        Me.lblL32_Suffix.Size = New System.Drawing.Size(0, 13)
        Me.lblL32_Suffix.TabIndex = 1956
        Me.lblL32_Suffix.Visible = False
        '
        'lblL32_LastName
        '
        Me.lblL32_LastName.AutoSize = True
        Me.lblL32_LastName.Location = New System.Drawing.Point(751, 351)
        Me.lblL32_LastName.Name = "lblL32_LastName"
        Me.lblL32_LastName.Size = New System.Drawing.Size(0, 13)
        Me.lblL32_LastName.TabIndex = 1955
        Me.lblL32_LastName.Visible = False
        '
        'lblL32_MI
        '
        Me.lblL32_MI.AutoSize = True
        Me.lblL32_MI.Location = New System.Drawing.Point(724, 351)
        Me.lblL32_MI.Name = "lblL32_MI"
        Me.lblL32_MI.Size = New System.Drawing.Size(0, 13)
        Me.lblL32_MI.TabIndex = 1954
        Me.lblL32_MI.Visible = False
        '
        'chkIs29Jan
        '
        Me.chkIs29Jan.AutoSize = True
        Me.chkIs29Jan.Enabled = False
        Me.chkIs29Jan.Location = New System.Drawing.Point(10, 5)
        Me.chkIs29Jan.Name = "chkIs29Jan"
        Me.chkIs29Jan.Size = New System.Drawing.Size(15, 14)
        Me.chkIs29Jan.TabIndex = 483
        Me.chkIs29Jan.TabStop = False
        Me.chkIs29Jan.UseVisualStyleBackColor = True
        '
        'chkIs29AllMonths
        '
        Me.chkIs29AllMonths.AutoSize = True
        Me.chkIs29AllMonths.Enabled = False
        Me.chkIs29AllMonths.Location = New System.Drawing.Point(16, 5)
        Me.chkIs29AllMonths.Name = "chkIs29AllMonths"
        Me.chkIs29AllMonths.Size = New System.Drawing.Size(15, 14)
        Me.chkIs29AllMonths.TabIndex = 482
        Me.chkIs29AllMonths.TabStop = False
        Me.chkIs29AllMonths.UseVisualStyleBackColor = True
        '
        'lblL32_FirstName
        '
        Me.lblL32_FirstName.AutoSize = True
        Me.lblL32_FirstName.Location = New System.Drawing.Point(692, 351)
        Me.lblL32_FirstName.Name = "lblL32_FirstName"
        Me.lblL32_FirstName.Size = New System.Drawing.Size(0, 13)
        Me.lblL32_FirstName.TabIndex = 1953
        Me.lblL32_FirstName.Visible = False
        '
        'chkIs28May
        '
        Me.chkIs28May.AutoSize = True
        Me.chkIs28May.Enabled = False
        Me.chkIs28May.Location = New System.Drawing.Point(10, 5)
        Me.chkIs28May.Name = "chkIs28May"
        Me.chkIs28May.Size = New System.Drawing.Size(15, 14)
        Me.chkIs28May.TabIndex = 483
        Me.chkIs28May.TabStop = False
        Me.chkIs28May.UseVisualStyleBackColor = True
        '
        'DtpL29_Dob
        '
        Me.DtpL29_Dob.AcceptsReturn = True
        Me.DtpL29_Dob.BackColor = System.Drawing.Color.White
        Me.DtpL29_Dob.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DtpL29_Dob.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DtpL29_Dob.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.DtpL29_Dob.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DtpL29_Dob.Location = New System.Drawing.Point(2, 5)
        Me.DtpL29_Dob.MaxLength = 10
        Me.DtpL29_Dob.Name = "DtpL29_Dob"
        Me.DtpL29_Dob.ReadOnly = True
        Me.DtpL29_Dob.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DtpL29_Dob.Size = New System.Drawing.Size(65, 13)
        Me.DtpL29_Dob.TabIndex = 54
        Me.DtpL29_Dob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblL31_Suffix
        '
        Me.lblL31_Suffix.AutoSize = True
        Me.lblL31_Suffix.Location = New System.Drawing.Point(651, 351)
        Me.lblL31_Suffix.Name = "lblL31_Suffix"
        Me.lblL31_Suffix.Size = New System.Drawing.Size(0, 13)
        Me.lblL31_Suffix.TabIndex = 1952
        Me.lblL31_Suffix.Visible = False
        '
        'lblL31_LastName
        '
        Me.lblL31_LastName.AutoSize = True
        Me.lblL31_LastName.Location = New System.Drawing.Point(619, 351)
        Me.lblL31_LastName.Name = "lblL31_LastName"
        Me.lblL31_LastName.Size = New System.Drawing.Size(0, 13)
        Me.lblL31_LastName.TabIndex = 1951
        Me.lblL31_LastName.Visible = False
        '
        'lblL31_MI
        '
        Me.lblL31_MI.AutoSize = True
        Me.lblL31_MI.Location = New System.Drawing.Point(592, 351)
        Me.lblL31_MI.Name = "lblL31_MI"
        Me.lblL31_MI.Size = New System.Drawing.Size(0, 13)
        Me.lblL31_MI.TabIndex = 1950
        Me.lblL31_MI.Visible = False
        '
        'lblL31_FirstName
        '
        Me.lblL31_FirstName.AutoSize = True
        Me.lblL31_FirstName.Location = New System.Drawing.Point(560, 351)
        Me.lblL31_FirstName.Name = "lblL31_FirstName"
        Me.lblL31_FirstName.Size = New System.Drawing.Size(0, 13)
        Me.lblL31_FirstName.TabIndex = 1949
        Me.lblL31_FirstName.Visible = False
        '
        'lblL30_Suffix
        '
        Me.lblL30_Suffix.AutoSize = True
        Me.lblL30_Suffix.Location = New System.Drawing.Point(783, 333)
        Me.lblL30_Suffix.Name = "lblL30_Suffix"
        Me.lblL30_Suffix.Size = New System.Drawing.Size(0, 13)
        Me.lblL30_Suffix.TabIndex = 1948
        Me.lblL30_Suffix.Visible = False
        '
        'chkIs28July
        '
        Me.chkIs28July.AutoSize = True
        Me.chkIs28July.Enabled = False
        Me.chkIs28July.Location = New System.Drawing.Point(10, 5)
        Me.chkIs28July.Name = "chkIs28July"
        Me.chkIs28July.Size = New System.Drawing.Size(15, 14)
        Me.chkIs28July.TabIndex = 483
        Me.chkIs28July.TabStop = False
        Me.chkIs28July.UseVisualStyleBackColor = True
        '
        'lblL30_LastName
        '
        Me.lblL30_LastName.AutoSize = True
        Me.lblL30_LastName.Location = New System.Drawing.Point(751, 333)
        Me.lblL30_LastName.Name = "lblL30_LastName"
        Me.lblL30_LastName.Size = New System.Drawing.Size(0, 13)
        Me.lblL30_LastName.TabIndex = 1947
        Me.lblL30_LastName.Visible = False
        '
        'txtL29_TIN
        '
        Me.txtL29_TIN.AcceptsReturn = True
        Me.txtL29_TIN.BackColor = System.Drawing.Color.White
        Me.txtL29_TIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL29_TIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL29_TIN.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL29_TIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL29_TIN.Location = New System.Drawing.Point(1, 5)
        Me.txtL29_TIN.MaxLength = 11
        Me.txtL29_TIN.Name = "txtL29_TIN"
        Me.txtL29_TIN.ReadOnly = True
        Me.txtL29_TIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL29_TIN.Size = New System.Drawing.Size(66, 13)
        Me.txtL29_TIN.TabIndex = 53
        '
        'chkIs28Dec
        '
        Me.chkIs28Dec.AutoSize = True
        Me.chkIs28Dec.Enabled = False
        Me.chkIs28Dec.Location = New System.Drawing.Point(10, 5)
        Me.chkIs28Dec.Name = "chkIs28Dec"
        Me.chkIs28Dec.Size = New System.Drawing.Size(15, 14)
        Me.chkIs28Dec.TabIndex = 483
        Me.chkIs28Dec.TabStop = False
        Me.chkIs28Dec.UseVisualStyleBackColor = True
        '
        'lblL30_MI
        '
        Me.lblL30_MI.AutoSize = True
        Me.lblL30_MI.Location = New System.Drawing.Point(723, 333)
        Me.lblL30_MI.Name = "lblL30_MI"
        Me.lblL30_MI.Size = New System.Drawing.Size(0, 13)
        Me.lblL30_MI.TabIndex = 1946
        Me.lblL30_MI.Visible = False
        '
        'lblL30_FirstName
        '
        Me.lblL30_FirstName.AutoSize = True
        Me.lblL30_FirstName.Location = New System.Drawing.Point(691, 333)
        Me.lblL30_FirstName.Name = "lblL30_FirstName"
        Me.lblL30_FirstName.Size = New System.Drawing.Size(0, 13)
        Me.lblL30_FirstName.TabIndex = 1945
        Me.lblL30_FirstName.Visible = False
        '
        'lblL29_Suffix
        '
        Me.lblL29_Suffix.AutoSize = True
        Me.lblL29_Suffix.Location = New System.Drawing.Point(650, 333)
        Me.lblL29_Suffix.Name = "lblL29_Suffix"
        Me.lblL29_Suffix.Size = New System.Drawing.Size(0, 13)
        Me.lblL29_Suffix.TabIndex = 1944
        Me.lblL29_Suffix.Visible = False
        '
        'lblL29_LastName
        '
        Me.lblL29_LastName.AutoSize = True
        Me.lblL29_LastName.Location = New System.Drawing.Point(618, 333)
        Me.lblL29_LastName.Name = "lblL29_LastName"
        Me.lblL29_LastName.Size = New System.Drawing.Size(0, 13)
        Me.lblL29_LastName.TabIndex = 1943
        Me.lblL29_LastName.Visible = False
        '
        'lblL27_FirstName
        '
        Me.lblL27_FirstName.AutoSize = True
        Me.lblL27_FirstName.Location = New System.Drawing.Point(298, 372)
        Me.lblL27_FirstName.Name = "lblL27_FirstName"
        Me.lblL27_FirstName.Size = New System.Drawing.Size(0, 13)
        Me.lblL27_FirstName.TabIndex = 1933
        Me.lblL27_FirstName.Visible = False
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label99.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label99.Location = New System.Drawing.Point(0, 4)
        Me.Label99.Name = "Label99"
        Me.Label99.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label99.Size = New System.Drawing.Size(19, 14)
        Me.Label99.TabIndex = 476
        Me.Label99.Text = "35"
        '
        'chkIs28Nov
        '
        Me.chkIs28Nov.AutoSize = True
        Me.chkIs28Nov.Enabled = False
        Me.chkIs28Nov.Location = New System.Drawing.Point(10, 5)
        Me.chkIs28Nov.Name = "chkIs28Nov"
        Me.chkIs28Nov.Size = New System.Drawing.Size(15, 14)
        Me.chkIs28Nov.TabIndex = 483
        Me.chkIs28Nov.TabStop = False
        Me.chkIs28Nov.UseVisualStyleBackColor = True
        '
        'chkIs28Oct
        '
        Me.chkIs28Oct.AutoSize = True
        Me.chkIs28Oct.Enabled = False
        Me.chkIs28Oct.Location = New System.Drawing.Point(10, 5)
        Me.chkIs28Oct.Name = "chkIs28Oct"
        Me.chkIs28Oct.Size = New System.Drawing.Size(15, 14)
        Me.chkIs28Oct.TabIndex = 483
        Me.chkIs28Oct.TabStop = False
        Me.chkIs28Oct.UseVisualStyleBackColor = True
        '
        'chkIs28Sep
        '
        Me.chkIs28Sep.AutoSize = True
        Me.chkIs28Sep.Enabled = False
        Me.chkIs28Sep.Location = New System.Drawing.Point(10, 5)
        Me.chkIs28Sep.Name = "chkIs28Sep"
        Me.chkIs28Sep.Size = New System.Drawing.Size(15, 14)
        Me.chkIs28Sep.TabIndex = 483
        Me.chkIs28Sep.TabStop = False
        Me.chkIs28Sep.UseVisualStyleBackColor = True
        '
        'lblL29_MI
        '
        Me.lblL29_MI.AutoSize = True
        Me.lblL29_MI.Location = New System.Drawing.Point(591, 333)
        Me.lblL29_MI.Name = "lblL29_MI"
        Me.lblL29_MI.Size = New System.Drawing.Size(0, 13)
        Me.lblL29_MI.TabIndex = 1942
        Me.lblL29_MI.Visible = False
        '
        'lblL29_FirstName
        '
        Me.lblL29_FirstName.AutoSize = True
        Me.lblL29_FirstName.Location = New System.Drawing.Point(559, 333)
        Me.lblL29_FirstName.Name = "lblL29_FirstName"
        Me.lblL29_FirstName.Size = New System.Drawing.Size(0, 13)
        Me.lblL29_FirstName.TabIndex = 1941
        Me.lblL29_FirstName.Visible = False
        '
        'lblL28_Suffix
        '
        Me.lblL28_Suffix.AutoSize = True
        Me.lblL28_Suffix.Location = New System.Drawing.Point(521, 372)
        Me.lblL28_Suffix.Name = "lblL28_Suffix"
        Me.lblL28_Suffix.Size = New System.Drawing.Size(0, 13)
        Me.lblL28_Suffix.TabIndex = 1940
        Me.lblL28_Suffix.Visible = False
        '
        'lblL28_LastName
        '
        Me.lblL28_LastName.AutoSize = True
        Me.lblL28_LastName.Location = New System.Drawing.Point(489, 372)
        Me.lblL28_LastName.Name = "lblL28_LastName"
        Me.lblL28_LastName.Size = New System.Drawing.Size(0, 13)
        Me.lblL28_LastName.TabIndex = 1939
        Me.lblL28_LastName.Visible = False
        '
        'lblL28_MI
        '
        Me.lblL28_MI.AutoSize = True
        Me.lblL28_MI.Location = New System.Drawing.Point(462, 372)
        Me.lblL28_MI.Name = "lblL28_MI"
        Me.lblL28_MI.Size = New System.Drawing.Size(0, 13)
        Me.lblL28_MI.TabIndex = 1938
        Me.lblL28_MI.Visible = False
        '
        'lblL28_FirstName
        '
        Me.lblL28_FirstName.AutoSize = True
        Me.lblL28_FirstName.Location = New System.Drawing.Point(430, 372)
        Me.lblL28_FirstName.Name = "lblL28_FirstName"
        Me.lblL28_FirstName.Size = New System.Drawing.Size(0, 13)
        Me.lblL28_FirstName.TabIndex = 1937
        Me.lblL28_FirstName.Visible = False
        '
        'lblL27_Suffix
        '
        Me.lblL27_Suffix.AutoSize = True
        Me.lblL27_Suffix.Location = New System.Drawing.Point(389, 372)
        Me.lblL27_Suffix.Name = "lblL27_Suffix"
        Me.lblL27_Suffix.Size = New System.Drawing.Size(0, 13)
        Me.lblL27_Suffix.TabIndex = 1936
        Me.lblL27_Suffix.Visible = False
        '
        'lblL27_LastName
        '
        Me.lblL27_LastName.AutoSize = True
        Me.lblL27_LastName.Location = New System.Drawing.Point(357, 372)
        Me.lblL27_LastName.Name = "lblL27_LastName"
        Me.lblL27_LastName.Size = New System.Drawing.Size(0, 13)
        Me.lblL27_LastName.TabIndex = 1935
        Me.lblL27_LastName.Visible = False
        '
        'lblL27_MI
        '
        Me.lblL27_MI.AutoSize = True
        Me.lblL27_MI.Location = New System.Drawing.Point(330, 372)
        Me.lblL27_MI.Name = "lblL27_MI"
        Me.lblL27_MI.Size = New System.Drawing.Size(0, 13)
        Me.lblL27_MI.TabIndex = 1934
        Me.lblL27_MI.Visible = False
        '
        'txtL29_Name
        '
        Me.txtL29_Name.BackColor = System.Drawing.Color.White
        Me.txtL29_Name.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL29_Name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL29_Name.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL29_Name.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL29_Name.Location = New System.Drawing.Point(17, 5)
        Me.txtL29_Name.MaxLength = 47
        Me.txtL29_Name.Name = "txtL29_Name"
        Me.txtL29_Name.ReadOnly = True
        Me.txtL29_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL29_Name.Size = New System.Drawing.Size(164, 13)
        Me.txtL29_Name.TabIndex = 52
        '
        'chkIs28Aug
        '
        Me.chkIs28Aug.AutoSize = True
        Me.chkIs28Aug.Enabled = False
        Me.chkIs28Aug.Location = New System.Drawing.Point(10, 5)
        Me.chkIs28Aug.Name = "chkIs28Aug"
        Me.chkIs28Aug.Size = New System.Drawing.Size(15, 14)
        Me.chkIs28Aug.TabIndex = 483
        Me.chkIs28Aug.TabStop = False
        Me.chkIs28Aug.UseVisualStyleBackColor = True
        '
        'lblL26_Suffix
        '
        Me.lblL26_Suffix.AutoSize = True
        Me.lblL26_Suffix.Location = New System.Drawing.Point(521, 351)
        Me.lblL26_Suffix.Name = "lblL26_Suffix"
        Me.lblL26_Suffix.Size = New System.Drawing.Size(0, 13)
        Me.lblL26_Suffix.TabIndex = 1932
        Me.lblL26_Suffix.Visible = False
        '
        'chkIs27Sep
        '
        Me.chkIs27Sep.AutoSize = True
        Me.chkIs27Sep.Enabled = False
        Me.chkIs27Sep.Location = New System.Drawing.Point(10, 5)
        Me.chkIs27Sep.Name = "chkIs27Sep"
        Me.chkIs27Sep.Size = New System.Drawing.Size(15, 14)
        Me.chkIs27Sep.TabIndex = 483
        Me.chkIs27Sep.TabStop = False
        Me.chkIs27Sep.UseVisualStyleBackColor = True
        '
        'chkIs27Dec
        '
        Me.chkIs27Dec.AutoSize = True
        Me.chkIs27Dec.Enabled = False
        Me.chkIs27Dec.Location = New System.Drawing.Point(10, 5)
        Me.chkIs27Dec.Name = "chkIs27Dec"
        Me.chkIs27Dec.Size = New System.Drawing.Size(15, 14)
        Me.chkIs27Dec.TabIndex = 483
        Me.chkIs27Dec.TabStop = False
        Me.chkIs27Dec.UseVisualStyleBackColor = True
        '
        'chkIs27July
        '
        Me.chkIs27July.AutoSize = True
        Me.chkIs27July.Enabled = False
        Me.chkIs27July.Location = New System.Drawing.Point(10, 5)
        Me.chkIs27July.Name = "chkIs27July"
        Me.chkIs27July.Size = New System.Drawing.Size(15, 14)
        Me.chkIs27July.TabIndex = 483
        Me.chkIs27July.TabStop = False
        Me.chkIs27July.UseVisualStyleBackColor = True
        '
        'chkIs27May
        '
        Me.chkIs27May.AutoSize = True
        Me.chkIs27May.Enabled = False
        Me.chkIs27May.Location = New System.Drawing.Point(10, 5)
        Me.chkIs27May.Name = "chkIs27May"
        Me.chkIs27May.Size = New System.Drawing.Size(15, 14)
        Me.chkIs27May.TabIndex = 483
        Me.chkIs27May.TabStop = False
        Me.chkIs27May.UseVisualStyleBackColor = True
        '
        'txtL33_Name
        '
        Me.txtL33_Name.BackColor = System.Drawing.Color.White
        Me.txtL33_Name.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL33_Name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL33_Name.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL33_Name.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL33_Name.Location = New System.Drawing.Point(17, 5)
        Me.txtL33_Name.MaxLength = 47
        Me.txtL33_Name.Name = "txtL33_Name"
        Me.txtL33_Name.ReadOnly = True
        Me.txtL33_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL33_Name.Size = New System.Drawing.Size(164, 13)
        Me.txtL33_Name.TabIndex = 64
        '
        'lblL26_LastName
        '
        Me.lblL26_LastName.AutoSize = True
        Me.lblL26_LastName.Location = New System.Drawing.Point(489, 351)
        Me.lblL26_LastName.Name = "lblL26_LastName"
        Me.lblL26_LastName.Size = New System.Drawing.Size(0, 13)
        Me.lblL26_LastName.TabIndex = 1931
        Me.lblL26_LastName.Visible = False
        '
        'chkIs27Aug
        '
        Me.chkIs27Aug.AutoSize = True
        Me.chkIs27Aug.Enabled = False
        Me.chkIs27Aug.Location = New System.Drawing.Point(10, 5)
        Me.chkIs27Aug.Name = "chkIs27Aug"
        Me.chkIs27Aug.Size = New System.Drawing.Size(15, 14)
        Me.chkIs27Aug.TabIndex = 483
        Me.chkIs27Aug.TabStop = False
        Me.chkIs27Aug.UseVisualStyleBackColor = True
        '
        'lblL26_MI
        '
        Me.lblL26_MI.AutoSize = True
        Me.lblL26_MI.Location = New System.Drawing.Point(462, 351)
        Me.lblL26_MI.Name = "lblL26_MI"
        Me.lblL26_MI.Size = New System.Drawing.Size(0, 13)
        Me.lblL26_MI.TabIndex = 1930
        Me.lblL26_MI.Visible = False
        '
        'lblL26_FirstName
        '
        Me.lblL26_FirstName.AutoSize = True
        Me.lblL26_FirstName.Location = New System.Drawing.Point(430, 351)
        Me.lblL26_FirstName.Name = "lblL26_FirstName"
        Me.lblL26_FirstName.Size = New System.Drawing.Size(0, 13)
        Me.lblL26_FirstName.TabIndex = 1929
        Me.lblL26_FirstName.Visible = False
        '
        'lblL25_Suffix
        '
        Me.lblL25_Suffix.AutoSize = True
        Me.lblL25_Suffix.Location = New System.Drawing.Point(389, 351)
        Me.lblL25_Suffix.Name = "lblL25_Suffix"
        Me.lblL25_Suffix.Size = New System.Drawing.Size(0, 13)
        Me.lblL25_Suffix.TabIndex = 1928
        Me.lblL25_Suffix.Visible = False
        '
        'lblL25_LastName
        '
        Me.lblL25_LastName.AutoSize = True
        Me.lblL25_LastName.Location = New System.Drawing.Point(357, 351)
        Me.lblL25_LastName.Name = "lblL25_LastName"
        Me.lblL25_LastName.Size = New System.Drawing.Size(0, 13)
        Me.lblL25_LastName.TabIndex = 1927
        Me.lblL25_LastName.Visible = False
        '
        'lblL25_MI
        '
        Me.lblL25_MI.AutoSize = True
        Me.lblL25_MI.Location = New System.Drawing.Point(330, 351)
        Me.lblL25_MI.Name = "lblL25_MI"
        Me.lblL25_MI.Size = New System.Drawing.Size(0, 13)
        Me.lblL25_MI.TabIndex = 1926
        Me.lblL25_MI.Visible = False
        '
        'lblL25_FirstName
        '
        Me.lblL25_FirstName.AutoSize = True
        Me.lblL25_FirstName.Location = New System.Drawing.Point(298, 351)
        Me.lblL25_FirstName.Name = "lblL25_FirstName"
        Me.lblL25_FirstName.Size = New System.Drawing.Size(0, 13)
        Me.lblL25_FirstName.TabIndex = 1925
        Me.lblL25_FirstName.Visible = False
        '
        'lblL24_Suffix
        '
        Me.lblL24_Suffix.AutoSize = True
        Me.lblL24_Suffix.Location = New System.Drawing.Point(520, 333)
        Me.lblL24_Suffix.Name = "lblL24_Suffix"
        Me.lblL24_Suffix.Size = New System.Drawing.Size(0, 13)
        Me.lblL24_Suffix.TabIndex = 1924
        Me.lblL24_Suffix.Visible = False
        '
        'lblL24_LastName
        '
        Me.lblL24_LastName.AutoSize = True
        Me.lblL24_LastName.Location = New System.Drawing.Point(488, 333)
        Me.lblL24_LastName.Name = "lblL24_LastName"
        Me.lblL24_LastName.Size = New System.Drawing.Size(0, 13)
        Me.lblL24_LastName.TabIndex = 1923
        Me.lblL24_LastName.Visible = False
        '
        'lblL24_MI
        '
        Me.lblL24_MI.AutoSize = True
        Me.lblL24_MI.Location = New System.Drawing.Point(461, 333)
        Me.lblL24_MI.Name = "lblL24_MI"
        Me.lblL24_MI.Size = New System.Drawing.Size(0, 13)
        Me.lblL24_MI.TabIndex = 1922
        Me.lblL24_MI.Visible = False
        '
        'lblL24_FirstName
        '
        Me.lblL24_FirstName.AutoSize = True
        Me.lblL24_FirstName.Location = New System.Drawing.Point(429, 333)
        Me.lblL24_FirstName.Name = "lblL24_FirstName"
        Me.lblL24_FirstName.Size = New System.Drawing.Size(0, 13)
        Me.lblL24_FirstName.TabIndex = 1921
        Me.lblL24_FirstName.Visible = False
        '
        'lblL23_Suffix
        '
        Me.lblL23_Suffix.AutoSize = True
        Me.lblL23_Suffix.Location = New System.Drawing.Point(389, 333)
        Me.lblL23_Suffix.Name = "lblL23_Suffix"
        Me.lblL23_Suffix.Size = New System.Drawing.Size(0, 13)
        Me.lblL23_Suffix.TabIndex = 1920
        Me.lblL23_Suffix.Visible = False
        '
        'lblL23_LastName
        '
        Me.lblL23_LastName.AutoSize = True
        Me.lblL23_LastName.Location = New System.Drawing.Point(357, 333)
        Me.lblL23_LastName.Name = "lblL23_LastName"
        Me.lblL23_LastName.Size = New System.Drawing.Size(0, 13)
        Me.lblL23_LastName.TabIndex = 1919
        Me.lblL23_LastName.Visible = False
        '
        'lblL23_MI
        '
        Me.lblL23_MI.AutoSize = True
        Me.lblL23_MI.Location = New System.Drawing.Point(330, 333)
        Me.lblL23_MI.Name = "lblL23_MI"
        Me.lblL23_MI.Size = New System.Drawing.Size(0, 13)
        Me.lblL23_MI.TabIndex = 1918
        Me.lblL23_MI.Visible = False
        '
        'lblL23_FirstName
        '
        Me.lblL23_FirstName.AutoSize = True
        Me.lblL23_FirstName.Location = New System.Drawing.Point(298, 333)
        Me.lblL23_FirstName.Name = "lblL23_FirstName"
        Me.lblL23_FirstName.Size = New System.Drawing.Size(0, 13)
        Me.lblL23_FirstName.TabIndex = 1917
        Me.lblL23_FirstName.Visible = False
        '
        'lblL22_Suffix
        '
        Me.lblL22_Suffix.AutoSize = True
        Me.lblL22_Suffix.Location = New System.Drawing.Point(249, 372)
        Me.lblL22_Suffix.Name = "lblL22_Suffix"
        Me.lblL22_Suffix.Size = New System.Drawing.Size(0, 13)
        Me.lblL22_Suffix.TabIndex = 1916
        Me.lblL22_Suffix.Visible = False
        '
        'lblL22_LastName
        '
        Me.lblL22_LastName.AutoSize = True
        Me.lblL22_LastName.Location = New System.Drawing.Point(217, 372)
        Me.lblL22_LastName.Name = "lblL22_LastName"
        Me.lblL22_LastName.Size = New System.Drawing.Size(0, 13)
        Me.lblL22_LastName.TabIndex = 1915
        Me.lblL22_LastName.Visible = False
        '
        'lblL22_MI
        '
        Me.lblL22_MI.AutoSize = True
        Me.lblL22_MI.Location = New System.Drawing.Point(190, 372)
        Me.lblL22_MI.Name = "lblL22_MI"
        Me.lblL22_MI.Size = New System.Drawing.Size(0, 13)
        Me.lblL22_MI.TabIndex = 1914
        Me.lblL22_MI.Visible = False
        '
        'lblL22_FirstName
        '
        Me.lblL22_FirstName.AutoSize = True
        Me.lblL22_FirstName.Location = New System.Drawing.Point(158, 372)
        Me.lblL22_FirstName.Name = "lblL22_FirstName"
        Me.lblL22_FirstName.Size = New System.Drawing.Size(0, 13)
        Me.lblL22_FirstName.TabIndex = 1913
        Me.lblL22_FirstName.Visible = False
        '
        'lblL21_Suffix
        '
        Me.lblL21_Suffix.AutoSize = True
        Me.lblL21_Suffix.Location = New System.Drawing.Point(117, 372)
        Me.lblL21_Suffix.Name = "lblL21_Suffix"
        Me.lblL21_Suffix.Size = New System.Drawing.Size(0, 13)
        Me.lblL21_Suffix.TabIndex = 1912
        Me.lblL21_Suffix.Visible = False
        '
        'lblL21_LastName
        '
        Me.lblL21_LastName.AutoSize = True
        Me.lblL21_LastName.Location = New System.Drawing.Point(85, 372)
        Me.lblL21_LastName.Name = "lblL21_LastName"
        Me.lblL21_LastName.Size = New System.Drawing.Size(0, 13)
        Me.lblL21_LastName.TabIndex = 1911
        Me.lblL21_LastName.Visible = False
        '
        'lblL21_MI
        '
        Me.lblL21_MI.AutoSize = True
        Me.lblL21_MI.Location = New System.Drawing.Point(58, 372)
        Me.lblL21_MI.Name = "lblL21_MI"
        Me.lblL21_MI.Size = New System.Drawing.Size(0, 13)
        Me.lblL21_MI.TabIndex = 1910
        Me.lblL21_MI.Visible = False
        '
        'lblL21_FirstName
        '
        Me.lblL21_FirstName.AutoSize = True
        Me.lblL21_FirstName.Location = New System.Drawing.Point(26, 372)
        Me.lblL21_FirstName.Name = "lblL21_FirstName"
        Me.lblL21_FirstName.Size = New System.Drawing.Size(0, 13)
        Me.lblL21_FirstName.TabIndex = 1909
        Me.lblL21_FirstName.Visible = False
        '
        'lblL20_Suffix
        '
        Me.lblL20_Suffix.AutoSize = True
        Me.lblL20_Suffix.Location = New System.Drawing.Point(249, 351)
        Me.lblL20_Suffix.Name = "lblL20_Suffix"
        Me.lblL20_Suffix.Size = New System.Drawing.Size(0, 13)
        Me.lblL20_Suffix.TabIndex = 1908
        Me.lblL20_Suffix.Visible = False
        '
        'lblL20_LastName
        '
        Me.lblL20_LastName.AutoSize = True
        Me.lblL20_LastName.Location = New System.Drawing.Point(217, 351)
        Me.lblL20_LastName.Name = "lblL20_LastName"
        Me.lblL20_LastName.Size = New System.Drawing.Size(0, 13)
        Me.lblL20_LastName.TabIndex = 1907
        Me.lblL20_LastName.Visible = False
        '
        'lblL20_MI
        '
        Me.lblL20_MI.AutoSize = True
        Me.lblL20_MI.Location = New System.Drawing.Point(190, 351)
        Me.lblL20_MI.Name = "lblL20_MI"
        Me.lblL20_MI.Size = New System.Drawing.Size(0, 13)
        Me.lblL20_MI.TabIndex = 1906
        Me.lblL20_MI.Visible = False
        '
        'lblL20_FirstName
        '
        Me.lblL20_FirstName.AutoSize = True
        Me.lblL20_FirstName.Location = New System.Drawing.Point(158, 351)
        Me.lblL20_FirstName.Name = "lblL20_FirstName"
        Me.lblL20_FirstName.Size = New System.Drawing.Size(0, 13)
        Me.lblL20_FirstName.TabIndex = 1905
        Me.lblL20_FirstName.Visible = False
        '
        'lblL19_Suffix
        '
        Me.lblL19_Suffix.AutoSize = True
        Me.lblL19_Suffix.Location = New System.Drawing.Point(117, 351)
        Me.lblL19_Suffix.Name = "lblL19_Suffix"
        Me.lblL19_Suffix.Size = New System.Drawing.Size(0, 13)
        Me.lblL19_Suffix.TabIndex = 1904
        Me.lblL19_Suffix.Visible = False
        '
        'lblL19_LastName
        '
        Me.lblL19_LastName.AutoSize = True
        Me.lblL19_LastName.Location = New System.Drawing.Point(85, 351)
        Me.lblL19_LastName.Name = "lblL19_LastName"
        Me.lblL19_LastName.Size = New System.Drawing.Size(0, 13)
        Me.lblL19_LastName.TabIndex = 1903
        Me.lblL19_LastName.Visible = False
        '
        'lblL19_MI
        '
        Me.lblL19_MI.AutoSize = True
        Me.lblL19_MI.Location = New System.Drawing.Point(58, 351)
        Me.lblL19_MI.Name = "lblL19_MI"
        Me.lblL19_MI.Size = New System.Drawing.Size(0, 13)
        Me.lblL19_MI.TabIndex = 1902
        Me.lblL19_MI.Visible = False
        '
        'lblL19_FirstName
        '
        Me.lblL19_FirstName.AutoSize = True
        Me.lblL19_FirstName.Location = New System.Drawing.Point(26, 351)
        Me.lblL19_FirstName.Name = "lblL19_FirstName"
        Me.lblL19_FirstName.Size = New System.Drawing.Size(0, 13)
        Me.lblL19_FirstName.TabIndex = 1901
        Me.lblL19_FirstName.Visible = False
        '
        'lblL18_Suffix
        '
        Me.lblL18_Suffix.AutoSize = True
        Me.lblL18_Suffix.Location = New System.Drawing.Point(249, 333)
        Me.lblL18_Suffix.Name = "lblL18_Suffix"
        Me.lblL18_Suffix.Size = New System.Drawing.Size(0, 13)
        Me.lblL18_Suffix.TabIndex = 1900
        Me.lblL18_Suffix.Visible = False
        '
        'lblL18_LastName
        '
        Me.lblL18_LastName.AutoSize = True
        Me.lblL18_LastName.Location = New System.Drawing.Point(217, 333)
        Me.lblL18_LastName.Name = "lblL18_LastName"
        Me.lblL18_LastName.Size = New System.Drawing.Size(0, 13)
        Me.lblL18_LastName.TabIndex = 1899
        Me.lblL18_LastName.Visible = False
        '
        'lblL18_MI
        '
        Me.lblL18_MI.AutoSize = True
        Me.lblL18_MI.Location = New System.Drawing.Point(190, 333)
        Me.lblL18_MI.Name = "lblL18_MI"
        Me.lblL18_MI.Size = New System.Drawing.Size(0, 13)
        Me.lblL18_MI.TabIndex = 1898
        Me.lblL18_MI.Visible = False
        '
        'lblL18_FirstName
        '
        Me.lblL18_FirstName.AutoSize = True
        Me.lblL18_FirstName.Location = New System.Drawing.Point(158, 333)
        Me.lblL18_FirstName.Name = "lblL18_FirstName"
        Me.lblL18_FirstName.Size = New System.Drawing.Size(0, 13)
        Me.lblL18_FirstName.TabIndex = 1897
        Me.lblL18_FirstName.Visible = False
        '
        'lblL17_Suffix
        '
        Me.lblL17_Suffix.AutoSize = True
        Me.lblL17_Suffix.Location = New System.Drawing.Point(117, 333)
        Me.lblL17_Suffix.Name = "lblL17_Suffix"
        Me.lblL17_Suffix.Size = New System.Drawing.Size(0, 13)
        Me.lblL17_Suffix.TabIndex = 1896
        Me.lblL17_Suffix.Visible = False
        '
        'lblL17_LastName
        '
        Me.lblL17_LastName.AutoSize = True
        Me.lblL17_LastName.Location = New System.Drawing.Point(85, 333)
        Me.lblL17_LastName.Name = "lblL17_LastName"
        Me.lblL17_LastName.Size = New System.Drawing.Size(0, 13)
        Me.lblL17_LastName.TabIndex = 1895
        Me.lblL17_LastName.Visible = False
        '
        'lblL17_MI
        '
        Me.lblL17_MI.AutoSize = True
        Me.lblL17_MI.Location = New System.Drawing.Point(58, 333)
        Me.lblL17_MI.Name = "lblL17_MI"
        Me.lblL17_MI.Size = New System.Drawing.Size(0, 13)
        Me.lblL17_MI.TabIndex = 1894
        Me.lblL17_MI.Visible = False
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(432, 333)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(0, 13)
        Me.Label100.TabIndex = 1893
        Me.Label100.Visible = False
        '
        'lblL17_FirstName
        '
        Me.lblL17_FirstName.AutoSize = True
        Me.lblL17_FirstName.Location = New System.Drawing.Point(26, 333)
        Me.lblL17_FirstName.Name = "lblL17_FirstName"
        Me.lblL17_FirstName.Size = New System.Drawing.Size(0, 13)
        Me.lblL17_FirstName.TabIndex = 1892
        Me.lblL17_FirstName.Visible = False
        '
        'Panel190
        '
        Me.Panel190.BackColor = System.Drawing.Color.Transparent
        Me.Panel190.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel190.Controls.Add(Me.chkIs22Nov)
        Me.Panel190.Location = New System.Drawing.Point(687, 284)
        Me.Panel190.Name = "Panel190"
        Me.Panel190.Size = New System.Drawing.Size(34, 32)
        Me.Panel190.TabIndex = 100
        Me.Panel190.TabStop = True
        '
        'chkIs22Nov
        '
        Me.chkIs22Nov.AutoSize = True
        Me.chkIs22Nov.Enabled = False
        Me.chkIs22Nov.Location = New System.Drawing.Point(10, 9)
        Me.chkIs22Nov.Name = "chkIs22Nov"
        Me.chkIs22Nov.Size = New System.Drawing.Size(15, 14)
        Me.chkIs22Nov.TabIndex = 483
        Me.chkIs22Nov.TabStop = False
        Me.chkIs22Nov.UseVisualStyleBackColor = True
        '
        'Panel191
        '
        Me.Panel191.BackColor = System.Drawing.Color.Transparent
        Me.Panel191.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel191.Controls.Add(Me.chkIs22Oct)
        Me.Panel191.Location = New System.Drawing.Point(654, 284)
        Me.Panel191.Name = "Panel191"
        Me.Panel191.Size = New System.Drawing.Size(34, 32)
        Me.Panel191.TabIndex = 99
        Me.Panel191.TabStop = True
        '
        'chkIs22Oct
        '
        Me.chkIs22Oct.AutoSize = True
        Me.chkIs22Oct.Enabled = False
        Me.chkIs22Oct.Location = New System.Drawing.Point(10, 9)
        Me.chkIs22Oct.Name = "chkIs22Oct"
        Me.chkIs22Oct.Size = New System.Drawing.Size(15, 14)
        Me.chkIs22Oct.TabIndex = 483
        Me.chkIs22Oct.TabStop = False
        Me.chkIs22Oct.UseVisualStyleBackColor = True
        '
        'Panel192
        '
        Me.Panel192.BackColor = System.Drawing.Color.Transparent
        Me.Panel192.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel192.Controls.Add(Me.chkIs22Sep)
        Me.Panel192.Location = New System.Drawing.Point(622, 284)
        Me.Panel192.Name = "Panel192"
        Me.Panel192.Size = New System.Drawing.Size(34, 32)
        Me.Panel192.TabIndex = 98
        Me.Panel192.TabStop = True
        '
        'chkIs22Sep
        '
        Me.chkIs22Sep.AutoSize = True
        Me.chkIs22Sep.Enabled = False
        Me.chkIs22Sep.Location = New System.Drawing.Point(10, 9)
        Me.chkIs22Sep.Name = "chkIs22Sep"
        Me.chkIs22Sep.Size = New System.Drawing.Size(15, 14)
        Me.chkIs22Sep.TabIndex = 483
        Me.chkIs22Sep.TabStop = False
        Me.chkIs22Sep.UseVisualStyleBackColor = True
        '
        'Panel193
        '
        Me.Panel193.BackColor = System.Drawing.Color.Transparent
        Me.Panel193.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel193.Controls.Add(Me.chkIs22Aug)
        Me.Panel193.Location = New System.Drawing.Point(590, 284)
        Me.Panel193.Name = "Panel193"
        Me.Panel193.Size = New System.Drawing.Size(34, 32)
        Me.Panel193.TabIndex = 97
        Me.Panel193.TabStop = True
        '
        'chkIs22Aug
        '
        Me.chkIs22Aug.AutoSize = True
        Me.chkIs22Aug.Enabled = False
        Me.chkIs22Aug.Location = New System.Drawing.Point(10, 9)
        Me.chkIs22Aug.Name = "chkIs22Aug"
        Me.chkIs22Aug.Size = New System.Drawing.Size(15, 14)
        Me.chkIs22Aug.TabIndex = 483
        Me.chkIs22Aug.TabStop = False
        Me.chkIs22Aug.UseVisualStyleBackColor = True
        '
        'Panel194
        '
        Me.Panel194.BackColor = System.Drawing.Color.Transparent
        Me.Panel194.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel194.Controls.Add(Me.chkIs22Dec)
        Me.Panel194.Location = New System.Drawing.Point(719, 284)
        Me.Panel194.Name = "Panel194"
        Me.Panel194.Size = New System.Drawing.Size(34, 32)
        Me.Panel194.TabIndex = 101
        Me.Panel194.TabStop = True
        '
        'chkIs22Dec
        '
        Me.chkIs22Dec.AutoSize = True
        Me.chkIs22Dec.Enabled = False
        Me.chkIs22Dec.Location = New System.Drawing.Point(10, 9)
        Me.chkIs22Dec.Name = "chkIs22Dec"
        Me.chkIs22Dec.Size = New System.Drawing.Size(15, 14)
        Me.chkIs22Dec.TabIndex = 483
        Me.chkIs22Dec.TabStop = False
        Me.chkIs22Dec.UseVisualStyleBackColor = True
        '
        'Panel195
        '
        Me.Panel195.BackColor = System.Drawing.Color.Transparent
        Me.Panel195.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel195.Controls.Add(Me.chkIs22July)
        Me.Panel195.Location = New System.Drawing.Point(557, 284)
        Me.Panel195.Name = "Panel195"
        Me.Panel195.Size = New System.Drawing.Size(34, 32)
        Me.Panel195.TabIndex = 96
        Me.Panel195.TabStop = True
        '
        'chkIs22July
        '
        Me.chkIs22July.AutoSize = True
        Me.chkIs22July.Enabled = False
        Me.chkIs22July.Location = New System.Drawing.Point(10, 9)
        Me.chkIs22July.Name = "chkIs22July"
        Me.chkIs22July.Size = New System.Drawing.Size(15, 14)
        Me.chkIs22July.TabIndex = 483
        Me.chkIs22July.TabStop = False
        Me.chkIs22July.UseVisualStyleBackColor = True
        '
        'Panel196
        '
        Me.Panel196.BackColor = System.Drawing.Color.Transparent
        Me.Panel196.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel196.Controls.Add(Me.chkIs22May)
        Me.Panel196.Location = New System.Drawing.Point(493, 284)
        Me.Panel196.Name = "Panel196"
        Me.Panel196.Size = New System.Drawing.Size(34, 32)
        Me.Panel196.TabIndex = 94
        Me.Panel196.TabStop = True
        '
        'chkIs22May
        '
        Me.chkIs22May.AutoSize = True
        Me.chkIs22May.Enabled = False
        Me.chkIs22May.Location = New System.Drawing.Point(10, 9)
        Me.chkIs22May.Name = "chkIs22May"
        Me.chkIs22May.Size = New System.Drawing.Size(15, 14)
        Me.chkIs22May.TabIndex = 483
        Me.chkIs22May.TabStop = False
        Me.chkIs22May.UseVisualStyleBackColor = True
        '
        'Panel197
        '
        Me.Panel197.BackColor = System.Drawing.Color.Transparent
        Me.Panel197.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel197.Controls.Add(Me.chkIs22April)
        Me.Panel197.Location = New System.Drawing.Point(460, 284)
        Me.Panel197.Name = "Panel197"
        Me.Panel197.Size = New System.Drawing.Size(34, 32)
        Me.Panel197.TabIndex = 93
        Me.Panel197.TabStop = True
        '
        'chkIs22April
        '
        Me.chkIs22April.AutoSize = True
        Me.chkIs22April.Enabled = False
        Me.chkIs22April.Location = New System.Drawing.Point(9, 9)
        Me.chkIs22April.Name = "chkIs22April"
        Me.chkIs22April.Size = New System.Drawing.Size(15, 14)
        Me.chkIs22April.TabIndex = 483
        Me.chkIs22April.TabStop = False
        Me.chkIs22April.UseVisualStyleBackColor = True
        '
        'Panel198
        '
        Me.Panel198.BackColor = System.Drawing.Color.Transparent
        Me.Panel198.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel198.Controls.Add(Me.chkIs22Mar)
        Me.Panel198.Location = New System.Drawing.Point(428, 284)
        Me.Panel198.Name = "Panel198"
        Me.Panel198.Size = New System.Drawing.Size(34, 32)
        Me.Panel198.TabIndex = 92
        Me.Panel198.TabStop = True
        '
        'chkIs22Mar
        '
        Me.chkIs22Mar.AutoSize = True
        Me.chkIs22Mar.Enabled = False
        Me.chkIs22Mar.Location = New System.Drawing.Point(10, 9)
        Me.chkIs22Mar.Name = "chkIs22Mar"
        Me.chkIs22Mar.Size = New System.Drawing.Size(15, 14)
        Me.chkIs22Mar.TabIndex = 483
        Me.chkIs22Mar.TabStop = False
        Me.chkIs22Mar.UseVisualStyleBackColor = True
        '
        'Panel199
        '
        Me.Panel199.BackColor = System.Drawing.Color.Transparent
        Me.Panel199.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel199.Controls.Add(Me.chkIs22Feb)
        Me.Panel199.Location = New System.Drawing.Point(395, 284)
        Me.Panel199.Name = "Panel199"
        Me.Panel199.Size = New System.Drawing.Size(34, 32)
        Me.Panel199.TabIndex = 91
        Me.Panel199.TabStop = True
        '
        'chkIs22Feb
        '
        Me.chkIs22Feb.AutoSize = True
        Me.chkIs22Feb.Enabled = False
        Me.chkIs22Feb.Location = New System.Drawing.Point(10, 9)
        Me.chkIs22Feb.Name = "chkIs22Feb"
        Me.chkIs22Feb.Size = New System.Drawing.Size(15, 14)
        Me.chkIs22Feb.TabIndex = 483
        Me.chkIs22Feb.TabStop = False
        Me.chkIs22Feb.UseVisualStyleBackColor = True
        '
        'Panel200
        '
        Me.Panel200.BackColor = System.Drawing.Color.Transparent
        Me.Panel200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel200.Controls.Add(Me.chkIs22June)
        Me.Panel200.Location = New System.Drawing.Point(525, 284)
        Me.Panel200.Name = "Panel200"
        Me.Panel200.Size = New System.Drawing.Size(34, 32)
        Me.Panel200.TabIndex = 95
        Me.Panel200.TabStop = True
        '
        'chkIs22June
        '
        Me.chkIs22June.AutoSize = True
        Me.chkIs22June.Enabled = False
        Me.chkIs22June.Location = New System.Drawing.Point(10, 9)
        Me.chkIs22June.Name = "chkIs22June"
        Me.chkIs22June.Size = New System.Drawing.Size(15, 14)
        Me.chkIs22June.TabIndex = 483
        Me.chkIs22June.TabStop = False
        Me.chkIs22June.UseVisualStyleBackColor = True
        '
        'Panel201
        '
        Me.Panel201.BackColor = System.Drawing.Color.Transparent
        Me.Panel201.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel201.Controls.Add(Me.chkIs22Jan)
        Me.Panel201.Location = New System.Drawing.Point(363, 284)
        Me.Panel201.Name = "Panel201"
        Me.Panel201.Size = New System.Drawing.Size(34, 32)
        Me.Panel201.TabIndex = 90
        Me.Panel201.TabStop = True
        '
        'chkIs22Jan
        '
        Me.chkIs22Jan.AutoSize = True
        Me.chkIs22Jan.Enabled = False
        Me.chkIs22Jan.Location = New System.Drawing.Point(10, 9)
        Me.chkIs22Jan.Name = "chkIs22Jan"
        Me.chkIs22Jan.Size = New System.Drawing.Size(15, 14)
        Me.chkIs22Jan.TabIndex = 483
        Me.chkIs22Jan.TabStop = False
        Me.chkIs22Jan.UseVisualStyleBackColor = True
        '
        'Panel202
        '
        Me.Panel202.BackColor = System.Drawing.Color.Transparent
        Me.Panel202.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel202.Controls.Add(Me.chkIs22AllMonths)
        Me.Panel202.Location = New System.Drawing.Point(320, 284)
        Me.Panel202.Name = "Panel202"
        Me.Panel202.Size = New System.Drawing.Size(45, 32)
        Me.Panel202.TabIndex = 89
        Me.Panel202.TabStop = True
        '
        'chkIs22AllMonths
        '
        Me.chkIs22AllMonths.AutoSize = True
        Me.chkIs22AllMonths.Enabled = False
        Me.chkIs22AllMonths.Location = New System.Drawing.Point(16, 9)
        Me.chkIs22AllMonths.Name = "chkIs22AllMonths"
        Me.chkIs22AllMonths.Size = New System.Drawing.Size(15, 14)
        Me.chkIs22AllMonths.TabIndex = 482
        Me.chkIs22AllMonths.TabStop = False
        Me.chkIs22AllMonths.UseVisualStyleBackColor = True
        '
        'Panel312
        '
        Me.Panel312.BackColor = System.Drawing.Color.Transparent
        Me.Panel312.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel312.Controls.Add(Me.txtL33_Name)
        Me.Panel312.Controls.Add(Me.Label95)
        Me.Panel312.Location = New System.Drawing.Point(5, 337)
        Me.Panel312.Name = "Panel312"
        Me.Panel312.Size = New System.Drawing.Size(185, 26)
        Me.Panel312.TabIndex = 262
        Me.Panel312.TabStop = True
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.BackColor = System.Drawing.Color.Transparent
        Me.Label95.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label95.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label95.Location = New System.Drawing.Point(0, 4)
        Me.Label95.Name = "Label95"
        Me.Label95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label95.Size = New System.Drawing.Size(19, 14)
        Me.Label95.TabIndex = 476
        Me.Label95.Text = "39"
        '
        'Panel328
        '
        Me.Panel328.BackColor = System.Drawing.Color.Transparent
        Me.Panel328.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel328.Controls.Add(Me.txtL32_Name)
        Me.Panel328.Controls.Add(Me.Label96)
        Me.Panel328.Location = New System.Drawing.Point(5, 312)
        Me.Panel328.Name = "Panel328"
        Me.Panel328.Size = New System.Drawing.Size(185, 26)
        Me.Panel328.TabIndex = 246
        Me.Panel328.TabStop = True
        '
        'txtL32_Name
        '
        Me.txtL32_Name.BackColor = System.Drawing.Color.White
        Me.txtL32_Name.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL32_Name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL32_Name.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL32_Name.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL32_Name.Location = New System.Drawing.Point(17, 5)
        Me.txtL32_Name.MaxLength = 47
        Me.txtL32_Name.Name = "txtL32_Name"
        Me.txtL32_Name.ReadOnly = True
        Me.txtL32_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL32_Name.Size = New System.Drawing.Size(164, 13)
        Me.txtL32_Name.TabIndex = 61
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.BackColor = System.Drawing.Color.Transparent
        Me.Label96.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label96.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label96.Location = New System.Drawing.Point(0, 4)
        Me.Label96.Name = "Label96"
        Me.Label96.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label96.Size = New System.Drawing.Size(19, 14)
        Me.Label96.TabIndex = 476
        Me.Label96.Text = "38"
        '
        'chkIs31July
        '
        Me.chkIs31July.AutoSize = True
        Me.chkIs31July.Enabled = False
        Me.chkIs31July.Location = New System.Drawing.Point(10, 5)
        Me.chkIs31July.Name = "chkIs31July"
        Me.chkIs31July.Size = New System.Drawing.Size(15, 14)
        Me.chkIs31July.TabIndex = 483
        Me.chkIs31July.TabStop = False
        Me.chkIs31July.UseVisualStyleBackColor = True
        '
        'Panel329
        '
        Me.Panel329.BackColor = System.Drawing.Color.Transparent
        Me.Panel329.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel329.Controls.Add(Me.chkIs31Nov)
        Me.Panel329.Location = New System.Drawing.Point(685, 287)
        Me.Panel329.Name = "Panel329"
        Me.Panel329.Size = New System.Drawing.Size(33, 26)
        Me.Panel329.TabIndex = 244
        Me.Panel329.TabStop = True
        '
        'chkIs31Nov
        '
        Me.chkIs31Nov.AutoSize = True
        Me.chkIs31Nov.Enabled = False
        Me.chkIs31Nov.Location = New System.Drawing.Point(10, 5)
        Me.chkIs31Nov.Name = "chkIs31Nov"
        Me.chkIs31Nov.Size = New System.Drawing.Size(15, 14)
        Me.chkIs31Nov.TabIndex = 483
        Me.chkIs31Nov.TabStop = False
        Me.chkIs31Nov.UseVisualStyleBackColor = True
        '
        'chkIs31Dec
        '
        Me.chkIs31Dec.AutoSize = True
        Me.chkIs31Dec.Enabled = False
        Me.chkIs31Dec.Location = New System.Drawing.Point(10, 5)
        Me.chkIs31Dec.Name = "chkIs31Dec"
        Me.chkIs31Dec.Size = New System.Drawing.Size(15, 14)
        Me.chkIs31Dec.TabIndex = 483
        Me.chkIs31Dec.TabStop = False
        Me.chkIs31Dec.UseVisualStyleBackColor = True
        '
        'Panel330
        '
        Me.Panel330.BackColor = System.Drawing.Color.Transparent
        Me.Panel330.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel330.Controls.Add(Me.chkIs31Oct)
        Me.Panel330.Location = New System.Drawing.Point(654, 287)
        Me.Panel330.Name = "Panel330"
        Me.Panel330.Size = New System.Drawing.Size(33, 26)
        Me.Panel330.TabIndex = 243
        Me.Panel330.TabStop = True
        '
        'chkIs31Oct
        '
        Me.chkIs31Oct.AutoSize = True
        Me.chkIs31Oct.Enabled = False
        Me.chkIs31Oct.Location = New System.Drawing.Point(10, 5)
        Me.chkIs31Oct.Name = "chkIs31Oct"
        Me.chkIs31Oct.Size = New System.Drawing.Size(15, 14)
        Me.chkIs31Oct.TabIndex = 483
        Me.chkIs31Oct.TabStop = False
        Me.chkIs31Oct.UseVisualStyleBackColor = True
        '
        'chkIs31Aug
        '
        Me.chkIs31Aug.AutoSize = True
        Me.chkIs31Aug.Enabled = False
        Me.chkIs31Aug.Location = New System.Drawing.Point(10, 5)
        Me.chkIs31Aug.Name = "chkIs31Aug"
        Me.chkIs31Aug.Size = New System.Drawing.Size(15, 14)
        Me.chkIs31Aug.TabIndex = 483
        Me.chkIs31Aug.TabStop = False
        Me.chkIs31Aug.UseVisualStyleBackColor = True
        '
        'Panel331
        '
        Me.Panel331.BackColor = System.Drawing.Color.Transparent
        Me.Panel331.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel331.Controls.Add(Me.chkIs31Sep)
        Me.Panel331.Location = New System.Drawing.Point(622, 287)
        Me.Panel331.Name = "Panel331"
        Me.Panel331.Size = New System.Drawing.Size(33, 26)
        Me.Panel331.TabIndex = 242
        Me.Panel331.TabStop = True
        '
        'chkIs31Sep
        '
        Me.chkIs31Sep.AutoSize = True
        Me.chkIs31Sep.Enabled = False
        Me.chkIs31Sep.Location = New System.Drawing.Point(10, 5)
        Me.chkIs31Sep.Name = "chkIs31Sep"
        Me.chkIs31Sep.Size = New System.Drawing.Size(15, 14)
        Me.chkIs31Sep.TabIndex = 483
        Me.chkIs31Sep.TabStop = False
        Me.chkIs31Sep.UseVisualStyleBackColor = True
        '
        'chkIs31May
        '
        Me.chkIs31May.AutoSize = True
        Me.chkIs31May.Enabled = False
        Me.chkIs31May.Location = New System.Drawing.Point(10, 5)
        Me.chkIs31May.Name = "chkIs31May"
        Me.chkIs31May.Size = New System.Drawing.Size(15, 14)
        Me.chkIs31May.TabIndex = 483
        Me.chkIs31May.TabStop = False
        Me.chkIs31May.UseVisualStyleBackColor = True
        '
        'Panel332
        '
        Me.Panel332.BackColor = System.Drawing.Color.Transparent
        Me.Panel332.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel332.Controls.Add(Me.chkIs31Aug)
        Me.Panel332.Location = New System.Drawing.Point(591, 287)
        Me.Panel332.Name = "Panel332"
        Me.Panel332.Size = New System.Drawing.Size(33, 26)
        Me.Panel332.TabIndex = 241
        Me.Panel332.TabStop = True
        '
        'Panel333
        '
        Me.Panel333.BackColor = System.Drawing.Color.Transparent
        Me.Panel333.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel333.Controls.Add(Me.chkIs31Dec)
        Me.Panel333.Location = New System.Drawing.Point(716, 287)
        Me.Panel333.Name = "Panel333"
        Me.Panel333.Size = New System.Drawing.Size(33, 26)
        Me.Panel333.TabIndex = 245
        Me.Panel333.TabStop = True
        '
        'Panel334
        '
        Me.Panel334.BackColor = System.Drawing.Color.Transparent
        Me.Panel334.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel334.Controls.Add(Me.chkIs31July)
        Me.Panel334.Location = New System.Drawing.Point(560, 287)
        Me.Panel334.Name = "Panel334"
        Me.Panel334.Size = New System.Drawing.Size(33, 26)
        Me.Panel334.TabIndex = 240
        Me.Panel334.TabStop = True
        '
        'Panel335
        '
        Me.Panel335.BackColor = System.Drawing.Color.Transparent
        Me.Panel335.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel335.Controls.Add(Me.chkIs31May)
        Me.Panel335.Location = New System.Drawing.Point(498, 287)
        Me.Panel335.Name = "Panel335"
        Me.Panel335.Size = New System.Drawing.Size(33, 26)
        Me.Panel335.TabIndex = 238
        Me.Panel335.TabStop = True
        '
        'Panel336
        '
        Me.Panel336.BackColor = System.Drawing.Color.Transparent
        Me.Panel336.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel336.Controls.Add(Me.chkIs31April)
        Me.Panel336.Location = New System.Drawing.Point(466, 287)
        Me.Panel336.Name = "Panel336"
        Me.Panel336.Size = New System.Drawing.Size(33, 26)
        Me.Panel336.TabIndex = 237
        Me.Panel336.TabStop = True
        '
        'chkIs31April
        '
        Me.chkIs31April.AutoSize = True
        Me.chkIs31April.Enabled = False
        Me.chkIs31April.Location = New System.Drawing.Point(10, 5)
        Me.chkIs31April.Name = "chkIs31April"
        Me.chkIs31April.Size = New System.Drawing.Size(15, 14)
        Me.chkIs31April.TabIndex = 483
        Me.chkIs31April.TabStop = False
        Me.chkIs31April.UseVisualStyleBackColor = True
        '
        'Panel337
        '
        Me.Panel337.BackColor = System.Drawing.Color.Transparent
        Me.Panel337.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel337.Controls.Add(Me.chkIs31Mar)
        Me.Panel337.Location = New System.Drawing.Point(435, 287)
        Me.Panel337.Name = "Panel337"
        Me.Panel337.Size = New System.Drawing.Size(33, 26)
        Me.Panel337.TabIndex = 236
        Me.Panel337.TabStop = True
        '
        'chkIs31Mar
        '
        Me.chkIs31Mar.AutoSize = True
        Me.chkIs31Mar.Enabled = False
        Me.chkIs31Mar.Location = New System.Drawing.Point(10, 5)
        Me.chkIs31Mar.Name = "chkIs31Mar"
        Me.chkIs31Mar.Size = New System.Drawing.Size(15, 14)
        Me.chkIs31Mar.TabIndex = 483
        Me.chkIs31Mar.TabStop = False
        Me.chkIs31Mar.UseVisualStyleBackColor = True
        '
        'txtL31_Name
        '
        Me.txtL31_Name.BackColor = System.Drawing.Color.White
        Me.txtL31_Name.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL31_Name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL31_Name.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL31_Name.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL31_Name.Location = New System.Drawing.Point(17, 5)
        Me.txtL31_Name.MaxLength = 47
        Me.txtL31_Name.Name = "txtL31_Name"
        Me.txtL31_Name.ReadOnly = True
        Me.txtL31_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL31_Name.Size = New System.Drawing.Size(164, 13)
        Me.txtL31_Name.TabIndex = 58
        '
        'Panel338
        '
        Me.Panel338.BackColor = System.Drawing.Color.Transparent
        Me.Panel338.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel338.Controls.Add(Me.chkIs31Feb)
        Me.Panel338.Location = New System.Drawing.Point(403, 287)
        Me.Panel338.Name = "Panel338"
        Me.Panel338.Size = New System.Drawing.Size(33, 26)
        Me.Panel338.TabIndex = 235
        Me.Panel338.TabStop = True
        '
        'chkIs31Feb
        '
        Me.chkIs31Feb.AutoSize = True
        Me.chkIs31Feb.Enabled = False
        Me.chkIs31Feb.Location = New System.Drawing.Point(10, 5)
        Me.chkIs31Feb.Name = "chkIs31Feb"
        Me.chkIs31Feb.Size = New System.Drawing.Size(15, 14)
        Me.chkIs31Feb.TabIndex = 483
        Me.chkIs31Feb.TabStop = False
        Me.chkIs31Feb.UseVisualStyleBackColor = True
        '
        'txtL31_TIN
        '
        Me.txtL31_TIN.AcceptsReturn = True
        Me.txtL31_TIN.BackColor = System.Drawing.Color.White
        Me.txtL31_TIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL31_TIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL31_TIN.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL31_TIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL31_TIN.Location = New System.Drawing.Point(1, 5)
        Me.txtL31_TIN.MaxLength = 11
        Me.txtL31_TIN.Name = "txtL31_TIN"
        Me.txtL31_TIN.ReadOnly = True
        Me.txtL31_TIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL31_TIN.Size = New System.Drawing.Size(66, 13)
        Me.txtL31_TIN.TabIndex = 59
        '
        'Panel339
        '
        Me.Panel339.BackColor = System.Drawing.Color.Transparent
        Me.Panel339.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel339.Controls.Add(Me.chkIs31June)
        Me.Panel339.Location = New System.Drawing.Point(529, 287)
        Me.Panel339.Name = "Panel339"
        Me.Panel339.Size = New System.Drawing.Size(33, 26)
        Me.Panel339.TabIndex = 239
        Me.Panel339.TabStop = True
        '
        'chkIs31June
        '
        Me.chkIs31June.AutoSize = True
        Me.chkIs31June.Enabled = False
        Me.chkIs31June.Location = New System.Drawing.Point(10, 5)
        Me.chkIs31June.Name = "chkIs31June"
        Me.chkIs31June.Size = New System.Drawing.Size(15, 14)
        Me.chkIs31June.TabIndex = 483
        Me.chkIs31June.TabStop = False
        Me.chkIs31June.UseVisualStyleBackColor = True
        '
        'DtpL31_Dob
        '
        Me.DtpL31_Dob.AcceptsReturn = True
        Me.DtpL31_Dob.BackColor = System.Drawing.Color.White
        Me.DtpL31_Dob.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DtpL31_Dob.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DtpL31_Dob.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.DtpL31_Dob.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DtpL31_Dob.Location = New System.Drawing.Point(2, 5)
        Me.DtpL31_Dob.MaxLength = 10
        Me.DtpL31_Dob.Name = "DtpL31_Dob"
        Me.DtpL31_Dob.ReadOnly = True
        Me.DtpL31_Dob.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DtpL31_Dob.Size = New System.Drawing.Size(65, 13)
        Me.DtpL31_Dob.TabIndex = 60
        Me.DtpL31_Dob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel340
        '
        Me.Panel340.BackColor = System.Drawing.Color.Transparent
        Me.Panel340.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel340.Controls.Add(Me.chkIs31Jan)
        Me.Panel340.Location = New System.Drawing.Point(371, 287)
        Me.Panel340.Name = "Panel340"
        Me.Panel340.Size = New System.Drawing.Size(33, 26)
        Me.Panel340.TabIndex = 234
        Me.Panel340.TabStop = True
        '
        'chkIs31Jan
        '
        Me.chkIs31Jan.AutoSize = True
        Me.chkIs31Jan.Enabled = False
        Me.chkIs31Jan.Location = New System.Drawing.Point(10, 5)
        Me.chkIs31Jan.Name = "chkIs31Jan"
        Me.chkIs31Jan.Size = New System.Drawing.Size(15, 14)
        Me.chkIs31Jan.TabIndex = 483
        Me.chkIs31Jan.TabStop = False
        Me.chkIs31Jan.UseVisualStyleBackColor = True
        '
        'chkIs31AllMonths
        '
        Me.chkIs31AllMonths.AutoSize = True
        Me.chkIs31AllMonths.Enabled = False
        Me.chkIs31AllMonths.Location = New System.Drawing.Point(16, 5)
        Me.chkIs31AllMonths.Name = "chkIs31AllMonths"
        Me.chkIs31AllMonths.Size = New System.Drawing.Size(15, 14)
        Me.chkIs31AllMonths.TabIndex = 482
        Me.chkIs31AllMonths.TabStop = False
        Me.chkIs31AllMonths.UseVisualStyleBackColor = True
        '
        'Panel341
        '
        Me.Panel341.BackColor = System.Drawing.Color.Transparent
        Me.Panel341.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel341.Controls.Add(Me.chkIs31AllMonths)
        Me.Panel341.Location = New System.Drawing.Point(327, 287)
        Me.Panel341.Name = "Panel341"
    End Sub

End Class
