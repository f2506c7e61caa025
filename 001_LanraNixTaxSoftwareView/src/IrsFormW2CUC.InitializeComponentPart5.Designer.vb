Partial Class IrsFormW2CUC
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.txtStateId2Correct.Location = New System.Drawing.Point(18, 13)
        Me.txtStateId2Correct.MaxLength = 20
        Me.txtStateId2Correct.Name = "txtStateId2Correct"
        Me.txtStateId2Correct.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStateId2Correct.Size = New System.Drawing.Size(110, 14)
        Me.txtStateId2Correct.TabIndex = 0
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label99.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label99.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label99.Location = New System.Drawing.Point(18, -1)
        Me.Label99.Name = "Label99"
        Me.Label99.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label99.Size = New System.Drawing.Size(116, 13)
        Me.Label99.TabIndex = 399
        Me.Label99.Text = "Employer’s state ID number"
        '
        'Panel76
        '
        Me.Panel76.BackColor = System.Drawing.Color.Transparent
        Me.Panel76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel76.Controls.Add(Me.Label60)
        Me.Panel76.Controls.Add(Me.txtStateId2Reported)
        Me.Panel76.Location = New System.Drawing.Point(324, 67)
        Me.Panel76.Name = "Panel76"
        Me.Panel76.Size = New System.Drawing.Size(160, 31)
        Me.Panel76.TabIndex = 1799
        Me.Panel76.TabStop = True
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label60.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label60.Location = New System.Drawing.Point(18, -1)
        Me.Label60.Name = "Label60"
        Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label60.Size = New System.Drawing.Size(116, 13)
        Me.Label60.TabIndex = 399
        Me.Label60.Text = "Employer’s state ID number"
        '
        'txtStateId2Reported
        '
        Me.txtStateId2Reported.AcceptsReturn = True
        Me.txtStateId2Reported.BackColor = System.Drawing.Color.White
        Me.txtStateId2Reported.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStateId2Reported.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStateId2Reported.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtStateId2Reported.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStateId2Reported.Location = New System.Drawing.Point(18, 13)
        Me.txtStateId2Reported.MaxLength = 20
        Me.txtStateId2Reported.Name = "txtStateId2Reported"
        Me.txtStateId2Reported.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStateId2Reported.Size = New System.Drawing.Size(110, 14)
        Me.txtStateId2Reported.TabIndex = 0
        '
        'Panel67
        '
        Me.Panel67.BackColor = System.Drawing.Color.Transparent
        Me.Panel67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel67.Controls.Add(Me.Label51)
        Me.Panel67.Controls.Add(Me.txtStateId1Correct)
        Me.Panel67.Location = New System.Drawing.Point(165, 67)
        Me.Panel67.Name = "Panel67"
        Me.Panel67.Size = New System.Drawing.Size(160, 31)
        Me.Panel67.TabIndex = 1795
        Me.Panel67.TabStop = True
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label51.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label51.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label51.Location = New System.Drawing.Point(18, -1)
        Me.Label51.Name = "Label51"
        Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label51.Size = New System.Drawing.Size(116, 13)
        Me.Label51.TabIndex = 399
        Me.Label51.Text = "Employer’s state ID number"
        '
        'txtStateId1Correct
        '
        Me.txtStateId1Correct.AcceptsReturn = True
        Me.txtStateId1Correct.BackColor = System.Drawing.Color.White
        Me.txtStateId1Correct.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStateId1Correct.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStateId1Correct.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtStateId1Correct.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStateId1Correct.Location = New System.Drawing.Point(18, 13)
        Me.txtStateId1Correct.MaxLength = 20
        Me.txtStateId1Correct.Name = "txtStateId1Correct"
        Me.txtStateId1Correct.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStateId1Correct.Size = New System.Drawing.Size(110, 14)
        Me.txtStateId1Correct.TabIndex = 0
        '
        'Panel68
        '
        Me.Panel68.BackColor = System.Drawing.Color.Transparent
        Me.Panel68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel68.Controls.Add(Me.Label48)
        Me.Panel68.Controls.Add(Me.Label50)
        Me.Panel68.Controls.Add(Me.txtStateCode1Correct)
        Me.Panel68.Location = New System.Drawing.Point(165, 49)
        Me.Panel68.Name = "Panel68"
        Me.Panel68.Size = New System.Drawing.Size(160, 19)
        Me.Panel68.TabIndex = 1794
        Me.Panel68.TabStop = True
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label48.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label48.Location = New System.Drawing.Point(0, 1)
        Me.Label48.Name = "Label48"
        Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label48.Size = New System.Drawing.Size(20, 14)
        Me.Label48.TabIndex = 475
        Me.Label48.Text = "15"
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label50.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label50.Location = New System.Drawing.Point(18, 2)
        Me.Label50.Name = "Label50"
        Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label50.Size = New System.Drawing.Size(30, 13)
        Me.Label50.TabIndex = 399
        Me.Label50.Text = "State"
        '
        'txtStateCode1Correct
        '
        Me.txtStateCode1Correct.AcceptsReturn = True
        Me.txtStateCode1Correct.BackColor = System.Drawing.Color.White
        Me.txtStateCode1Correct.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStateCode1Correct.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStateCode1Correct.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtStateCode1Correct.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStateCode1Correct.Location = New System.Drawing.Point(50, 2)
        Me.txtStateCode1Correct.MaxLength = 2
        Me.txtStateCode1Correct.Name = "txtStateCode1Correct"
        Me.txtStateCode1Correct.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStateCode1Correct.Size = New System.Drawing.Size(30, 14)
        Me.txtStateCode1Correct.TabIndex = 0
        '
        'Panel69
        '
        Me.Panel69.BackColor = System.Drawing.Color.Transparent
        Me.Panel69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel69.Controls.Add(Me.Label36)
        Me.Panel69.Location = New System.Drawing.Point(483, 34)
        Me.Panel69.Name = "Panel69"
        Me.Panel69.Size = New System.Drawing.Size(160, 16)
        Me.Panel69.TabIndex = 1788
        Me.Panel69.TabStop = True
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(16, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(127, 15)
        Me.Label36.TabIndex = 400
        Me.Label36.Text = "Correct information"
        '
        'Panel71
        '
        Me.Panel71.BackColor = System.Drawing.Color.Transparent
        Me.Panel71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel71.Controls.Add(Me.Label61)
        Me.Panel71.Controls.Add(Me.txtAmtStateWages2Reported)
        Me.Panel71.Controls.Add(Me.Label62)
        Me.Panel71.Controls.Add(Me.Label63)
        Me.Panel71.Location = New System.Drawing.Point(324, 97)
        Me.Panel71.Name = "Panel71"
        Me.Panel71.Size = New System.Drawing.Size(160, 31)
        Me.Panel71.TabIndex = 1800
        Me.Panel71.TabStop = True
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label61.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label61.Location = New System.Drawing.Point(2, 13)
        Me.Label61.Name = "Label61"
        Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label61.Size = New System.Drawing.Size(14, 14)
        Me.Label61.TabIndex = 479
        Me.Label61.Text = "$"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAmtStateWages2Reported
        '
        Me.txtAmtStateWages2Reported.AcceptsReturn = True
        Me.txtAmtStateWages2Reported.BackColor = System.Drawing.Color.White
        Me.txtAmtStateWages2Reported.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtStateWages2Reported.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtStateWages2Reported.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtStateWages2Reported.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtStateWages2Reported.Location = New System.Drawing.Point(18, 13)
        Me.txtAmtStateWages2Reported.MaxLength = 13
        Me.txtAmtStateWages2Reported.Name = "txtAmtStateWages2Reported"
        Me.txtAmtStateWages2Reported.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtStateWages2Reported.Size = New System.Drawing.Size(110, 14)
        Me.txtAmtStateWages2Reported.TabIndex = 0
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label62.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label62.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label62.Location = New System.Drawing.Point(18, -1)
        Me.Label62.Name = "Label62"
        Me.Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label62.Size = New System.Drawing.Size(116, 13)
        Me.Label62.TabIndex = 399
        Me.Label62.Text = "State wages, tips, etc."
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label63.Location = New System.Drawing.Point(0, -1)
        Me.Label63.Name = "Label63"
        Me.Label63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label63.Size = New System.Drawing.Size(20, 14)
        Me.Label63.TabIndex = 475
        Me.Label63.Text = "16"
        '
        'Panel57
        '
        Me.Panel57.BackColor = System.Drawing.Color.Transparent
        Me.Panel57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel57.Controls.Add(Me.Label41)
        Me.Panel57.Controls.Add(Me.txtStateId1Reported)
        Me.Panel57.Location = New System.Drawing.Point(6, 67)
        Me.Panel57.Name = "Panel57"
        Me.Panel57.Size = New System.Drawing.Size(160, 31)
        Me.Panel57.TabIndex = 1791
        Me.Panel57.TabStop = True
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label41.Location = New System.Drawing.Point(18, -1)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(116, 13)
        Me.Label41.TabIndex = 399
        Me.Label41.Text = "Employer’s state ID number"
        '
        'txtStateId1Reported
        '
        Me.txtStateId1Reported.AcceptsReturn = True
        Me.txtStateId1Reported.BackColor = System.Drawing.Color.White
        Me.txtStateId1Reported.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStateId1Reported.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStateId1Reported.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtStateId1Reported.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStateId1Reported.Location = New System.Drawing.Point(18, 13)
        Me.txtStateId1Reported.MaxLength = 20
        Me.txtStateId1Reported.Name = "txtStateId1Reported"
        Me.txtStateId1Reported.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStateId1Reported.Size = New System.Drawing.Size(110, 14)
        Me.txtStateId1Reported.TabIndex = 0
        '
        'Panel58
        '
        Me.Panel58.BackColor = System.Drawing.Color.Transparent
        Me.Panel58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel58.Controls.Add(Me.Label39)
        Me.Panel58.Controls.Add(Me.Label40)
        Me.Panel58.Controls.Add(Me.txtStateCode1Reported)
        Me.Panel58.Location = New System.Drawing.Point(6, 49)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(160, 19)
        Me.Panel58.TabIndex = 1790
        Me.Panel58.TabStop = True
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label39.Location = New System.Drawing.Point(0, 1)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(20, 14)
        Me.Label39.TabIndex = 475
        Me.Label39.Text = "15"
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label40.Location = New System.Drawing.Point(18, 2)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(30, 13)
        Me.Label40.TabIndex = 399
        Me.Label40.Text = "State"
        '
        'txtStateCode1Reported
        '
        Me.txtStateCode1Reported.AcceptsReturn = True
        Me.txtStateCode1Reported.BackColor = System.Drawing.Color.White
        Me.txtStateCode1Reported.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStateCode1Reported.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStateCode1Reported.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtStateCode1Reported.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStateCode1Reported.Location = New System.Drawing.Point(50, 2)
        Me.txtStateCode1Reported.MaxLength = 2
        Me.txtStateCode1Reported.Name = "txtStateCode1Reported"
        Me.txtStateCode1Reported.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStateCode1Reported.Size = New System.Drawing.Size(30, 14)
        Me.txtStateCode1Reported.TabIndex = 0
        '
        'Panel59
        '
        Me.Panel59.BackColor = System.Drawing.Color.Transparent
        Me.Panel59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel59.Controls.Add(Me.Label33)
        Me.Panel59.Location = New System.Drawing.Point(6, 34)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(160, 16)
        Me.Panel59.TabIndex = 1785
        Me.Panel59.TabStop = True
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(16, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(127, 15)
        Me.Label33.TabIndex = 400
        Me.Label33.Text = "Previously reported "
        '
        'Panel61
        '
        Me.Panel61.BackColor = System.Drawing.Color.Transparent
        Me.Panel61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel61.Controls.Add(Me.Label35)
        Me.Panel61.Location = New System.Drawing.Point(324, 34)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New System.Drawing.Size(160, 16)
        Me.Panel61.TabIndex = 1787
        Me.Panel61.TabStop = True
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label35.Location = New System.Drawing.Point(16, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(127, 15)
        Me.Label35.TabIndex = 400
        Me.Label35.Text = "Previously reported "
        '
        'Panel55
        '
        Me.Panel55.BackColor = System.Drawing.Color.Transparent
        Me.Panel55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel55.Controls.Add(Me.Label45)
        Me.Panel55.Controls.Add(Me.txtAmtStateTax1Reported)
        Me.Panel55.Controls.Add(Me.Label46)
        Me.Panel55.Controls.Add(Me.Label47)
        Me.Panel55.Location = New System.Drawing.Point(6, 127)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(160, 31)
        Me.Panel55.TabIndex = 1793
        Me.Panel55.TabStop = True
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label45.Location = New System.Drawing.Point(2, 13)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(14, 14)
        Me.Label45.TabIndex = 479
        Me.Label45.Text = "$"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAmtStateTax1Reported
        '
        Me.txtAmtStateTax1Reported.AcceptsReturn = True
        Me.txtAmtStateTax1Reported.BackColor = System.Drawing.Color.White
        Me.txtAmtStateTax1Reported.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtStateTax1Reported.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtStateTax1Reported.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtStateTax1Reported.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtStateTax1Reported.Location = New System.Drawing.Point(18, 13)
        Me.txtAmtStateTax1Reported.MaxLength = 13
        Me.txtAmtStateTax1Reported.Name = "txtAmtStateTax1Reported"
        Me.txtAmtStateTax1Reported.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtStateTax1Reported.Size = New System.Drawing.Size(110, 14)
        Me.txtAmtStateTax1Reported.TabIndex = 0
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label46.Location = New System.Drawing.Point(18, -1)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(89, 13)
        Me.Label46.TabIndex = 399
        Me.Label46.Text = "State income tax "
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label47.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label47.Location = New System.Drawing.Point(0, -1)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(22, 14)
        Me.Label47.TabIndex = 475
        Me.Label47.Text = "17"
        '
        'Panel65
        '
        Me.Panel65.BackColor = System.Drawing.Color.Transparent
        Me.Panel65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel65.Controls.Add(Me.Label55)
        Me.Panel65.Controls.Add(Me.txtAmtStateTax1Correct)
        Me.Panel65.Controls.Add(Me.Label56)
        Me.Panel65.Controls.Add(Me.Label57)
        Me.Panel65.Location = New System.Drawing.Point(165, 127)
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New System.Drawing.Size(160, 31)
        Me.Panel65.TabIndex = 1797
        Me.Panel65.TabStop = True
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label55.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label55.Location = New System.Drawing.Point(2, 13)
        Me.Label55.Name = "Label55"
        Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label55.Size = New System.Drawing.Size(14, 14)
        Me.Label55.TabIndex = 479
        Me.Label55.Text = "$"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAmtStateTax1Correct
        '
        Me.txtAmtStateTax1Correct.AcceptsReturn = True
        Me.txtAmtStateTax1Correct.BackColor = System.Drawing.Color.White
        Me.txtAmtStateTax1Correct.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtStateTax1Correct.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtStateTax1Correct.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtStateTax1Correct.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtStateTax1Correct.Location = New System.Drawing.Point(18, 13)
        Me.txtAmtStateTax1Correct.MaxLength = 13
        Me.txtAmtStateTax1Correct.Name = "txtAmtStateTax1Correct"
        Me.txtAmtStateTax1Correct.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtStateTax1Correct.Size = New System.Drawing.Size(110, 14)
        Me.txtAmtStateTax1Correct.TabIndex = 0
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label56.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label56.Location = New System.Drawing.Point(18, -1)
        Me.Label56.Name = "Label56"
        Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label56.Size = New System.Drawing.Size(89, 13)
        Me.Label56.TabIndex = 399
        Me.Label56.Text = "State income tax "
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label57.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label57.Location = New System.Drawing.Point(0, -1)
        Me.Label57.Name = "Label57"
        Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label57.Size = New System.Drawing.Size(22, 14)
        Me.Label57.TabIndex = 475
        Me.Label57.Text = "17"
        '
        'Panel66
        '
        Me.Panel66.BackColor = System.Drawing.Color.Transparent
        Me.Panel66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel66.Controls.Add(Me.Label52)
        Me.Panel66.Controls.Add(Me.txtAmtStateWages1Correct)
        Me.Panel66.Controls.Add(Me.Label53)
        Me.Panel66.Controls.Add(Me.Label54)
        Me.Panel66.Location = New System.Drawing.Point(165, 97)
        Me.Panel66.Name = "Panel66"
        Me.Panel66.Size = New System.Drawing.Size(160, 31)
        Me.Panel66.TabIndex = 1796
        Me.Panel66.TabStop = True
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label52.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label52.Location = New System.Drawing.Point(2, 13)
        Me.Label52.Name = "Label52"
        Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label52.Size = New System.Drawing.Size(14, 14)
        Me.Label52.TabIndex = 479
        Me.Label52.Text = "$"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAmtStateWages1Correct
        '
        Me.txtAmtStateWages1Correct.AcceptsReturn = True
        Me.txtAmtStateWages1Correct.BackColor = System.Drawing.Color.White
        Me.txtAmtStateWages1Correct.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtStateWages1Correct.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtStateWages1Correct.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtStateWages1Correct.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtStateWages1Correct.Location = New System.Drawing.Point(18, 13)
        Me.txtAmtStateWages1Correct.MaxLength = 13
        Me.txtAmtStateWages1Correct.Name = "txtAmtStateWages1Correct"
        Me.txtAmtStateWages1Correct.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtStateWages1Correct.Size = New System.Drawing.Size(110, 14)
        Me.txtAmtStateWages1Correct.TabIndex = 0
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label53.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label53.Location = New System.Drawing.Point(18, -1)
        Me.Label53.Name = "Label53"
        Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label53.Size = New System.Drawing.Size(116, 13)
        Me.Label53.TabIndex = 399
        Me.Label53.Text = "State wages, tips, etc."
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label54.Location = New System.Drawing.Point(0, -1)
        Me.Label54.Name = "Label54"
        Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label54.Size = New System.Drawing.Size(20, 14)
        Me.Label54.TabIndex = 475
        Me.Label54.Text = "16"
        '
        'Panel72
        '
        Me.Panel72.BackColor = System.Drawing.Color.Transparent
        Me.Panel72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel72.Controls.Add(Me.Label67)
        Me.Panel72.Controls.Add(Me.Label68)
        Me.Panel72.Controls.Add(Me.txtStateCode2Correct)
        Me.Panel72.Location = New System.Drawing.Point(483, 49)
        Me.Panel72.Name = "Panel72"
        Me.Panel72.Size = New System.Drawing.Size(160, 19)
        Me.Panel72.TabIndex = 1802
        Me.Panel72.TabStop = True
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label67.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label67.Location = New System.Drawing.Point(0, 1)
        Me.Label67.Name = "Label67"
        Me.Label67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label67.Size = New System.Drawing.Size(20, 14)
        Me.Label67.TabIndex = 475
        Me.Label67.Text = "15"
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label68.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label68.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label68.Location = New System.Drawing.Point(18, 2)
        Me.Label68.Name = "Label68"
        Me.Label68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label68.Size = New System.Drawing.Size(30, 13)
        Me.Label68.TabIndex = 399
        Me.Label68.Text = "State"
        '
        'txtStateCode2Correct
        '
        Me.txtStateCode2Correct.AcceptsReturn = True
        Me.txtStateCode2Correct.BackColor = System.Drawing.Color.White
        Me.txtStateCode2Correct.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStateCode2Correct.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStateCode2Correct.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtStateCode2Correct.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStateCode2Correct.Location = New System.Drawing.Point(50, 2)
        Me.txtStateCode2Correct.MaxLength = 2
        Me.txtStateCode2Correct.Name = "txtStateCode2Correct"
        Me.txtStateCode2Correct.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStateCode2Correct.Size = New System.Drawing.Size(30, 14)
        Me.txtStateCode2Correct.TabIndex = 0
        '
        'Panel56
        '
        Me.Panel56.BackColor = System.Drawing.Color.Transparent
        Me.Panel56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel56.Controls.Add(Me.Label42)
        Me.Panel56.Controls.Add(Me.txtAmtStateWages1Reported)
        Me.Panel56.Controls.Add(Me.Label43)
        Me.Panel56.Controls.Add(Me.Label44)
        Me.Panel56.Location = New System.Drawing.Point(6, 97)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(160, 31)
        Me.Panel56.TabIndex = 1792
        Me.Panel56.TabStop = True
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label42.Location = New System.Drawing.Point(2, 13)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(14, 14)
        Me.Label42.TabIndex = 479
        Me.Label42.Text = "$"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAmtStateWages1Reported
        '
        Me.txtAmtStateWages1Reported.AcceptsReturn = True
        Me.txtAmtStateWages1Reported.BackColor = System.Drawing.Color.White
        Me.txtAmtStateWages1Reported.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtStateWages1Reported.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtStateWages1Reported.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtStateWages1Reported.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtStateWages1Reported.Location = New System.Drawing.Point(18, 13)
        Me.txtAmtStateWages1Reported.MaxLength = 13
        Me.txtAmtStateWages1Reported.Name = "txtAmtStateWages1Reported"
        Me.txtAmtStateWages1Reported.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtStateWages1Reported.Size = New System.Drawing.Size(110, 14)
        Me.txtAmtStateWages1Reported.TabIndex = 0
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label43.Location = New System.Drawing.Point(18, -1)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(116, 13)
        Me.Label43.TabIndex = 399
        Me.Label43.Text = "State wages, tips, etc."
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label44.Location = New System.Drawing.Point(0, -1)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(20, 14)
        Me.Label44.TabIndex = 475
        Me.Label44.Text = "16"
        '
        'Panel60
        '
        Me.Panel60.BackColor = System.Drawing.Color.Transparent
        Me.Panel60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel60.Controls.Add(Me.Label34)
        Me.Panel60.Location = New System.Drawing.Point(165, 34)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New System.Drawing.Size(160, 16)
        Me.Panel60.TabIndex = 1786
        Me.Panel60.TabStop = True
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(16, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(127, 15)
        Me.Label34.TabIndex = 400
        Me.Label34.Text = "Correct information"
        '
        'Panel70
        '
        Me.Panel70.BackColor = System.Drawing.Color.Transparent
        Me.Panel70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel70.Controls.Add(Me.Label64)
        Me.Panel70.Controls.Add(Me.txtAmtStateTax2Reported)
        Me.Panel70.Controls.Add(Me.Label65)
        Me.Panel70.Controls.Add(Me.Label66)
        Me.Panel70.Location = New System.Drawing.Point(324, 127)
        Me.Panel70.Name = "Panel70"
        Me.Panel70.Size = New System.Drawing.Size(160, 31)
        Me.Panel70.TabIndex = 1801
        Me.Panel70.TabStop = True
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label64.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label64.Location = New System.Drawing.Point(2, 13)
        Me.Label64.Name = "Label64"
        Me.Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label64.Size = New System.Drawing.Size(14, 14)
        Me.Label64.TabIndex = 479
        Me.Label64.Text = "$"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAmtStateTax2Reported
        '
        Me.txtAmtStateTax2Reported.AcceptsReturn = True
        Me.txtAmtStateTax2Reported.BackColor = System.Drawing.Color.White
        Me.txtAmtStateTax2Reported.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtStateTax2Reported.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtStateTax2Reported.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtStateTax2Reported.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtStateTax2Reported.Location = New System.Drawing.Point(18, 13)
        Me.txtAmtStateTax2Reported.MaxLength = 13
        Me.txtAmtStateTax2Reported.Name = "txtAmtStateTax2Reported"
        Me.txtAmtStateTax2Reported.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtStateTax2Reported.Size = New System.Drawing.Size(110, 14)
        Me.txtAmtStateTax2Reported.TabIndex = 0
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label65.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label65.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label65.Location = New System.Drawing.Point(18, -1)
        Me.Label65.Name = "Label65"
        Me.Label65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label65.Size = New System.Drawing.Size(89, 13)
        Me.Label65.TabIndex = 399
        Me.Label65.Text = "State income tax "
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label66.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label66.Location = New System.Drawing.Point(0, -1)
        Me.Label66.Name = "Label66"
        Me.Label66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label66.Size = New System.Drawing.Size(22, 14)
        Me.Label66.TabIndex = 475
        Me.Label66.Text = "17"
        '
        'Panel79
        '
        Me.Panel79.BackColor = System.Drawing.Color.Transparent
        Me.Panel79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel79.Controls.Add(Me.Label58)
        Me.Panel79.Controls.Add(Me.Label59)
        Me.Panel79.Controls.Add(Me.txtStateCode2Reported)
        Me.Panel79.Location = New System.Drawing.Point(324, 49)
        Me.Panel79.Name = "Panel79"
        Me.Panel79.Size = New System.Drawing.Size(160, 19)
        Me.Panel79.TabIndex = 1798
        Me.Panel79.TabStop = True
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label58.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label58.Location = New System.Drawing.Point(0, 1)
        Me.Label58.Name = "Label58"
        Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label58.Size = New System.Drawing.Size(20, 14)
        Me.Label58.TabIndex = 475
        Me.Label58.Text = "15"
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label59.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label59.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label59.Location = New System.Drawing.Point(18, 2)
        Me.Label59.Name = "Label59"
        Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label59.Size = New System.Drawing.Size(30, 13)
        Me.Label59.TabIndex = 399
        Me.Label59.Text = "State"
        '
        'txtStateCode2Reported
        '
        Me.txtStateCode2Reported.AcceptsReturn = True
        Me.txtStateCode2Reported.BackColor = System.Drawing.Color.White
        Me.txtStateCode2Reported.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStateCode2Reported.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStateCode2Reported.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtStateCode2Reported.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStateCode2Reported.Location = New System.Drawing.Point(50, 2)
        Me.txtStateCode2Reported.MaxLength = 2
        Me.txtStateCode2Reported.Name = "txtStateCode2Reported"
        Me.txtStateCode2Reported.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStateCode2Reported.Size = New System.Drawing.Size(30, 14)
        Me.txtStateCode2Reported.TabIndex = 0
        '
        'Panel85
        '
        Me.Panel85.BackColor = System.Drawing.Color.Transparent
        Me.Panel85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel85.Controls.Add(Me.Label70)
        Me.Panel85.Location = New System.Drawing.Point(6, 174)
        Me.Panel85.Name = "Panel85"
        Me.Panel85.Size = New System.Drawing.Size(160, 16)
        Me.Panel85.TabIndex = 1819
        Me.Panel85.TabStop = True
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label70.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label70.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label70.Location = New System.Drawing.Point(16, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label70.Size = New System.Drawing.Size(127, 15)
        Me.Label70.TabIndex = 400
        Me.Label70.Text = "Previously reported "
        '
        'Panel86
        '
        Me.Panel86.BackColor = System.Drawing.Color.Transparent
        Me.Panel86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel86.Controls.Add(Me.Label71)
        Me.Panel86.Location = New System.Drawing.Point(165, 174)
        Me.Panel86.Name = "Panel86"
        Me.Panel86.Size = New System.Drawing.Size(160, 16)
        Me.Panel86.TabIndex = 1820
        Me.Panel86.TabStop = True
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label71.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label71.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label71.Location = New System.Drawing.Point(16, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label71.Size = New System.Drawing.Size(127, 15)
        Me.Label71.TabIndex = 400
        Me.Label71.Text = "Correct information"
        '
        'Panel87
        '
        Me.Panel87.BackColor = System.Drawing.Color.Transparent
        Me.Panel87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel87.Controls.Add(Me.Label72)
        Me.Panel87.Location = New System.Drawing.Point(324, 174)
        Me.Panel87.Name = "Panel87"
        Me.Panel87.Size = New System.Drawing.Size(160, 16)
        Me.Panel87.TabIndex = 1821
        Me.Panel87.TabStop = True
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label72.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label72.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label72.Location = New System.Drawing.Point(16, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label72.Size = New System.Drawing.Size(127, 15)
        Me.Label72.TabIndex = 400
        Me.Label72.Text = "Previously reported "
        '
        'Panel88
        '
        Me.Panel88.BackColor = System.Drawing.Color.Transparent
        Me.Panel88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel88.Controls.Add(Me.Label73)
        Me.Panel88.Location = New System.Drawing.Point(483, 174)
        Me.Panel88.Name = "Panel88"
        Me.Panel88.Size = New System.Drawing.Size(160, 16)
        Me.Panel88.TabIndex = 1822
        Me.Panel88.TabStop = True
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label73.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label73.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label73.Location = New System.Drawing.Point(16, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label73.Size = New System.Drawing.Size(127, 15)
        Me.Label73.TabIndex = 400
        Me.Label73.Text = "Correct information"
        '
        'Panel89
        '
        Me.Panel89.BackColor = System.Drawing.Color.Transparent
        Me.Panel89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel89.Controls.Add(Me.Label32)
        Me.Panel89.Location = New System.Drawing.Point(6, 3)
        Me.Panel89.Name = "Panel89"
        Me.Panel89.Size = New System.Drawing.Size(637, 32)
        Me.Panel89.TabIndex = 1784
        Me.Panel89.TabStop = True
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(3, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(629, 31)
        Me.Label32.TabIndex = 400
        Me.Label32.Text = "State Correction Information"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel90
        '
        Me.Panel90.BackColor = System.Drawing.Color.Transparent
        Me.Panel90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel90.Controls.Add(Me.Label69)
        Me.Panel90.Location = New System.Drawing.Point(6, 157)
        Me.Panel90.Name = "Panel90"
        Me.Panel90.Size = New System.Drawing.Size(637, 18)
        Me.Panel90.TabIndex = 1818
        Me.Panel90.TabStop = True
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label69.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label69.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label69.Location = New System.Drawing.Point(3, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label69.Size = New System.Drawing.Size(629, 16)
        Me.Label69.TabIndex = 400
        Me.Label69.Text = "Locality Correction Information"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkIsVoid
        '
        Me.chkIsVoid.AutoSize = True
        Me.chkIsVoid.Enabled = False
        Me.chkIsVoid.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.chkIsVoid.Location = New System.Drawing.Point(540, 14)
        Me.chkIsVoid.Name = "chkIsVoid"
        Me.chkIsVoid.Size = New System.Drawing.Size(15, 14)
        Me.chkIsVoid.TabIndex = 2
        Me.chkIsVoid.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(557, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(40, 14)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "VOID"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(95, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(330, 18)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Corrected Wage and Tax Statement"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(4, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(85, 30)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "W-2c"
        '
        'IrsFormW2CUC
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Controls.Add(Me.lblInstruction)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.chkIsVoid)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Name = "IrsFormW2CUC"
        Me.Size = New System.Drawing.Size(650, 440)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel42.ResumeLayout(False)
        Me.Panel42.PerformLayout()
        Me.Panel43.ResumeLayout(False)
        Me.Panel43.PerformLayout()
        Me.Panel44.ResumeLayout(False)
        Me.Panel44.PerformLayout()
        Me.Panel45.ResumeLayout(False)
        Me.Panel45.PerformLayout()
        Me.Panel46.ResumeLayout(False)
        Me.Panel46.PerformLayout()
        Me.Panel47.ResumeLayout(False)
        Me.Panel47.PerformLayout()
        Me.Panel48.ResumeLayout(False)
        Me.Panel48.PerformLayout()
        Me.Panel49.ResumeLayout(False)
        Me.Panel49.PerformLayout()
        Me.Panel51.ResumeLayout(False)
        Me.Panel51.PerformLayout()
        Me.Panel50.ResumeLayout(False)
        Me.Panel50.PerformLayout()
        Me.Panel41.ResumeLayout(False)
        Me.Panel41.PerformLayout()
        Me.Panel40.ResumeLayout(False)
        Me.Panel40.PerformLayout()
        Me.Panel39.ResumeLayout(False)
        Me.Panel39.PerformLayout()
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        Me.Panel33.ResumeLayout(False)
        Me.Panel33.PerformLayout()
        Me.Panel34.ResumeLayout(False)
        Me.Panel34.PerformLayout()
        Me.Panel35.ResumeLayout(False)
        Me.Panel35.PerformLayout()
        Me.Panel36.ResumeLayout(False)
        Me.Panel36.PerformLayout()
        Me.Panel37.ResumeLayout(False)
        Me.Panel37.PerformLayout()
        Me.Panel38.ResumeLayout(False)
        Me.Panel38.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.Panel29.ResumeLayout(False)
        Me.Panel29.PerformLayout()
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        Me.Panel31.ResumeLayout(False)
        Me.Panel31.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.Panel81.ResumeLayout(False)
        Me.Panel81.PerformLayout()
        Me.Panel82.ResumeLayout(False)
        Me.Panel82.PerformLayout()
        Me.Panel83.ResumeLayout(False)
        Me.Panel83.PerformLayout()
        Me.Panel77.ResumeLayout(False)
        Me.Panel77.PerformLayout()
        Me.Panel78.ResumeLayout(False)
        Me.Panel78.PerformLayout()
        Me.Panel80.ResumeLayout(False)
        Me.Panel80.PerformLayout()
        Me.Panel62.ResumeLayout(False)
        Me.Panel62.PerformLayout()
        Me.Panel52.ResumeLayout(False)
        Me.Panel52.PerformLayout()
        Me.Panel53.ResumeLayout(False)
        Me.Panel53.PerformLayout()
        Me.Panel63.ResumeLayout(False)
        Me.Panel63.PerformLayout()
        Me.Panel54.ResumeLayout(False)
        Me.Panel54.PerformLayout()
        Me.Panel64.ResumeLayout(False)
        Me.Panel64.PerformLayout()
        Me.Panel73.ResumeLayout(False)
        Me.Panel73.PerformLayout()
        Me.Panel74.ResumeLayout(False)
        Me.Panel74.PerformLayout()
        Me.Panel75.ResumeLayout(False)
        Me.Panel75.PerformLayout()
        Me.Panel76.ResumeLayout(False)
        Me.Panel76.PerformLayout()
        Me.Panel67.ResumeLayout(False)
        Me.Panel67.PerformLayout()
        Me.Panel68.ResumeLayout(False)
        Me.Panel68.PerformLayout()
        Me.Panel69.ResumeLayout(False)
        Me.Panel69.PerformLayout()
        Me.Panel71.ResumeLayout(False)
        Me.Panel71.PerformLayout()
        Me.Panel57.ResumeLayout(False)
        Me.Panel57.PerformLayout()
        Me.Panel58.ResumeLayout(False)
        Me.Panel58.PerformLayout()
        Me.Panel59.ResumeLayout(False)
        Me.Panel59.PerformLayout()
        Me.Panel61.ResumeLayout(False)
        Me.Panel61.PerformLayout()
        Me.Panel55.ResumeLayout(False)
        Me.Panel55.PerformLayout()
        Me.Panel65.ResumeLayout(False)
        Me.Panel65.PerformLayout()
        Me.Panel66.ResumeLayout(False)
        Me.Panel66.PerformLayout()
        Me.Panel72.ResumeLayout(False)
        Me.Panel72.PerformLayout()
        Me.Panel56.ResumeLayout(False)
        Me.Panel56.PerformLayout()
        Me.Panel60.ResumeLayout(False)
        Me.Panel60.PerformLayout()
        Me.Panel70.ResumeLayout(False)
        Me.Panel70.PerformLayout()
        Me.Panel79.ResumeLayout(False)
        Me.Panel79.PerformLayout()
        Me.Panel85.ResumeLayout(False)
        Me.Panel85.PerformLayout()
        Me.Panel86.ResumeLayout(False)
        Me.Panel86.PerformLayout()
        Me.Panel87.ResumeLayout(False)
        Me.Panel87.PerformLayout()
        Me.Panel88.ResumeLayout(False)
        Me.Panel88.PerformLayout()
        Me.Panel89.ResumeLayout(False)
        Me.Panel89.PerformLayout()
        Me.Panel90.ResumeLayout(False)
        Me.Panel90.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
