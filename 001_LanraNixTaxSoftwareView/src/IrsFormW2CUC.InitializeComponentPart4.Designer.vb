Partial Public Class IrsFormW2CUC
  Inherits System.Windows.Forms.UserControl

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()>
  Private Sub InitializeComponentPart4()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IrsFormW2CUC))
    Me.Label130.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label130.Size = New System.Drawing.Size(20, 14)
    Me.Label130.TabIndex = 476
    Me.Label130.Text = "7"
    Me.Panel10.BackColor = System.Drawing.Color.Transparent
    Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel10.Controls.Add(Me.Label129)
    Me.Panel10.Controls.Add(Me.Label207)
    Me.Panel10.Controls.Add(Me.txtMedicareWagesReported)
    Me.Panel10.Controls.Add(Me.Label128)
    Me.Panel10.Location = New System.Drawing.Point(6, 107)
    Me.Panel10.Name = "Panel10"
    Me.Panel10.Size = New System.Drawing.Size(160, 31)
    Me.Panel10.TabIndex = 1760
    Me.Panel10.TabStop = True
    Me.Label129.AutoSize = True
    Me.Label129.BackColor = System.Drawing.Color.Transparent
    Me.Label129.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label129.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
    Me.Label129.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label129.Location = New System.Drawing.Point(16, -1)
    Me.Label129.Name = "Label129"
    Me.Label129.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label129.Size = New System.Drawing.Size(101, 14)
    Me.Label129.TabIndex = 475
    Me.Label129.Text = "Medicare wages and tips"
    Me.Label207.BackColor = System.Drawing.Color.Transparent
    Me.Label207.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label207.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label207.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label207.Location = New System.Drawing.Point(2, 14)
    Me.Label207.Name = "Label207"
    Me.Label207.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label207.Size = New System.Drawing.Size(14, 14)
    Me.Label207.TabIndex = 479
    Me.Label207.Text = "$"
    Me.Label207.TextAlign = System.Drawing.ContentAlignment.TopRight
    Me.txtMedicareWagesReported.AcceptsReturn = True
    Me.txtMedicareWagesReported.BackColor = System.Drawing.Color.White
    Me.txtMedicareWagesReported.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.txtMedicareWagesReported.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtMedicareWagesReported.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtMedicareWagesReported.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtMedicareWagesReported.Location = New System.Drawing.Point(19, 13)
    Me.txtMedicareWagesReported.MaxLength = 13
    Me.txtMedicareWagesReported.Name = "txtMedicareWagesReported"
    Me.txtMedicareWagesReported.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtMedicareWagesReported.Size = New System.Drawing.Size(110, 14)
    Me.txtMedicareWagesReported.TabIndex = 0
    Me.Label128.BackColor = System.Drawing.Color.Transparent
    Me.Label128.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label128.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label128.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label128.Location = New System.Drawing.Point(1, 0)
    Me.Label128.Name = "Label128"
    Me.Label128.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label128.Size = New System.Drawing.Size(20, 14)
    Me.Label128.TabIndex = 476
    Me.Label128.Text = "5"
    Me.Panel9.BackColor = System.Drawing.Color.Transparent
    Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel9.Controls.Add(Me.Label127)
    Me.Panel9.Controls.Add(Me.Label206)
    Me.Panel9.Controls.Add(Me.txtSSwagesReported)
    Me.Panel9.Controls.Add(Me.Label126)
    Me.Panel9.Location = New System.Drawing.Point(6, 77)
    Me.Panel9.Name = "Panel9"
    Me.Panel9.Size = New System.Drawing.Size(160, 31)
    Me.Panel9.TabIndex = 1756
    Me.Panel9.TabStop = True
    Me.Label127.BackColor = System.Drawing.Color.Transparent
    Me.Label127.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label127.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
    Me.Label127.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label127.Location = New System.Drawing.Point(16, -1)
    Me.Label127.Name = "Label127"
    Me.Label127.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label127.Size = New System.Drawing.Size(116, 13)
    Me.Label127.TabIndex = 475
    Me.Label127.Text = "Social security wages"
    Me.Label206.BackColor = System.Drawing.Color.Transparent
    Me.Label206.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label206.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label206.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label206.Location = New System.Drawing.Point(2, 14)
    Me.Label206.Name = "Label206"
    Me.Label206.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label206.Size = New System.Drawing.Size(14, 14)
    Me.Label206.TabIndex = 479
    Me.Label206.Text = "$"
    Me.Label206.TextAlign = System.Drawing.ContentAlignment.TopRight
    Me.txtSSwagesReported.AcceptsReturn = True
    Me.txtSSwagesReported.BackColor = System.Drawing.Color.White
    Me.txtSSwagesReported.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.txtSSwagesReported.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtSSwagesReported.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtSSwagesReported.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtSSwagesReported.Location = New System.Drawing.Point(19, 13)
    Me.txtSSwagesReported.MaxLength = 13
    Me.txtSSwagesReported.Name = "txtSSwagesReported"
    Me.txtSSwagesReported.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtSSwagesReported.Size = New System.Drawing.Size(110, 14)
    Me.txtSSwagesReported.TabIndex = 0
    Me.Label126.BackColor = System.Drawing.Color.Transparent
    Me.Label126.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label126.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label126.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label126.Location = New System.Drawing.Point(1, 0)
    Me.Label126.Name = "Label126"
    Me.Label126.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label126.Size = New System.Drawing.Size(20, 14)
    Me.Label126.TabIndex = 476
    Me.Label126.Text = "3"
    Me.Panel8.BackColor = System.Drawing.Color.Transparent
    Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel8.Controls.Add(Me.Label119)
    Me.Panel8.Location = New System.Drawing.Point(6, 34)
    Me.Panel8.Name = "Panel8"
    Me.Panel8.Size = New System.Drawing.Size(160, 16)
    Me.Panel8.TabIndex = 1753
    Me.Panel8.TabStop = True
    Me.Label119.BackColor = System.Drawing.Color.Transparent
    Me.Label119.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label119.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
    Me.Label119.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label119.Location = New System.Drawing.Point(16, 0)
    Me.Label119.Name = "Label119"
    Me.Label119.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label119.Size = New System.Drawing.Size(127, 15)
    Me.Label119.TabIndex = 400
    Me.Label119.Text = "Previously reported "
    Me.Panel12.BackColor = System.Drawing.Color.Transparent
    Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel12.Controls.Add(Me.txtWagesReported)
    Me.Panel12.Controls.Add(Me.Label125)
    Me.Panel12.Controls.Add(Me.Label24_8)
    Me.Panel12.Controls.Add(Me.Label123)
    Me.Panel12.Location = New System.Drawing.Point(6, 49)
    Me.Panel12.Name = "Panel12"
    Me.Panel12.Size = New System.Drawing.Size(160, 29)
    Me.Panel12.TabIndex = 1752
    Me.Panel12.TabStop = True
    Me.txtWagesReported.AcceptsReturn = True
    Me.txtWagesReported.BackColor = System.Drawing.Color.White
    Me.txtWagesReported.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.txtWagesReported.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtWagesReported.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtWagesReported.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtWagesReported.Location = New System.Drawing.Point(19, 11)
    Me.txtWagesReported.MaxLength = 13
    Me.txtWagesReported.Name = "txtWagesReported"
    Me.txtWagesReported.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtWagesReported.Size = New System.Drawing.Size(110, 14)
    Me.txtWagesReported.TabIndex = 0
    Me.Label125.AutoSize = True
    Me.Label125.BackColor = System.Drawing.Color.Transparent
    Me.Label125.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label125.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
    Me.Label125.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label125.Location = New System.Drawing.Point(16, -2)
    Me.Label125.Name = "Label125"
    Me.Label125.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label125.Size = New System.Drawing.Size(130, 14)
    Me.Label125.TabIndex = 475
    Me.Label125.Text = "Wages, tips, other compensation"
    Me.Label24_8.BackColor = System.Drawing.Color.Transparent
    Me.Label24_8.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label24_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label24_8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label24_8.Location = New System.Drawing.Point(2, 12)
    Me.Label24_8.Name = "Label24_8"
    Me.Label24_8.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label24_8.Size = New System.Drawing.Size(14, 14)
    Me.Label24_8.TabIndex = 478
    Me.Label24_8.Text = "$"
    Me.Label24_8.TextAlign = System.Drawing.ContentAlignment.TopRight
    Me.Label123.BackColor = System.Drawing.Color.Transparent
    Me.Label123.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label123.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label123.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label123.Location = New System.Drawing.Point(1, 0)
    Me.Label123.Name = "Label123"
    Me.Label123.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label123.Size = New System.Drawing.Size(20, 14)
    Me.Label123.TabIndex = 476
    Me.Label123.Text = "1"
    Me.Panel7.BackColor = System.Drawing.Color.Transparent
    Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel7.Controls.Add(Me.Label118)
    Me.Panel7.Location = New System.Drawing.Point(6, 3)
    Me.Panel7.Name = "Panel7"
    Me.Panel7.Size = New System.Drawing.Size(637, 32)
    Me.Panel7.TabIndex = 1751
    Me.Label118.BackColor = System.Drawing.Color.Transparent
    Me.Label118.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label118.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
    Me.Label118.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label118.Location = New System.Drawing.Point(3, 0)
    Me.Label118.Name = "Label118"
    Me.Label118.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label118.Size = New System.Drawing.Size(629, 31)
    Me.Label118.TabIndex = 400
    Me.Label118.Text = resources.GetString("Label118.Text")
    Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.TabPage3.Controls.Add(Me.Panel81)
    Me.TabPage3.Controls.Add(Me.Panel82)
    Me.TabPage3.Controls.Add(Me.Panel83)
    Me.TabPage3.Controls.Add(Me.Panel77)
    Me.TabPage3.Controls.Add(Me.Panel78)
    Me.TabPage3.Controls.Add(Me.Panel80)
    Me.TabPage3.Controls.Add(Me.Panel62)
    Me.TabPage3.Controls.Add(Me.Panel52)
    Me.TabPage3.Controls.Add(Me.Panel53)
    Me.TabPage3.Controls.Add(Me.Panel63)
    Me.TabPage3.Controls.Add(Me.Panel54)
    Me.TabPage3.Controls.Add(Me.Panel64)
    Me.TabPage3.Controls.Add(Me.Panel73)
    Me.TabPage3.Controls.Add(Me.Panel74)
    Me.TabPage3.Controls.Add(Me.Panel75)
    Me.TabPage3.Controls.Add(Me.Panel76)
    Me.TabPage3.Controls.Add(Me.Panel67)
    Me.TabPage3.Controls.Add(Me.Panel68)
    Me.TabPage3.Controls.Add(Me.Panel69)
    Me.TabPage3.Controls.Add(Me.Panel71)
    Me.TabPage3.Controls.Add(Me.Panel57)
    Me.TabPage3.Controls.Add(Me.Panel58)
    Me.TabPage3.Controls.Add(Me.Panel59)
    Me.TabPage3.Controls.Add(Me.Panel61)
    Me.TabPage3.Controls.Add(Me.Panel55)
    Me.TabPage3.Controls.Add(Me.Panel65)
    Me.TabPage3.Controls.Add(Me.Panel66)
    Me.TabPage3.Controls.Add(Me.Panel72)
    Me.TabPage3.Controls.Add(Me.Panel56)
    Me.TabPage3.Controls.Add(Me.Panel60)
    Me.TabPage3.Controls.Add(Me.Panel70)
    Me.TabPage3.Controls.Add(Me.Panel79)
    Me.TabPage3.Controls.Add(Me.Panel85)
    Me.TabPage3.Controls.Add(Me.Panel86)
    Me.TabPage3.Controls.Add(Me.Panel87)
    Me.TabPage3.Controls.Add(Me.Panel88)
    Me.TabPage3.Controls.Add(Me.Panel89)
    Me.TabPage3.Controls.Add(Me.Panel90)
    Me.TabPage3.Location = New System.Drawing.Point(4, 22)
    Me.TabPage3.Name = "TabPage3"
    Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
    Me.TabPage3.Size = New System.Drawing.Size(637, 341)
    Me.TabPage3.TabIndex = 2
    Me.TabPage3.Text = "          State/Local Data          "
    Me.Panel81.BackColor = System.Drawing.Color.Transparent
    Me.Panel81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel81.Controls.Add(Me.txtLocalityName2Correct)
    Me.Panel81.Controls.Add(Me.Label111)
    Me.Panel81.Controls.Add(Me.Label112)
    Me.Panel81.Location = New System.Drawing.Point(483, 250)
    Me.Panel81.Name = "Panel81"
    Me.Panel81.Size = New System.Drawing.Size(160, 31)
    Me.Panel81.TabIndex = 1817
    Me.Panel81.TabStop = True
    Me.txtLocalityName2Correct.AcceptsReturn = True
    Me.txtLocalityName2Correct.BackColor = System.Drawing.Color.White
    Me.txtLocalityName2Correct.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.txtLocalityName2Correct.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtLocalityName2Correct.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtLocalityName2Correct.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtLocalityName2Correct.Location = New System.Drawing.Point(18, 13)
    Me.txtLocalityName2Correct.MaxLength = 7
    Me.txtLocalityName2Correct.Name = "txtLocalityName2Correct"
    Me.txtLocalityName2Correct.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtLocalityName2Correct.Size = New System.Drawing.Size(110, 14)
    Me.txtLocalityName2Correct.TabIndex = 0
    Me.Label111.BackColor = System.Drawing.Color.Transparent
    Me.Label111.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label111.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label111.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label111.Location = New System.Drawing.Point(0, -1)
    Me.Label111.Name = "Label111"
    Me.Label111.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label111.Size = New System.Drawing.Size(20, 14)
    Me.Label111.TabIndex = 400
    Me.Label111.Text = "20"
    Me.Label112.BackColor = System.Drawing.Color.Transparent
    Me.Label112.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label112.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
    Me.Label112.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label112.Location = New System.Drawing.Point(18, -1)
    Me.Label112.Name = "Label112"
    Me.Label112.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label112.Size = New System.Drawing.Size(89, 13)
    Me.Label112.TabIndex = 399
    Me.Label112.Text = "Locality name"
    Me.Panel82.BackColor = System.Drawing.Color.Transparent
    Me.Panel82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel82.Controls.Add(Me.Label238)
    Me.Panel82.Controls.Add(Me.txtAmtLocalTax2Correct)
    Me.Panel82.Controls.Add(Me.Label114)
    Me.Panel82.Controls.Add(Me.Label115)
    Me.Panel82.Location = New System.Drawing.Point(483, 220)
    Me.Panel82.Name = "Panel82"
    Me.Panel82.Size = New System.Drawing.Size(160, 31)
    Me.Panel82.TabIndex = 1813
    Me.Panel82.TabStop = True
    Me.Label238.BackColor = System.Drawing.Color.Transparent
    Me.Label238.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label238.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label238.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label238.Location = New System.Drawing.Point(2, 13)
    Me.Label238.Name = "Label238"
    Me.Label238.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label238.Size = New System.Drawing.Size(14, 14)
    Me.Label238.TabIndex = 479
    Me.Label238.Text = "$"
    Me.Label238.TextAlign = System.Drawing.ContentAlignment.TopRight
    Me.txtAmtLocalTax2Correct.AcceptsReturn = True
    Me.txtAmtLocalTax2Correct.BackColor = System.Drawing.Color.White
    Me.txtAmtLocalTax2Correct.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.txtAmtLocalTax2Correct.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtAmtLocalTax2Correct.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtAmtLocalTax2Correct.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtAmtLocalTax2Correct.Location = New System.Drawing.Point(18, 13)
    Me.txtAmtLocalTax2Correct.MaxLength = 13
    Me.txtAmtLocalTax2Correct.Name = "txtAmtLocalTax2Correct"
    Me.txtAmtLocalTax2Correct.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtAmtLocalTax2Correct.Size = New System.Drawing.Size(110, 14)
    Me.txtAmtLocalTax2Correct.TabIndex = 0
    Me.Label114.BackColor = System.Drawing.Color.Transparent
    Me.Label114.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label114.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label114.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label114.Location = New System.Drawing.Point(0, -1)
    Me.Label114.Name = "Label114"
    Me.Label114.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label114.Size = New System.Drawing.Size(20, 14)
    Me.Label114.TabIndex = 400
    Me.Label114.Text = "19"
    Me.Label115.BackColor = System.Drawing.Color.Transparent
    Me.Label115.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label115.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
    Me.Label115.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label115.Location = New System.Drawing.Point(18, -1)
    Me.Label115.Name = "Label115"
    Me.Label115.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label115.Size = New System.Drawing.Size(116, 13)
    Me.Label115.TabIndex = 399
    Me.Label115.Text = "Local income tax"
    Me.Panel83.BackColor = System.Drawing.Color.Transparent
    Me.Panel83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel83.Controls.Add(Me.Label237)
    Me.Panel83.Controls.Add(Me.txtAmtLocalWages2Correct)
    Me.Panel83.Controls.Add(Me.Label117)
    Me.Panel83.Controls.Add(Me.Label116)
    Me.Panel83.Location = New System.Drawing.Point(483, 190)
    Me.Panel83.Name = "Panel83"
    Me.Panel83.Size = New System.Drawing.Size(160, 31)
    Me.Panel83.TabIndex = 1809
    Me.Panel83.TabStop = True
    Me.Label237.BackColor = System.Drawing.Color.Transparent
    Me.Label237.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label237.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label237.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label237.Location = New System.Drawing.Point(2, 13)
    Me.Label237.Name = "Label237"
    Me.Label237.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label237.Size = New System.Drawing.Size(14, 14)
    Me.Label237.TabIndex = 479
    Me.Label237.Text = "$"
    Me.Label237.TextAlign = System.Drawing.ContentAlignment.TopRight
    Me.txtAmtLocalWages2Correct.AcceptsReturn = True
    Me.txtAmtLocalWages2Correct.BackColor = System.Drawing.Color.White
    Me.txtAmtLocalWages2Correct.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.txtAmtLocalWages2Correct.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtAmtLocalWages2Correct.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtAmtLocalWages2Correct.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtAmtLocalWages2Correct.Location = New System.Drawing.Point(18, 13)
    Me.txtAmtLocalWages2Correct.MaxLength = 13
    Me.txtAmtLocalWages2Correct.Name = "txtAmtLocalWages2Correct"
    Me.txtAmtLocalWages2Correct.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtAmtLocalWages2Correct.Size = New System.Drawing.Size(110, 14)
    Me.txtAmtLocalWages2Correct.TabIndex = 0
    Me.Label117.BackColor = System.Drawing.Color.Transparent
    Me.Label117.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label117.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
    Me.Label117.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label117.Location = New System.Drawing.Point(18, -1)
    Me.Label117.Name = "Label117"
    Me.Label117.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label117.Size = New System.Drawing.Size(110, 13)
    Me.Label117.TabIndex = 399
    Me.Label117.Text = "Local wages, tips, etc. "
    Me.Label116.BackColor = System.Drawing.Color.Transparent
    Me.Label116.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label116.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label116.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label116.Location = New System.Drawing.Point(0, -1)
    Me.Label116.Name = "Label116"
    Me.Label116.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label116.Size = New System.Drawing.Size(20, 14)
    Me.Label116.TabIndex = 475
    Me.Label116.Text = "18"
    Me.Panel77.BackColor = System.Drawing.Color.Transparent
    Me.Panel77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel77.Controls.Add(Me.txtLocalityName2Reported)
    Me.Panel77.Controls.Add(Me.Label105)
    Me.Panel77.Controls.Add(Me.Label106)
    Me.Panel77.Location = New System.Drawing.Point(324, 250)
    Me.Panel77.Name = "Panel77"
    Me.Panel77.Size = New System.Drawing.Size(160, 31)
    Me.Panel77.TabIndex = 1816
    Me.Panel77.TabStop = True
    Me.txtLocalityName2Reported.AcceptsReturn = True
    Me.txtLocalityName2Reported.BackColor = System.Drawing.Color.White
    Me.txtLocalityName2Reported.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.txtLocalityName2Reported.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtLocalityName2Reported.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtLocalityName2Reported.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtLocalityName2Reported.Location = New System.Drawing.Point(18, 13)
    Me.txtLocalityName2Reported.MaxLength = 7
    Me.txtLocalityName2Reported.Name = "txtLocalityName2Reported"
    Me.txtLocalityName2Reported.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtLocalityName2Reported.Size = New System.Drawing.Size(110, 14)
    Me.txtLocalityName2Reported.TabIndex = 0
    Me.Label105.BackColor = System.Drawing.Color.Transparent
    Me.Label105.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label105.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label105.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label105.Location = New System.Drawing.Point(0, -1)
    Me.Label105.Name = "Label105"
    Me.Label105.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label105.Size = New System.Drawing.Size(20, 14)
    Me.Label105.TabIndex = 400
    Me.Label105.Text = "20"
    Me.Label106.BackColor = System.Drawing.Color.Transparent
    Me.Label106.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label106.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
    Me.Label106.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label106.Location = New System.Drawing.Point(18, -1)
    Me.Label106.Name = "Label106"
    Me.Label106.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label106.Size = New System.Drawing.Size(89, 13)
    Me.Label106.TabIndex = 399
    Me.Label106.Text = "Locality name"
    Me.Panel78.BackColor = System.Drawing.Color.Transparent
    Me.Panel78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel78.Controls.Add(Me.Label236)
    Me.Panel78.Controls.Add(Me.txtAmtLocalTax2Reported)
    Me.Panel78.Controls.Add(Me.Label107)
    Me.Panel78.Controls.Add(Me.Label108)
    Me.Panel78.Location = New System.Drawing.Point(324, 220)
    Me.Panel78.Name = "Panel78"
    Me.Panel78.Size = New System.Drawing.Size(160, 31)
    Me.Panel78.TabIndex = 1812
    Me.Panel78.TabStop = True
    Me.Label236.BackColor = System.Drawing.Color.Transparent
    Me.Label236.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label236.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label236.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label236.Location = New System.Drawing.Point(2, 13)
    Me.Label236.Name = "Label236"
    Me.Label236.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label236.Size = New System.Drawing.Size(14, 14)
    Me.Label236.TabIndex = 479
    Me.Label236.Text = "$"
    Me.Label236.TextAlign = System.Drawing.ContentAlignment.TopRight
    Me.txtAmtLocalTax2Reported.AcceptsReturn = True
    Me.txtAmtLocalTax2Reported.BackColor = System.Drawing.Color.White
    Me.txtAmtLocalTax2Reported.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.txtAmtLocalTax2Reported.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtAmtLocalTax2Reported.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtAmtLocalTax2Reported.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtAmtLocalTax2Reported.Location = New System.Drawing.Point(18, 13)
    Me.txtAmtLocalTax2Reported.MaxLength = 13
    Me.txtAmtLocalTax2Reported.Name = "txtAmtLocalTax2Reported"
    Me.txtAmtLocalTax2Reported.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtAmtLocalTax2Reported.Size = New System.Drawing.Size(110, 14)
    Me.txtAmtLocalTax2Reported.TabIndex = 0
    Me.Label107.BackColor = System.Drawing.Color.Transparent
    Me.Label107.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label107.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label107.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label107.Location = New System.Drawing.Point(0, -1)
    Me.Label107.Name = "Label107"
    Me.Label107.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label107.Size = New System.Drawing.Size(20, 14)
    Me.Label107.TabIndex = 400
    Me.Label107.Text = "19"
    Me.Label108.BackColor = System.Drawing.Color.Transparent
    Me.Label108.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label108.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
    Me.Label108.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label108.Location = New System.Drawing.Point(18, -1)
    Me.Label108.Name = "Label108"
    Me.Label108.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label108.Size = New System.Drawing.Size(116, 13)
    Me.Label108.TabIndex = 399
    Me.Label108.Text = "Local income tax"
    Me.Panel80.BackColor = System.Drawing.Color.Transparent
    Me.Panel80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel80.Controls.Add(Me.Label235)
    Me.Panel80.Controls.Add(Me.txtAmtLocalWages2Reported)
    Me.Panel80.Controls.Add(Me.Label110)
    Me.Panel80.Controls.Add(Me.Label109)
    Me.Panel80.Location = New System.Drawing.Point(324, 190)
    Me.Panel80.Name = "Panel80"
    Me.Panel80.Size = New System.Drawing.Size(160, 31)
    Me.Panel80.TabIndex = 1808
    Me.Panel80.TabStop = True
    Me.Label235.BackColor = System.Drawing.Color.Transparent
    Me.Label235.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label235.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label235.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label235.Location = New System.Drawing.Point(2, 13)
    Me.Label235.Name = "Label235"
    Me.Label235.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label235.Size = New System.Drawing.Size(14, 14)
    Me.Label235.TabIndex = 479
    Me.Label235.Text = "$"
    Me.Label235.TextAlign = System.Drawing.ContentAlignment.TopRight
    Me.txtAmtLocalWages2Reported.AcceptsReturn = True
    Me.txtAmtLocalWages2Reported.BackColor = System.Drawing.Color.White
    Me.txtAmtLocalWages2Reported.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.txtAmtLocalWages2Reported.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtAmtLocalWages2Reported.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtAmtLocalWages2Reported.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtAmtLocalWages2Reported.Location = New System.Drawing.Point(18, 13)
    Me.txtAmtLocalWages2Reported.MaxLength = 13
    Me.txtAmtLocalWages2Reported.Name = "txtAmtLocalWages2Reported"
    Me.txtAmtLocalWages2Reported.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtAmtLocalWages2Reported.Size = New System.Drawing.Size(110, 14)
    Me.txtAmtLocalWages2Reported.TabIndex = 0
    Me.Label110.BackColor = System.Drawing.Color.Transparent
    Me.Label110.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label110.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
    Me.Label110.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label110.Location = New System.Drawing.Point(18, -1)
    Me.Label110.Name = "Label110"
    Me.Label110.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label110.Size = New System.Drawing.Size(110, 13)
    Me.Label110.TabIndex = 399
    Me.Label110.Text = "Local wages, tips, etc. "
    Me.Label109.BackColor = System.Drawing.Color.Transparent
    Me.Label109.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label109.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label109.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label109.Location = New System.Drawing.Point(0, -1)
    Me.Label109.Name = "Label109"
    Me.Label109.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label109.Size = New System.Drawing.Size(20, 14)
    Me.Label109.TabIndex = 475
    Me.Label109.Text = "18"
    Me.Panel62.BackColor = System.Drawing.Color.Transparent
    Me.Panel62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel62.Controls.Add(Me.txtLocalityName1Correct)
    Me.Panel62.Controls.Add(Me.Label94)
    Me.Panel62.Controls.Add(Me.Label96)
    Me.Panel62.Location = New System.Drawing.Point(165, 250)
    Me.Panel62.Name = "Panel62"
    Me.Panel62.Size = New System.Drawing.Size(160, 31)
    Me.Panel62.TabIndex = 1815
    Me.Panel62.TabStop = True
    Me.txtLocalityName1Correct.AcceptsReturn = True
    Me.txtLocalityName1Correct.BackColor = System.Drawing.Color.White
    Me.txtLocalityName1Correct.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.txtLocalityName1Correct.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtLocalityName1Correct.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtLocalityName1Correct.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtLocalityName1Correct.Location = New System.Drawing.Point(18, 13)
    Me.txtLocalityName1Correct.MaxLength = 7
    Me.txtLocalityName1Correct.Name = "txtLocalityName1Correct"
    Me.txtLocalityName1Correct.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtLocalityName1Correct.Size = New System.Drawing.Size(110, 14)
    Me.txtLocalityName1Correct.TabIndex = 0
    Me.Label94.BackColor = System.Drawing.Color.Transparent
    Me.Label94.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label94.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label94.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label94.Location = New System.Drawing.Point(0, -1)
    Me.Label94.Name = "Label94"
    Me.Label94.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label94.Size = New System.Drawing.Size(20, 14)
    Me.Label94.TabIndex = 400
    Me.Label94.Text = "20"
    Me.Label96.BackColor = System.Drawing.Color.Transparent
    Me.Label96.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label96.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
    Me.Label96.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label96.Location = New System.Drawing.Point(18, -1)
    Me.Label96.Name = "Label96"
    Me.Label96.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label96.Size = New System.Drawing.Size(89, 13)
    Me.Label96.TabIndex = 399
    Me.Label96.Text = "Locality name"
    Me.Panel52.BackColor = System.Drawing.Color.Transparent
    Me.Panel52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel52.Controls.Add(Me.txtLocalityName1Reported)
    Me.Panel52.Controls.Add(Me.Label75)
    Me.Panel52.Controls.Add(Me.Label79)
    Me.Panel52.Location = New System.Drawing.Point(6, 250)
    Me.Panel52.Name = "Panel52"
    Me.Panel52.Size = New System.Drawing.Size(160, 31)
    Me.Panel52.TabIndex = 1814
    Me.Panel52.TabStop = True
    Me.txtLocalityName1Reported.AcceptsReturn = True
    Me.txtLocalityName1Reported.BackColor = System.Drawing.Color.White
    Me.txtLocalityName1Reported.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.txtLocalityName1Reported.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtLocalityName1Reported.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtLocalityName1Reported.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtLocalityName1Reported.Location = New System.Drawing.Point(18, 13)
    Me.txtLocalityName1Reported.MaxLength = 7
    Me.txtLocalityName1Reported.Name = "txtLocalityName1Reported"
    Me.txtLocalityName1Reported.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtLocalityName1Reported.Size = New System.Drawing.Size(110, 14)
    Me.txtLocalityName1Reported.TabIndex = 0
    Me.Label75.BackColor = System.Drawing.Color.Transparent
    Me.Label75.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label75.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label75.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label75.Location = New System.Drawing.Point(0, -1)
    Me.Label75.Name = "Label75"
    Me.Label75.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label75.Size = New System.Drawing.Size(20, 14)
    Me.Label75.TabIndex = 400
    Me.Label75.Text = "20"
    Me.Label79.BackColor = System.Drawing.Color.Transparent
    Me.Label79.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label79.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
    Me.Label79.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label79.Location = New System.Drawing.Point(18, -1)
    Me.Label79.Name = "Label79"
    Me.Label79.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label79.Size = New System.Drawing.Size(89, 13)
    Me.Label79.TabIndex = 399
    Me.Label79.Text = "Locality name"
    Me.Panel53.BackColor = System.Drawing.Color.Transparent
    Me.Panel53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel53.Controls.Add(Me.Label227)
    Me.Panel53.Controls.Add(Me.txtAmtLocalTax1Reported)
    Me.Panel53.Controls.Add(Me.Label85)
    Me.Panel53.Controls.Add(Me.Label87)
    Me.Panel53.Location = New System.Drawing.Point(6, 220)
    Me.Panel53.Name = "Panel53"
    Me.Panel53.Size = New System.Drawing.Size(160, 31)
    Me.Panel53.TabIndex = 1810
    Me.Panel53.TabStop = True
    Me.Label227.BackColor = System.Drawing.Color.Transparent
    Me.Label227.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label227.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label227.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label227.Location = New System.Drawing.Point(2, 13)
    Me.Label227.Name = "Label227"
    Me.Label227.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label227.Size = New System.Drawing.Size(14, 14)
    Me.Label227.TabIndex = 479
    Me.Label227.Text = "$"
    Me.Label227.TextAlign = System.Drawing.ContentAlignment.TopRight
    Me.txtAmtLocalTax1Reported.AcceptsReturn = True
    Me.txtAmtLocalTax1Reported.BackColor = System.Drawing.Color.White
    Me.txtAmtLocalTax1Reported.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.txtAmtLocalTax1Reported.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtAmtLocalTax1Reported.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtAmtLocalTax1Reported.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtAmtLocalTax1Reported.Location = New System.Drawing.Point(18, 13)
    Me.txtAmtLocalTax1Reported.MaxLength = 13
    Me.txtAmtLocalTax1Reported.Name = "txtAmtLocalTax1Reported"
    Me.txtAmtLocalTax1Reported.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtAmtLocalTax1Reported.Size = New System.Drawing.Size(110, 14)
    Me.txtAmtLocalTax1Reported.TabIndex = 0
    Me.Label85.BackColor = System.Drawing.Color.Transparent
    Me.Label85.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label85.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label85.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label85.Location = New System.Drawing.Point(0, -1)
    Me.Label85.Name = "Label85"
    Me.Label85.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label85.Size = New System.Drawing.Size(20, 14)
    Me.Label85.TabIndex = 400
    Me.Label85.Text = "19"
    Me.Label87.BackColor = System.Drawing.Color.Transparent
    Me.Label87.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label87.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
    Me.Label87.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label87.Location = New System.Drawing.Point(18, -1)
    Me.Label87.Name = "Label87"
    Me.Label87.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label87.Size = New System.Drawing.Size(116, 13)
    Me.Label87.TabIndex = 399
    Me.Label87.Text = "Local income tax"
    Me.Panel63.BackColor = System.Drawing.Color.Transparent
    Me.Panel63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel63.Controls.Add(Me.Label232)
    Me.Panel63.Controls.Add(Me.txtAmtLocalTax1Correct)
    Me.Panel63.Controls.Add(Me.Label100)
    Me.Panel63.Controls.Add(Me.Label101)
    Me.Panel63.Location = New System.Drawing.Point(165, 220)
    Me.Panel63.Name = "Panel63"
    Me.Panel63.Size = New System.Drawing.Size(160, 31)
    Me.Panel63.TabIndex = 1811
    Me.Panel63.TabStop = True
    Me.Label232.BackColor = System.Drawing.Color.Transparent
    Me.Label232.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label232.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label232.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label232.Location = New System.Drawing.Point(2, 13)
    Me.Label232.Name = "Label232"
    Me.Label232.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label232.Size = New System.Drawing.Size(14, 14)
    Me.Label232.TabIndex = 479
    Me.Label232.Text = "$"
    Me.Label232.TextAlign = System.Drawing.ContentAlignment.TopRight
    Me.txtAmtLocalTax1Correct.AcceptsReturn = True
    Me.txtAmtLocalTax1Correct.BackColor = System.Drawing.Color.White
    Me.txtAmtLocalTax1Correct.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.txtAmtLocalTax1Correct.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtAmtLocalTax1Correct.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtAmtLocalTax1Correct.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtAmtLocalTax1Correct.Location = New System.Drawing.Point(18, 13)
    Me.txtAmtLocalTax1Correct.MaxLength = 13
    Me.txtAmtLocalTax1Correct.Name = "txtAmtLocalTax1Correct"
    Me.txtAmtLocalTax1Correct.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtAmtLocalTax1Correct.Size = New System.Drawing.Size(110, 14)
    Me.txtAmtLocalTax1Correct.TabIndex = 0
    Me.Label100.BackColor = System.Drawing.Color.Transparent
    Me.Label100.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label100.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label100.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label100.Location = New System.Drawing.Point(0, -1)
    Me.Label100.Name = "Label100"
    Me.Label100.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label100.Size = New System.Drawing.Size(20, 14)
    Me.Label100.TabIndex = 400
    Me.Label100.Text = "19"
    Me.Label101.BackColor = System.Drawing.Color.Transparent
    Me.Label101.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label101.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
    Me.Label101.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label101.Location = New System.Drawing.Point(18, -1)
    Me.Label101.Name = "Label101"
    Me.Label101.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label101.Size = New System.Drawing.Size(116, 13)
    Me.Label101.TabIndex = 399
    Me.Label101.Text = "Local income tax"
    Me.Panel54.BackColor = System.Drawing.Color.Transparent
    Me.Panel54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel54.Controls.Add(Me.Label226)
    Me.Panel54.Controls.Add(Me.txtAmtLocalWages1Reported)
    Me.Panel54.Controls.Add(Me.Label89)
    Me.Panel54.Controls.Add(Me.Label92)
    Me.Panel54.Location = New System.Drawing.Point(6, 190)
    Me.Panel54.Name = "Panel54"
    Me.Panel54.Size = New System.Drawing.Size(160, 31)
    Me.Panel54.TabIndex = 1806
    Me.Panel54.TabStop = True
    Me.Label226.BackColor = System.Drawing.Color.Transparent
    Me.Label226.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label226.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label226.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label226.Location = New System.Drawing.Point(2, 13)
    Me.Label226.Name = "Label226"
    Me.Label226.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label226.Size = New System.Drawing.Size(14, 14)
    Me.Label226.TabIndex = 479
    Me.Label226.Text = "$"
    Me.Label226.TextAlign = System.Drawing.ContentAlignment.TopRight
    Me.txtAmtLocalWages1Reported.AcceptsReturn = True
    Me.txtAmtLocalWages1Reported.BackColor = System.Drawing.Color.White
    Me.txtAmtLocalWages1Reported.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.txtAmtLocalWages1Reported.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtAmtLocalWages1Reported.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtAmtLocalWages1Reported.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtAmtLocalWages1Reported.Location = New System.Drawing.Point(18, 13)
    Me.txtAmtLocalWages1Reported.MaxLength = 13
    Me.txtAmtLocalWages1Reported.Name = "txtAmtLocalWages1Reported"
    Me.txtAmtLocalWages1Reported.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtAmtLocalWages1Reported.Size = New System.Drawing.Size(110, 14)
    Me.txtAmtLocalWages1Reported.TabIndex = 0
    Me.Label89.BackColor = System.Drawing.Color.Transparent
    Me.Label89.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label89.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
    Me.Label89.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label89.Location = New System.Drawing.Point(18, -1)
    Me.Label89.Name = "Label89"
    Me.Label89.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label89.Size = New System.Drawing.Size(110, 13)
    Me.Label89.TabIndex = 399
    Me.Label89.Text = "Local wages, tips, etc. "
    Me.Label92.BackColor = System.Drawing.Color.Transparent
    Me.Label92.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label92.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label92.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label92.Location = New System.Drawing.Point(0, -1)
    Me.Label92.Name = "Label92"
    Me.Label92.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label92.Size = New System.Drawing.Size(20, 14)
    Me.Label92.TabIndex = 475
    Me.Label92.Text = "18"
    Me.Panel64.BackColor = System.Drawing.Color.Transparent
    Me.Panel64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel64.Controls.Add(Me.Label231)
    Me.Panel64.Controls.Add(Me.txtAmtLocalWages1Correct)
    Me.Panel64.Controls.Add(Me.Label103)
    Me.Panel64.Controls.Add(Me.Label102)
    Me.Panel64.Location = New System.Drawing.Point(165, 190)
    Me.Panel64.Name = "Panel64"
    Me.Panel64.Size = New System.Drawing.Size(160, 31)
    Me.Panel64.TabIndex = 1807
    Me.Panel64.TabStop = True
    Me.Label231.BackColor = System.Drawing.Color.Transparent
    Me.Label231.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label231.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label231.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label231.Location = New System.Drawing.Point(2, 13)
    Me.Label231.Name = "Label231"
    Me.Label231.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label231.Size = New System.Drawing.Size(14, 14)
    Me.Label231.TabIndex = 479
    Me.Label231.Text = "$"
    Me.Label231.TextAlign = System.Drawing.ContentAlignment.TopRight
    Me.txtAmtLocalWages1Correct.AcceptsReturn = True
    Me.txtAmtLocalWages1Correct.BackColor = System.Drawing.Color.White
    Me.txtAmtLocalWages1Correct.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.txtAmtLocalWages1Correct.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtAmtLocalWages1Correct.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtAmtLocalWages1Correct.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtAmtLocalWages1Correct.Location = New System.Drawing.Point(18, 13)
    Me.txtAmtLocalWages1Correct.MaxLength = 13
    Me.txtAmtLocalWages1Correct.Name = "txtAmtLocalWages1Correct"
    Me.txtAmtLocalWages1Correct.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtAmtLocalWages1Correct.Size = New System.Drawing.Size(110, 14)
    Me.txtAmtLocalWages1Correct.TabIndex = 0
    Me.Label103.BackColor = System.Drawing.Color.Transparent
    Me.Label103.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label103.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
    Me.Label103.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label103.Location = New System.Drawing.Point(18, -1)
    Me.Label103.Name = "Label103"
    Me.Label103.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label103.Size = New System.Drawing.Size(110, 13)
    Me.Label103.TabIndex = 399
    Me.Label103.Text = "Local wages, tips, etc. "
    Me.Label102.BackColor = System.Drawing.Color.Transparent
    Me.Label102.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label102.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label102.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label102.Location = New System.Drawing.Point(0, -1)
    Me.Label102.Name = "Label102"
    Me.Label102.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label102.Size = New System.Drawing.Size(20, 14)
    Me.Label102.TabIndex = 475
    Me.Label102.Text = "18"
    Me.Panel73.BackColor = System.Drawing.Color.Transparent
    Me.Panel73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel73.Controls.Add(Me.Label239)
    Me.Panel73.Controls.Add(Me.txtAmtStateTax2Correct)
    Me.Panel73.Controls.Add(Me.Label95)
    Me.Panel73.Controls.Add(Me.Label205)
    Me.Panel73.Location = New System.Drawing.Point(483, 127)
    Me.Panel73.Name = "Panel73"
    Me.Panel73.Size = New System.Drawing.Size(160, 31)
    Me.Panel73.TabIndex = 1805
    Me.Panel73.TabStop = True
    Me.Label239.BackColor = System.Drawing.Color.Transparent
    Me.Label239.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label239.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label239.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label239.Location = New System.Drawing.Point(2, 13)
    Me.Label239.Name = "Label239"
    Me.Label239.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label239.Size = New System.Drawing.Size(14, 14)
    Me.Label239.TabIndex = 479
    Me.Label239.Text = "$"
    Me.Label239.TextAlign = System.Drawing.ContentAlignment.TopRight
    Me.txtAmtStateTax2Correct.AcceptsReturn = True
    Me.txtAmtStateTax2Correct.BackColor = System.Drawing.Color.White
    Me.txtAmtStateTax2Correct.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.txtAmtStateTax2Correct.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtAmtStateTax2Correct.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtAmtStateTax2Correct.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtAmtStateTax2Correct.Location = New System.Drawing.Point(18, 13)
    Me.txtAmtStateTax2Correct.MaxLength = 13
    Me.txtAmtStateTax2Correct.Name = "txtAmtStateTax2Correct"
    Me.txtAmtStateTax2Correct.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtAmtStateTax2Correct.Size = New System.Drawing.Size(110, 14)
    Me.txtAmtStateTax2Correct.TabIndex = 0
    Me.Label95.BackColor = System.Drawing.Color.Transparent
    Me.Label95.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label95.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
    Me.Label95.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label95.Location = New System.Drawing.Point(18, -1)
    Me.Label95.Name = "Label95"
    Me.Label95.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label95.Size = New System.Drawing.Size(89, 13)
    Me.Label95.TabIndex = 399
    Me.Label95.Text = "State income tax "
    Me.Label205.BackColor = System.Drawing.Color.Transparent
    Me.Label205.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label205.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label205.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label205.Location = New System.Drawing.Point(0, -1)
    Me.Label205.Name = "Label205"
    Me.Label205.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label205.Size = New System.Drawing.Size(22, 14)
    Me.Label205.TabIndex = 475
    Me.Label205.Text = "17"
    Me.Panel74.BackColor = System.Drawing.Color.Transparent
    Me.Panel74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel74.Controls.Add(Me.Label240)
    Me.Panel74.Controls.Add(Me.txtAmtStateWages2Correct)
    Me.Panel74.Controls.Add(Me.Label98)
    Me.Panel74.Controls.Add(Me.Label202)
    Me.Panel74.Location = New System.Drawing.Point(483, 97)
    Me.Panel74.Name = "Panel74"
    Me.Panel74.Size = New System.Drawing.Size(160, 31)
    Me.Panel74.TabIndex = 1804
    Me.Panel74.TabStop = True
    Me.Label240.BackColor = System.Drawing.Color.Transparent
    Me.Label240.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label240.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label240.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label240.Location = New System.Drawing.Point(2, 13)
    Me.Label240.Name = "Label240"
    Me.Label240.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label240.Size = New System.Drawing.Size(14, 14)
    Me.Label240.TabIndex = 479
    Me.Label240.Text = "$"
    Me.Label240.TextAlign = System.Drawing.ContentAlignment.TopRight
    Me.txtAmtStateWages2Correct.AcceptsReturn = True
    Me.txtAmtStateWages2Correct.BackColor = System.Drawing.Color.White
    Me.txtAmtStateWages2Correct.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.txtAmtStateWages2Correct.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtAmtStateWages2Correct.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtAmtStateWages2Correct.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtAmtStateWages2Correct.Location = New System.Drawing.Point(18, 13)
    Me.txtAmtStateWages2Correct.MaxLength = 13
    Me.txtAmtStateWages2Correct.Name = "txtAmtStateWages2Correct"
    Me.txtAmtStateWages2Correct.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtAmtStateWages2Correct.Size = New System.Drawing.Size(110, 14)
    Me.txtAmtStateWages2Correct.TabIndex = 0
    Me.Label98.BackColor = System.Drawing.Color.Transparent
    Me.Label98.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label98.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
    Me.Label98.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label98.Location = New System.Drawing.Point(18, -1)
    Me.Label98.Name = "Label98"
    Me.Label98.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label98.Size = New System.Drawing.Size(116, 13)
    Me.Label98.TabIndex = 399
    Me.Label98.Text = "State wages, tips, etc."
    Me.Label202.BackColor = System.Drawing.Color.Transparent
    Me.Label202.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label202.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label202.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Label202.Location = New System.Drawing.Point(0, -1)
    Me.Label202.Name = "Label202"
    Me.Label202.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label202.Size = New System.Drawing.Size(20, 14)
    Me.Label202.TabIndex = 475
    Me.Label202.Text = "16"
    Me.Panel75.BackColor = System.Drawing.Color.Transparent
    Me.Panel75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel75.Controls.Add(Me.txtStateId2Correct)
    Me.Panel75.Controls.Add(Me.Label99)
    Me.Panel75.Location = New System.Drawing.Point(483, 67)
    Me.Panel75.Name = "Panel75"
    Me.Panel75.Size = New System.Drawing.Size(160, 31)
    Me.Panel75.TabIndex = 1803
    Me.Panel75.TabStop = True
    Me.txtStateId2Correct.AcceptsReturn = True
    Me.txtStateId2Correct.BackColor = System.Drawing.Color.White
    Me.txtStateId2Correct.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.txtStateId2Correct.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtStateId2Correct.Font = New System.Drawing.Font("Courier New", 9.0!)
    Me.txtStateId2Correct.ForeColor = System.Drawing.SystemColors.WindowText
  End Sub
End Class
