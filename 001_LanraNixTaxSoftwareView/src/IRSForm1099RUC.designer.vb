Partial Class IrsForm1099RUC
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        chkIsVoid = New System.Windows.Forms.CheckBox()
        Label36 = New System.Windows.Forms.Label()
        chkIsCorrected = New System.Windows.Forms.CheckBox()
        Label4 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label37 = New System.Windows.Forms.Label()
        Panel2 = New System.Windows.Forms.Panel()
        txtFilerName = New System.Windows.Forms.TextBox()
        txtFilerAddressLine1 = New System.Windows.Forms.TextBox()
        txtFilerAddressLine2 = New System.Windows.Forms.TextBox()
        txtFilerAddressCityStateZip = New System.Windows.Forms.TextBox()
        txtFilerPhone = New System.Windows.Forms.TextBox()
        Panel9 = New System.Windows.Forms.Panel()
        txtFederalNum = New System.Windows.Forms.TextBox()
        Label26 = New System.Windows.Forms.Label()
        Panel10 = New System.Windows.Forms.Panel()
        txtTaxpayerNo = New System.Windows.Forms.TextBox()
        Label33 = New System.Windows.Forms.Label()
        Panel5 = New System.Windows.Forms.Panel()
        txtCompanyName = New System.Windows.Forms.TextBox()
        txtRecipientNameSuffix = New System.Windows.Forms.TextBox()
        Label43 = New System.Windows.Forms.Label()
        txtRecipientNameFirst = New System.Windows.Forms.TextBox()
        txtRecipientNameLast = New System.Windows.Forms.TextBox()
        txtRecipientNameMiddleInitial = New System.Windows.Forms.TextBox()
        Panel16 = New System.Windows.Forms.Panel()
        Label56 = New System.Windows.Forms.Label()
        txtRecipientAddressLine1 = New System.Windows.Forms.TextBox()
        txtRecipientAddressLine2 = New System.Windows.Forms.TextBox()
        Label41 = New System.Windows.Forms.Label()
        txtRecipientAddressCityStateZip = New System.Windows.Forms.TextBox()
        Label45 = New System.Windows.Forms.Label()
        lblTaxCount = New System.Windows.Forms.Label()
        Panel24 = New System.Windows.Forms.Panel()
        lblFormYear = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label22 = New System.Windows.Forms.Label()
        Panel3 = New System.Windows.Forms.Panel()
        Label31 = New System.Windows.Forms.Label()
        Label82 = New System.Windows.Forms.Label()
        Label83 = New System.Windows.Forms.Label()
        txtAmtGrossDistribution = New System.Windows.Forms.TextBox()
        Panel33 = New System.Windows.Forms.Panel()
        Label84 = New System.Windows.Forms.Label()
        Label85 = New System.Windows.Forms.Label()
        Label86 = New System.Windows.Forms.Label()
        txtAmtTaxable = New System.Windows.Forms.TextBox()
        Panel1 = New System.Windows.Forms.Panel()
        Label9 = New System.Windows.Forms.Label()
        Label30 = New System.Windows.Forms.Label()
        chkIsNotDetermined = New System.Windows.Forms.CheckBox()
        Label12 = New System.Windows.Forms.Label()
        chkIsTotalDistribution = New System.Windows.Forms.CheckBox()
        Panel34 = New System.Windows.Forms.Panel()
        Label87 = New System.Windows.Forms.Label()
        Label88 = New System.Windows.Forms.Label()
        Label89 = New System.Windows.Forms.Label()
        txtAmtCapitalGain = New System.Windows.Forms.TextBox()
        Panel17 = New System.Windows.Forms.Panel()
        Label11 = New System.Windows.Forms.Label()
        Label27 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        txtAmtFederalTax = New System.Windows.Forms.TextBox()
        TextBox4 = New System.Windows.Forms.TextBox()
        Panel11 = New System.Windows.Forms.Panel()
        Label17 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        txtAmtInsurance = New System.Windows.Forms.TextBox()
        Panel18 = New System.Windows.Forms.Panel()
        lblClientId = New System.Windows.Forms.TextBox()
        Label24 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        txtAmtSecurities = New System.Windows.Forms.TextBox()
        Label24_8 = New System.Windows.Forms.Label()
        Panel4 = New System.Windows.Forms.Panel()
        Label5 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        txtDistributionCode = New System.Windows.Forms.TextBox()
        Label10 = New System.Windows.Forms.Label()
        chkIsIRASEPSIMPLE = New System.Windows.Forms.CheckBox()
        Panel12 = New System.Windows.Forms.Panel()
        Label20 = New System.Windows.Forms.Label()
        Label29 = New System.Windows.Forms.Label()
        Label21 = New System.Windows.Forms.Label()
        txtAmtOther = New System.Windows.Forms.TextBox()
        txtPercentOther = New System.Windows.Forms.TextBox()
        Label32 = New System.Windows.Forms.Label()
        TextBox9 = New System.Windows.Forms.TextBox()
        Panel19 = New System.Windows.Forms.Panel()
        Label50 = New System.Windows.Forms.Label()
        Label51 = New System.Windows.Forms.Label()
        txtYourPercentage = New System.Windows.Forms.TextBox()
        Label49 = New System.Windows.Forms.Label()
        Panel14 = New System.Windows.Forms.Panel()
        Label35 = New System.Windows.Forms.Label()
        Label39 = New System.Windows.Forms.Label()
        Label25 = New System.Windows.Forms.Label()
        txtAmtTotalContribution = New System.Windows.Forms.TextBox()
        Panel7 = New System.Windows.Forms.Panel()
        Label38 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Panel6 = New System.Windows.Forms.Panel()
        Panel30 = New System.Windows.Forms.Panel()
        Label75 = New System.Windows.Forms.Label()
        Label76 = New System.Windows.Forms.Label()
        Label48 = New System.Windows.Forms.Label()
        txtAmtToIRR = New System.Windows.Forms.TextBox()
        Panel31 = New System.Windows.Forms.Panel()
        Label74 = New System.Windows.Forms.Label()
        Label77 = New System.Windows.Forms.Label()
        txtFirstYearOfRoth = New System.Windows.Forms.TextBox()
        Panel22 = New System.Windows.Forms.Panel()
        Label58 = New System.Windows.Forms.Label()
        Label59 = New System.Windows.Forms.Label()
        chkIsFATCA = New System.Windows.Forms.CheckBox()
        Panel32 = New System.Windows.Forms.Panel()
        Label78 = New System.Windows.Forms.Label()
        txtAccountNumber = New System.Windows.Forms.TextBox()
        Panel13 = New System.Windows.Forms.Panel()
        Label23 = New System.Windows.Forms.Label()
        Label34 = New System.Windows.Forms.Label()
        dtpPaymentDate = New System.Windows.Forms.TextBox()
        TextBox5 = New System.Windows.Forms.TextBox()
        Panel20 = New System.Windows.Forms.Panel()
        Label28 = New System.Windows.Forms.Label()
        Label40 = New System.Windows.Forms.Label()
        Label44 = New System.Windows.Forms.Label()
        txtStateTaxWithheld1 = New System.Windows.Forms.TextBox()
        txtStateTaxWithheld2 = New System.Windows.Forms.TextBox()
        Panel21 = New System.Windows.Forms.Panel()
        Label46 = New System.Windows.Forms.Label()
        Label47 = New System.Windows.Forms.Label()
        txtState1 = New System.Windows.Forms.TextBox()
        txtStateIdNo1 = New System.Windows.Forms.TextBox()
        txtState2 = New System.Windows.Forms.TextBox()
        txtStateIdNo2 = New System.Windows.Forms.TextBox()
        Panel23 = New System.Windows.Forms.Panel()
        Label53 = New System.Windows.Forms.Label()
        Label54 = New System.Windows.Forms.Label()
        Label42 = New System.Windows.Forms.Label()
        txtStateDistribution1 = New System.Windows.Forms.TextBox()
        txtStateDistribution2 = New System.Windows.Forms.TextBox()
        Panel25 = New System.Windows.Forms.Panel()
        Label55 = New System.Windows.Forms.Label()
        Label57 = New System.Windows.Forms.Label()
        Label60 = New System.Windows.Forms.Label()
        txtLocalTaxWithheld1 = New System.Windows.Forms.TextBox()
        txtLocalTaxWithheld2 = New System.Windows.Forms.TextBox()
        Panel8 = New System.Windows.Forms.Panel()
        Label52 = New System.Windows.Forms.Label()
        Label90 = New System.Windows.Forms.Label()
        txtLocal1 = New System.Windows.Forms.TextBox()
        txtLocal2 = New System.Windows.Forms.TextBox()
        Panel15 = New System.Windows.Forms.Panel()
        Label61 = New System.Windows.Forms.Label()
        Label62 = New System.Windows.Forms.Label()
        Label63 = New System.Windows.Forms.Label()
        txtLocalDistribution1 = New System.Windows.Forms.TextBox()
        txtLocalDistribution2 = New System.Windows.Forms.TextBox()
        lblInstruction = New System.Windows.Forms.Label()
        Label64 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        lblEfileMsg = New System.Windows.Forms.Label()
        Panel2.SuspendLayout()
        Panel9.SuspendLayout()
        Panel10.SuspendLayout()
        Panel5.SuspendLayout()
        Panel16.SuspendLayout()
        Panel24.SuspendLayout()
        Panel3.SuspendLayout()
        Panel33.SuspendLayout()
        Panel1.SuspendLayout()
        Panel34.SuspendLayout()
        Panel17.SuspendLayout()
        Panel11.SuspendLayout()
        Panel18.SuspendLayout()
        Panel4.SuspendLayout()
        Panel12.SuspendLayout()
        Panel19.SuspendLayout()
        Panel14.SuspendLayout()
        Panel7.SuspendLayout()
        Panel6.SuspendLayout()
        Panel30.SuspendLayout()
        Panel31.SuspendLayout()
        Panel22.SuspendLayout()
        Panel32.SuspendLayout()
        Panel13.SuspendLayout()
        Panel20.SuspendLayout()
        Panel21.SuspendLayout()
        Panel23.SuspendLayout()
        Panel25.SuspendLayout()
        Panel8.SuspendLayout()
        Panel15.SuspendLayout()
        SuspendLayout()
        ' 
        ' chkIsVoid
        ' 
        chkIsVoid.AutoSize = True
        chkIsVoid.Enabled = False
        chkIsVoid.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold)
        chkIsVoid.Location = New System.Drawing.Point(187, 8)
        chkIsVoid.Name = "chkIsVoid"
        chkIsVoid.Size = New System.Drawing.Size(15, 14)
        chkIsVoid.TabIndex = 433
        chkIsVoid.TabStop = False
        chkIsVoid.UseVisualStyleBackColor = True
        ' 
        ' Label36
        ' 
        Label36.AutoSize = True
        Label36.BackColor = System.Drawing.Color.Transparent
        Label36.Cursor = System.Windows.Forms.Cursors.Default
        Label36.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label36.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label36.Location = New System.Drawing.Point(206, 6)
        Label36.Name = "Label36"
        Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label36.Size = New System.Drawing.Size(39, 16)
        Label36.TabIndex = 301
        Label36.Text = "VOID"
        ' 
        ' chkIsCorrected
        ' 
        chkIsCorrected.AutoSize = True
        chkIsCorrected.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold)
        chkIsCorrected.Location = New System.Drawing.Point(306, 8)
        chkIsCorrected.Name = "chkIsCorrected"
        chkIsCorrected.Size = New System.Drawing.Size(15, 14)
        chkIsCorrected.TabIndex = 434
        chkIsCorrected.TabStop = False
        chkIsCorrected.UseVisualStyleBackColor = True
        ' 
        ' Label4
        ' 
        Label4.AutoSize = True
        Label4.BackColor = System.Drawing.Color.Transparent
        Label4.Cursor = System.Windows.Forms.Cursors.Default
        Label4.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label4.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label4.Location = New System.Drawing.Point(327, 6)
        Label4.Name = "Label4"
        Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label4.Size = New System.Drawing.Size(88, 16)
        Label4.TabIndex = 302
        Label4.Text = "CORRECTED"
        ' 
        ' Label3
        ' 
        Label3.BackColor = System.Drawing.Color.Transparent
        Label3.Cursor = System.Windows.Forms.Cursors.Default
        Label3.Font = New System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label3.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label3.Location = New System.Drawing.Point(7, 7)
        Label3.Name = "Label3"
        Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label3.Size = New System.Drawing.Size(50, 20)
        Label3.TabIndex = 303
        Label3.Text = "Form"
        ' 
        ' Label2
        ' 
        Label2.BackColor = System.Drawing.Color.Transparent
        Label2.Cursor = System.Windows.Forms.Cursors.Default
        Label2.Font = New System.Drawing.Font("Arial", 14.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label2.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label2.Location = New System.Drawing.Point(57, 3)
        Label2.Name = "Label2"
        Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label2.Size = New System.Drawing.Size(109, 24)
        Label2.TabIndex = 304
        Label2.Text = "1099-R"
        ' 
        ' Label19
        ' 
        Label19.BackColor = System.Drawing.Color.Transparent
        Label19.Cursor = System.Windows.Forms.Cursors.Default
        Label19.Font = New System.Drawing.Font("Arial", 6.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label19.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label19.Location = New System.Drawing.Point(427, 30)
        Label19.Name = "Label19"
        Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label19.Size = New System.Drawing.Size(116, 14)
        Label19.TabIndex = 305
        Label19.Text = "OMB No. 1545-0119"
        Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        ' 
        ' Label8
        ' 
        Label8.BackColor = System.Drawing.Color.Transparent
        Label8.Cursor = System.Windows.Forms.Cursors.Default
        Label8.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label8.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label8.Location = New System.Drawing.Point(556, 27)
        Label8.Name = "Label8"
        Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label8.Size = New System.Drawing.Size(174, 78)
        Label8.TabIndex = 306
        Label8.Text = "Distributions From" & ControlChars.CrLf & "Pensions, Annuities," & ControlChars.CrLf & "Retirement or" & ControlChars.CrLf & "Profit-Sharing" & ControlChars.CrLf & "Plans, IRAs," & ControlChars.CrLf & "Insurance Contracts, etc."
        Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        ' 
        ' Label37
        ' 
        Label37.BackColor = System.Drawing.Color.Transparent
        Label37.Cursor = System.Windows.Forms.Cursors.Default
        Label37.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label37.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label37.Location = New System.Drawing.Point(5, 27)
        Label37.Name = "Label37"
        Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label37.Size = New System.Drawing.Size(272, 26)
        Label37.TabIndex = 307
        Label37.Text = "PAYER'S name, street address, city or town, state or province," & ControlChars.CrLf & "country, ZIP or foreign postal code, and phone no."
        ' 
        ' Panel2
        ' 
        Panel2.BackColor = System.Drawing.Color.Transparent
        Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2.Controls.Add(txtFilerName)
        Panel2.Controls.Add(txtFilerAddressLine1)
        Panel2.Controls.Add(txtFilerAddressLine2)
        Panel2.Controls.Add(txtFilerAddressCityStateZip)
        Panel2.Controls.Add(txtFilerPhone)
        Panel2.Location = New System.Drawing.Point(3, 26)
        Panel2.Name = "Panel2"
        Panel2.Size = New System.Drawing.Size(277, 109)
        Panel2.TabIndex = 437
        ' 
        ' txtFilerName
        ' 
        txtFilerName.AcceptsReturn = True
        txtFilerName.BackColor = System.Drawing.Color.White
        txtFilerName.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtFilerName.Cursor = System.Windows.Forms.Cursors.IBeam
        txtFilerName.Font = New System.Drawing.Font("Courier New", 9F)
        txtFilerName.ForeColor = System.Drawing.SystemColors.WindowText
        txtFilerName.Location = New System.Drawing.Point(4, 29)
        txtFilerName.MaxLength = 0
        txtFilerName.Name = "txtFilerName"
        txtFilerName.ReadOnly = True
        txtFilerName.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtFilerName.Size = New System.Drawing.Size(265, 14)
        txtFilerName.TabIndex = 343
        txtFilerName.TabStop = False
        ' 
        ' txtFilerAddressLine1
        ' 
        txtFilerAddressLine1.AcceptsReturn = True
        txtFilerAddressLine1.BackColor = System.Drawing.Color.White
        txtFilerAddressLine1.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtFilerAddressLine1.Cursor = System.Windows.Forms.Cursors.IBeam
        txtFilerAddressLine1.Font = New System.Drawing.Font("Courier New", 9F)
        txtFilerAddressLine1.ForeColor = System.Drawing.SystemColors.WindowText
        txtFilerAddressLine1.Location = New System.Drawing.Point(4, 44)
        txtFilerAddressLine1.MaxLength = 0
        txtFilerAddressLine1.Name = "txtFilerAddressLine1"
        txtFilerAddressLine1.ReadOnly = True
        txtFilerAddressLine1.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtFilerAddressLine1.Size = New System.Drawing.Size(265, 14)
        txtFilerAddressLine1.TabIndex = 344
        txtFilerAddressLine1.TabStop = False
        ' 
        ' txtFilerAddressLine2
        ' 
        txtFilerAddressLine2.AcceptsReturn = True
        txtFilerAddressLine2.BackColor = System.Drawing.Color.White
        txtFilerAddressLine2.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtFilerAddressLine2.Cursor = System.Windows.Forms.Cursors.IBeam
        txtFilerAddressLine2.Font = New System.Drawing.Font("Courier New", 9F)
        txtFilerAddressLine2.ForeColor = System.Drawing.SystemColors.WindowText
        txtFilerAddressLine2.Location = New System.Drawing.Point(4, 59)
        txtFilerAddressLine2.MaxLength = 0
        txtFilerAddressLine2.Name = "txtFilerAddressLine2"
        txtFilerAddressLine2.ReadOnly = True
        txtFilerAddressLine2.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtFilerAddressLine2.Size = New System.Drawing.Size(265, 14)
        txtFilerAddressLine2.TabIndex = 345
        txtFilerAddressLine2.TabStop = False
        ' 
        ' txtFilerAddressCityStateZip
        ' 
        txtFilerAddressCityStateZip.AcceptsReturn = True
        txtFilerAddressCityStateZip.BackColor = System.Drawing.Color.White
        txtFilerAddressCityStateZip.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtFilerAddressCityStateZip.Cursor = System.Windows.Forms.Cursors.IBeam
        txtFilerAddressCityStateZip.Font = New System.Drawing.Font("Courier New", 9F)
        txtFilerAddressCityStateZip.ForeColor = System.Drawing.SystemColors.WindowText
        txtFilerAddressCityStateZip.Location = New System.Drawing.Point(4, 74)
        txtFilerAddressCityStateZip.MaxLength = 0
        txtFilerAddressCityStateZip.Name = "txtFilerAddressCityStateZip"
        txtFilerAddressCityStateZip.ReadOnly = True
        txtFilerAddressCityStateZip.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtFilerAddressCityStateZip.Size = New System.Drawing.Size(265, 14)
        txtFilerAddressCityStateZip.TabIndex = 346
        txtFilerAddressCityStateZip.TabStop = False
        ' 
        ' txtFilerPhone
        ' 
        txtFilerPhone.AcceptsReturn = True
        txtFilerPhone.BackColor = System.Drawing.Color.White
        txtFilerPhone.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtFilerPhone.Cursor = System.Windows.Forms.Cursors.IBeam
        txtFilerPhone.Font = New System.Drawing.Font("Courier New", 9F)
        txtFilerPhone.ForeColor = System.Drawing.SystemColors.WindowText
        txtFilerPhone.Location = New System.Drawing.Point(4, 89)
        txtFilerPhone.MaxLength = 0
        txtFilerPhone.Name = "txtFilerPhone"
        txtFilerPhone.ReadOnly = True
        txtFilerPhone.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtFilerPhone.Size = New System.Drawing.Size(265, 14)
        txtFilerPhone.TabIndex = 347
        txtFilerPhone.TabStop = False
        ' 
        ' Panel9
        ' 
        Panel9.BackColor = System.Drawing.Color.Transparent
        Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel9.Controls.Add(txtFederalNum)
        Panel9.Controls.Add(Label26)
        Panel9.Location = New System.Drawing.Point(3, 134)
        Panel9.Name = "Panel9"
        Panel9.Size = New System.Drawing.Size(139, 46)
        Panel9.TabIndex = 447
        ' 
        ' txtFederalNum
        ' 
        txtFederalNum.AcceptsReturn = True
        txtFederalNum.BackColor = System.Drawing.Color.White
        txtFederalNum.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtFederalNum.Cursor = System.Windows.Forms.Cursors.IBeam
        txtFederalNum.Font = New System.Drawing.Font("Courier New", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        txtFederalNum.ForeColor = System.Drawing.SystemColors.WindowText
        txtFederalNum.Location = New System.Drawing.Point(6, 27)
        txtFederalNum.MaxLength = 13
        txtFederalNum.Name = "txtFederalNum"
        txtFederalNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtFederalNum.Size = New System.Drawing.Size(110, 14)
        txtFederalNum.TabIndex = 463
        txtFederalNum.TabStop = False
        txtFederalNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ' 
        ' Label26
        ' 
        Label26.BackColor = System.Drawing.Color.Transparent
        Label26.Cursor = System.Windows.Forms.Cursors.Default
        Label26.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label26.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label26.Location = New System.Drawing.Point(1, 0)
        Label26.Name = "Label26"
        Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label26.Size = New System.Drawing.Size(130, 25)
        Label26.TabIndex = 308
        Label26.Text = "PAYER'S TIN"
        ' 
        ' Panel10
        ' 
        Panel10.BackColor = System.Drawing.Color.Transparent
        Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel10.Controls.Add(txtTaxpayerNo)
        Panel10.Controls.Add(Label33)
        Panel10.Location = New System.Drawing.Point(141, 134)
        Panel10.Name = "Panel10"
        Panel10.Size = New System.Drawing.Size(139, 46)
        Panel10.TabIndex = 462
        ' 
        ' txtTaxpayerNo
        ' 
        txtTaxpayerNo.AcceptsReturn = True
        txtTaxpayerNo.BackColor = System.Drawing.Color.White
        txtTaxpayerNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtTaxpayerNo.Cursor = System.Windows.Forms.Cursors.IBeam
        txtTaxpayerNo.Font = New System.Drawing.Font("Courier New", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        txtTaxpayerNo.ForeColor = System.Drawing.SystemColors.WindowText
        txtTaxpayerNo.Location = New System.Drawing.Point(9, 27)
        txtTaxpayerNo.MaxLength = 13
        txtTaxpayerNo.Name = "txtTaxpayerNo"
        txtTaxpayerNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtTaxpayerNo.Size = New System.Drawing.Size(110, 14)
        txtTaxpayerNo.TabIndex = 463
        txtTaxpayerNo.TabStop = False
        txtTaxpayerNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ' 
        ' Label33
        ' 
        Label33.BackColor = System.Drawing.Color.Transparent
        Label33.Cursor = System.Windows.Forms.Cursors.Default
        Label33.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label33.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label33.Location = New System.Drawing.Point(1, 0)
        Label33.Name = "Label33"
        Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label33.Size = New System.Drawing.Size(130, 25)
        Label33.TabIndex = 309
        Label33.Text = "RECIPIENT'S TIN"
        ' 
        ' Panel5
        ' 
        Panel5.BackColor = System.Drawing.Color.Transparent
        Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel5.Controls.Add(txtCompanyName)
        Panel5.Controls.Add(txtRecipientNameSuffix)
        Panel5.Controls.Add(Label43)
        Panel5.Controls.Add(txtRecipientNameFirst)
        Panel5.Controls.Add(txtRecipientNameLast)
        Panel5.Controls.Add(txtRecipientNameMiddleInitial)
        Panel5.Location = New System.Drawing.Point(3, 179)
        Panel5.Name = "Panel5"
        Panel5.Size = New System.Drawing.Size(277, 57)
        Panel5.TabIndex = 470
        ' 
        ' txtCompanyName
        ' 
        txtCompanyName.AcceptsReturn = True
        txtCompanyName.BackColor = System.Drawing.Color.White
        txtCompanyName.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtCompanyName.Cursor = System.Windows.Forms.Cursors.IBeam
        txtCompanyName.Font = New System.Drawing.Font("Courier New", 9F)
        txtCompanyName.ForeColor = System.Drawing.SystemColors.WindowText
        txtCompanyName.Location = New System.Drawing.Point(3, 35)
        txtCompanyName.MaxLength = 0
        txtCompanyName.Name = "txtCompanyName"
        txtCompanyName.ReadOnly = True
        txtCompanyName.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtCompanyName.Size = New System.Drawing.Size(265, 14)
        txtCompanyName.TabIndex = 486
        txtCompanyName.TabStop = False
        ' 
        ' txtRecipientNameSuffix
        ' 
        txtRecipientNameSuffix.AcceptsReturn = True
        txtRecipientNameSuffix.BackColor = System.Drawing.Color.White
        txtRecipientNameSuffix.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtRecipientNameSuffix.Cursor = System.Windows.Forms.Cursors.IBeam
        txtRecipientNameSuffix.Font = New System.Drawing.Font("Courier New", 9F)
        txtRecipientNameSuffix.ForeColor = System.Drawing.SystemColors.WindowText
        txtRecipientNameSuffix.Location = New System.Drawing.Point(247, 18)
        txtRecipientNameSuffix.MaxLength = 3
        txtRecipientNameSuffix.Name = "txtRecipientNameSuffix"
        txtRecipientNameSuffix.ReadOnly = True
        txtRecipientNameSuffix.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtRecipientNameSuffix.Size = New System.Drawing.Size(21, 14)
        txtRecipientNameSuffix.TabIndex = 397
        txtRecipientNameSuffix.TabStop = False
        txtRecipientNameSuffix.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ' 
        ' Label43
        ' 
        Label43.BackColor = System.Drawing.Color.Transparent
        Label43.Cursor = System.Windows.Forms.Cursors.Default
        Label43.Font = New System.Drawing.Font("Arial", 6F)
        Label43.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label43.Location = New System.Drawing.Point(1, 4)
        Label43.Name = "Label43"
        Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label43.Size = New System.Drawing.Size(147, 14)
        Label43.TabIndex = 310
        Label43.Text = "RECIPIENT'S name"
        ' 
        ' txtRecipientNameFirst
        ' 
        txtRecipientNameFirst.AcceptsReturn = True
        txtRecipientNameFirst.BackColor = System.Drawing.Color.White
        txtRecipientNameFirst.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtRecipientNameFirst.Cursor = System.Windows.Forms.Cursors.IBeam
        txtRecipientNameFirst.Font = New System.Drawing.Font("Courier New", 9F)
        txtRecipientNameFirst.ForeColor = System.Drawing.SystemColors.WindowText
        txtRecipientNameFirst.Location = New System.Drawing.Point(3, 18)
        txtRecipientNameFirst.MaxLength = 40
        txtRecipientNameFirst.Name = "txtRecipientNameFirst"
        txtRecipientNameFirst.ReadOnly = True
        txtRecipientNameFirst.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtRecipientNameFirst.Size = New System.Drawing.Size(109, 14)
        txtRecipientNameFirst.TabIndex = 394
        txtRecipientNameFirst.TabStop = False
        ' 
        ' txtRecipientNameLast
        ' 
        txtRecipientNameLast.AcceptsReturn = True
        txtRecipientNameLast.BackColor = System.Drawing.Color.White
        txtRecipientNameLast.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtRecipientNameLast.Cursor = System.Windows.Forms.Cursors.IBeam
        txtRecipientNameLast.Font = New System.Drawing.Font("Courier New", 9F)
        txtRecipientNameLast.ForeColor = System.Drawing.SystemColors.WindowText
        txtRecipientNameLast.Location = New System.Drawing.Point(133, 18)
        txtRecipientNameLast.MaxLength = 40
        txtRecipientNameLast.Name = "txtRecipientNameLast"
        txtRecipientNameLast.ReadOnly = True
        txtRecipientNameLast.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtRecipientNameLast.Size = New System.Drawing.Size(112, 14)
        txtRecipientNameLast.TabIndex = 396
        txtRecipientNameLast.TabStop = False
        ' 
        ' txtRecipientNameMiddleInitial
        ' 
        txtRecipientNameMiddleInitial.AcceptsReturn = True
        txtRecipientNameMiddleInitial.BackColor = System.Drawing.Color.White
        txtRecipientNameMiddleInitial.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtRecipientNameMiddleInitial.Cursor = System.Windows.Forms.Cursors.IBeam
        txtRecipientNameMiddleInitial.Font = New System.Drawing.Font("Courier New", 9F)
        txtRecipientNameMiddleInitial.ForeColor = System.Drawing.SystemColors.WindowText
        txtRecipientNameMiddleInitial.Location = New System.Drawing.Point(114, 18)
        txtRecipientNameMiddleInitial.MaxLength = 1
        txtRecipientNameMiddleInitial.Name = "txtRecipientNameMiddleInitial"
        txtRecipientNameMiddleInitial.ReadOnly = True
        txtRecipientNameMiddleInitial.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtRecipientNameMiddleInitial.Size = New System.Drawing.Size(17, 14)
        txtRecipientNameMiddleInitial.TabIndex = 395
        txtRecipientNameMiddleInitial.TabStop = False
        txtRecipientNameMiddleInitial.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ' 
        ' Panel16
        ' 
        Panel16.BackColor = System.Drawing.Color.Transparent
        Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel16.Controls.Add(Label56)
        Panel16.Controls.Add(txtRecipientAddressLine1)
        Panel16.Controls.Add(txtRecipientAddressLine2)
        Panel16.Controls.Add(Label41)
        Panel16.Controls.Add(txtRecipientAddressCityStateZip)
        Panel16.Controls.Add(Label45)
        Panel16.Controls.Add(lblTaxCount)
        Panel16.Location = New System.Drawing.Point(3, 235)
        Panel16.Name = "Panel16"
        Panel16.Size = New System.Drawing.Size(277, 100)
        Panel16.TabIndex = 465
        ' 
        ' Label56
        ' 
        Label56.BackColor = System.Drawing.Color.Transparent
        Label56.Cursor = System.Windows.Forms.Cursors.Default
        Label56.Font = New System.Drawing.Font("Arial Narrow", 6.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label56.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label56.Location = New System.Drawing.Point(2, 1)
        Label56.Name = "Label56"
        Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label56.Size = New System.Drawing.Size(252, 13)
        Label56.TabIndex = 311
        Label56.Text = "Street address (including apt. no.)"
        ' 
        ' txtRecipientAddressLine1
        ' 
        txtRecipientAddressLine1.AcceptsReturn = True
        txtRecipientAddressLine1.BackColor = System.Drawing.Color.White
        txtRecipientAddressLine1.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtRecipientAddressLine1.Cursor = System.Windows.Forms.Cursors.IBeam
        txtRecipientAddressLine1.Font = New System.Drawing.Font("Courier New", 9F)
        txtRecipientAddressLine1.ForeColor = System.Drawing.SystemColors.WindowText
        txtRecipientAddressLine1.Location = New System.Drawing.Point(4, 15)
        txtRecipientAddressLine1.MaxLength = 0
        txtRecipientAddressLine1.Name = "txtRecipientAddressLine1"
        txtRecipientAddressLine1.ReadOnly = True
        txtRecipientAddressLine1.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtRecipientAddressLine1.Size = New System.Drawing.Size(265, 14)
        txtRecipientAddressLine1.TabIndex = 485
        txtRecipientAddressLine1.TabStop = False
        ' 
        ' txtRecipientAddressLine2
        ' 
        txtRecipientAddressLine2.AcceptsReturn = True
        txtRecipientAddressLine2.BackColor = System.Drawing.Color.White
        txtRecipientAddressLine2.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtRecipientAddressLine2.Cursor = System.Windows.Forms.Cursors.IBeam
        txtRecipientAddressLine2.Font = New System.Drawing.Font("Courier New", 9F)
        txtRecipientAddressLine2.ForeColor = System.Drawing.SystemColors.WindowText
        txtRecipientAddressLine2.Location = New System.Drawing.Point(4, 30)
        txtRecipientAddressLine2.MaxLength = 0
        txtRecipientAddressLine2.Name = "txtRecipientAddressLine2"
        txtRecipientAddressLine2.ReadOnly = True
        txtRecipientAddressLine2.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtRecipientAddressLine2.Size = New System.Drawing.Size(265, 14)
        txtRecipientAddressLine2.TabIndex = 486
        txtRecipientAddressLine2.TabStop = False
        ' 
        ' Label41
        ' 
        Label41.AutoSize = True
        Label41.BackColor = System.Drawing.Color.Transparent
        Label41.Cursor = System.Windows.Forms.Cursors.Default
        Label41.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label41.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label41.Location = New System.Drawing.Point(2, 46)
        Label41.Name = "Label41"
        Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label41.Size = New System.Drawing.Size(270, 14)
        Label41.TabIndex = 312
        Label41.Text = "City or town, state or province, country, and ZIP or foreign postal code"
        ' 
        ' txtRecipientAddressCityStateZip
        ' 
        txtRecipientAddressCityStateZip.AcceptsReturn = True
        txtRecipientAddressCityStateZip.BackColor = System.Drawing.Color.White
        txtRecipientAddressCityStateZip.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtRecipientAddressCityStateZip.Cursor = System.Windows.Forms.Cursors.IBeam
        txtRecipientAddressCityStateZip.Font = New System.Drawing.Font("Courier New", 9F)
        txtRecipientAddressCityStateZip.ForeColor = System.Drawing.SystemColors.WindowText
        txtRecipientAddressCityStateZip.Location = New System.Drawing.Point(4, 61)
        txtRecipientAddressCityStateZip.MaxLength = 0
        txtRecipientAddressCityStateZip.Name = "txtRecipientAddressCityStateZip"
        txtRecipientAddressCityStateZip.ReadOnly = True
        txtRecipientAddressCityStateZip.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtRecipientAddressCityStateZip.Size = New System.Drawing.Size(265, 14)
        txtRecipientAddressCityStateZip.TabIndex = 487
        txtRecipientAddressCityStateZip.TabStop = False
        ' 
        ' Label45
        ' 
        Label45.BackColor = System.Drawing.Color.Transparent
        Label45.Cursor = System.Windows.Forms.Cursors.Default
        Label45.Font = New System.Drawing.Font("Arial", 8.25F, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CByte(0))
        Label45.ForeColor = System.Drawing.Color.Blue
        Label45.Location = New System.Drawing.Point(4, 80)
        Label45.Name = "Label45"
        Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label45.Size = New System.Drawing.Size(200, 14)
        Label45.TabIndex = 313
        Label45.Text = "This SSN (FID) will not be printed."
        Label45.Visible = False
        ' 
        ' lblTaxCount
        ' 
        lblTaxCount.AutoSize = True
        lblTaxCount.BackColor = System.Drawing.Color.Yellow
        lblTaxCount.Cursor = System.Windows.Forms.Cursors.Default
        lblTaxCount.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        lblTaxCount.ForeColor = System.Drawing.SystemColors.ControlText
        lblTaxCount.Location = New System.Drawing.Point(3, 78)
        lblTaxCount.Name = "lblTaxCount"
        lblTaxCount.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblTaxCount.Size = New System.Drawing.Size(155, 14)
        lblTaxCount.TabIndex = 314
        lblTaxCount.Text = "This recipient has 2 forms."
        lblTaxCount.Visible = False
        ' 
        ' Panel24
        ' 
        Panel24.BackColor = System.Drawing.Color.Transparent
        Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel24.Controls.Add(lblFormYear)
        Panel24.Controls.Add(Label1)
        Panel24.Controls.Add(Label22)
        Panel24.Location = New System.Drawing.Point(415, 26)
        Panel24.Name = "Panel24"
        Panel24.Size = New System.Drawing.Size(138, 79)
        Panel24.TabIndex = 458
        ' 
        ' lblFormYear
        ' 
        lblFormYear.BackColor = System.Drawing.Color.Transparent
        lblFormYear.Cursor = System.Windows.Forms.Cursors.Default
        lblFormYear.Font = New System.Drawing.Font("Arial", 21.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        lblFormYear.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        lblFormYear.Location = New System.Drawing.Point(14, 19)
        lblFormYear.Name = "lblFormYear"
        lblFormYear.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblFormYear.Size = New System.Drawing.Size(110, 36)
        lblFormYear.TabIndex = 315
        lblFormYear.Text = "2018"
        lblFormYear.TextAlign = System.Drawing.ContentAlignment.TopCenter
        ' 
        ' Label1
        ' 
        Label1.BackColor = System.Drawing.Color.Transparent
        Label1.Cursor = System.Windows.Forms.Cursors.Default
        Label1.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label1.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label1.Location = New System.Drawing.Point(14, 62)
        Label1.Name = "Label1"
        Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label1.Size = New System.Drawing.Size(33, 14)
        Label1.TabIndex = 316
        Label1.Text = "Form"
        ' 
        ' Label22
        ' 
        Label22.BackColor = System.Drawing.Color.Transparent
        Label22.Cursor = System.Windows.Forms.Cursors.Default
        Label22.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label22.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label22.Location = New System.Drawing.Point(46, 61)
        Label22.Name = "Label22"
        Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label22.Size = New System.Drawing.Size(76, 16)
        Label22.TabIndex = 317
        Label22.Text = "1099-R"
        Label22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        ' 
        ' Panel3
        ' 
        Panel3.BackColor = System.Drawing.Color.Transparent
        Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel3.Controls.Add(Label31)
        Panel3.Controls.Add(Label82)
        Panel3.Controls.Add(Label83)
        Panel3.Controls.Add(txtAmtGrossDistribution)
        Panel3.Location = New System.Drawing.Point(279, 26)
        Panel3.Name = "Panel3"
        Panel3.Size = New System.Drawing.Size(137, 40)
        Panel3.TabIndex = 100
        Panel3.TabStop = True
        ' 
        ' Label31
        ' 
        Label31.BackColor = System.Drawing.Color.Transparent
        Label31.Cursor = System.Windows.Forms.Cursors.Default
        Label31.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label31.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label31.Location = New System.Drawing.Point(1, 1)
        Label31.Name = "Label31"
        Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label31.Size = New System.Drawing.Size(14, 14)
        Label31.TabIndex = 318
        Label31.Text = "1"
        ' 
        ' Label82
        ' 
        Label82.BackColor = System.Drawing.Color.Transparent
        Label82.Cursor = System.Windows.Forms.Cursors.Default
        Label82.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label82.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label82.Location = New System.Drawing.Point(15, 1)
        Label82.Name = "Label82"
        Label82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label82.Size = New System.Drawing.Size(118, 14)
        Label82.TabIndex = 319
        Label82.Text = "Gross distribution"
        ' 
        ' Label83
        ' 
        Label83.BackColor = System.Drawing.Color.Transparent
        Label83.Cursor = System.Windows.Forms.Cursors.Default
        Label83.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label83.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label83.Location = New System.Drawing.Point(2, 21)
        Label83.Name = "Label83"
        Label83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label83.Size = New System.Drawing.Size(14, 14)
        Label83.TabIndex = 320
        Label83.Text = "$"
        ' 
        ' txtAmtGrossDistribution
        ' 
        txtAmtGrossDistribution.AcceptsReturn = True
        txtAmtGrossDistribution.BackColor = System.Drawing.Color.White
        txtAmtGrossDistribution.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtAmtGrossDistribution.Cursor = System.Windows.Forms.Cursors.IBeam
        txtAmtGrossDistribution.Font = New System.Drawing.Font("Courier New", 9F)
        txtAmtGrossDistribution.ForeColor = System.Drawing.SystemColors.WindowText
        txtAmtGrossDistribution.Location = New System.Drawing.Point(18, 21)
        txtAmtGrossDistribution.MaxLength = 13
        txtAmtGrossDistribution.Name = "txtAmtGrossDistribution"
        txtAmtGrossDistribution.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtAmtGrossDistribution.Size = New System.Drawing.Size(110, 14)
        txtAmtGrossDistribution.TabIndex = 0
        txtAmtGrossDistribution.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Panel33
        ' 
        Panel33.BackColor = System.Drawing.Color.Transparent
        Panel33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel33.Controls.Add(Label84)
        Panel33.Controls.Add(Label85)
        Panel33.Controls.Add(Label86)
        Panel33.Controls.Add(txtAmtTaxable)
        Panel33.Location = New System.Drawing.Point(279, 65)
        Panel33.Name = "Panel33"
        Panel33.Size = New System.Drawing.Size(137, 40)
        Panel33.TabIndex = 200
        Panel33.TabStop = True
        ' 
        ' Label84
        ' 
        Label84.BackColor = System.Drawing.Color.Transparent
        Label84.Cursor = System.Windows.Forms.Cursors.Default
        Label84.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label84.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label84.Location = New System.Drawing.Point(1, 1)
        Label84.Name = "Label84"
        Label84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label84.Size = New System.Drawing.Size(20, 14)
        Label84.TabIndex = 321
        Label84.Text = "2a"
        ' 
        ' Label85
        ' 
        Label85.BackColor = System.Drawing.Color.Transparent
        Label85.Cursor = System.Windows.Forms.Cursors.Default
        Label85.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label85.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label85.Location = New System.Drawing.Point(21, 1)
        Label85.Name = "Label85"
        Label85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label85.Size = New System.Drawing.Size(112, 14)
        Label85.TabIndex = 322
        Label85.Text = "Taxable amount"
        ' 
        ' Label86
        ' 
        Label86.BackColor = System.Drawing.Color.Transparent
        Label86.Cursor = System.Windows.Forms.Cursors.Default
        Label86.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label86.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label86.Location = New System.Drawing.Point(2, 21)
        Label86.Name = "Label86"
        Label86.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label86.Size = New System.Drawing.Size(14, 14)
        Label86.TabIndex = 323
        Label86.Text = "$"
        ' 
        ' txtAmtTaxable
        ' 
        txtAmtTaxable.AcceptsReturn = True
        txtAmtTaxable.BackColor = System.Drawing.Color.White
        txtAmtTaxable.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtAmtTaxable.Cursor = System.Windows.Forms.Cursors.IBeam
        txtAmtTaxable.Font = New System.Drawing.Font("Courier New", 9F)
        txtAmtTaxable.ForeColor = System.Drawing.SystemColors.WindowText
        txtAmtTaxable.Location = New System.Drawing.Point(18, 21)
        txtAmtTaxable.MaxLength = 13
        txtAmtTaxable.Name = "txtAmtTaxable"
        txtAmtTaxable.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtAmtTaxable.Size = New System.Drawing.Size(110, 14)
        txtAmtTaxable.TabIndex = 0
        txtAmtTaxable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Panel1
        ' 
        Panel1.BackColor = System.Drawing.Color.Transparent
        Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1.Controls.Add(Label9)
        Panel1.Controls.Add(Label30)
        Panel1.Controls.Add(chkIsNotDetermined)
        Panel1.Controls.Add(Label12)
        Panel1.Controls.Add(chkIsTotalDistribution)
        Panel1.Location = New System.Drawing.Point(279, 104)
        Panel1.Name = "Panel1"
        Panel1.Size = New System.Drawing.Size(274, 32)
        Panel1.TabIndex = 300
        Panel1.TabStop = True
        ' 
        ' Label9
        ' 
        Label9.BackColor = System.Drawing.Color.Transparent
        Label9.Cursor = System.Windows.Forms.Cursors.Default
        Label9.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label9.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label9.Location = New System.Drawing.Point(1, 1)
        Label9.Name = "Label9"
        Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label9.Size = New System.Drawing.Size(20, 14)
        Label9.TabIndex = 324
        Label9.Text = "2b"
        ' 
        ' Label30
        ' 
        Label30.BackColor = System.Drawing.Color.Transparent
        Label30.Cursor = System.Windows.Forms.Cursors.Default
        Label30.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label30.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label30.Location = New System.Drawing.Point(21, 1)
        Label30.Name = "Label30"
        Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label30.Size = New System.Drawing.Size(80, 28)
        Label30.TabIndex = 325
        Label30.Text = "Taxable amount" & ControlChars.CrLf & "not determined"
        ' 
        ' chkIsNotDetermined
        ' 
        chkIsNotDetermined.AutoSize = True
        chkIsNotDetermined.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold)
        chkIsNotDetermined.Location = New System.Drawing.Point(106, 8)
        chkIsNotDetermined.Name = "chkIsNotDetermined"
        chkIsNotDetermined.Size = New System.Drawing.Size(15, 14)
        chkIsNotDetermined.TabIndex = 0
        chkIsNotDetermined.UseVisualStyleBackColor = True
        ' 
        ' Label12
        ' 
        Label12.BackColor = System.Drawing.Color.Transparent
        Label12.Cursor = System.Windows.Forms.Cursors.Default
        Label12.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label12.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label12.Location = New System.Drawing.Point(160, 1)
        Label12.Name = "Label12"
        Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label12.Size = New System.Drawing.Size(80, 28)
        Label12.TabIndex = 326
        Label12.Text = "Total" & ControlChars.CrLf & "distribution"
        ' 
        ' chkIsTotalDistribution
        ' 
        chkIsTotalDistribution.AutoSize = True
        chkIsTotalDistribution.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold)
        chkIsTotalDistribution.Location = New System.Drawing.Point(245, 8)
        chkIsTotalDistribution.Name = "chkIsTotalDistribution"
        chkIsTotalDistribution.Size = New System.Drawing.Size(15, 14)
        chkIsTotalDistribution.TabIndex = 1
        chkIsTotalDistribution.UseVisualStyleBackColor = True
        ' 
        ' Panel34
        ' 
        Panel34.BackColor = System.Drawing.Color.Transparent
        Panel34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel34.Controls.Add(Label87)
        Panel34.Controls.Add(Label88)
        Panel34.Controls.Add(Label89)
        Panel34.Controls.Add(txtAmtCapitalGain)
        Panel34.Location = New System.Drawing.Point(279, 135)
        Panel34.Name = "Panel34"
        Panel34.Size = New System.Drawing.Size(137, 45)
        Panel34.TabIndex = 400
        Panel34.TabStop = True
        ' 
        ' Label87
        ' 
        Label87.BackColor = System.Drawing.Color.Transparent
        Label87.Cursor = System.Windows.Forms.Cursors.Default
        Label87.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label87.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label87.Location = New System.Drawing.Point(1, 1)
        Label87.Name = "Label87"
        Label87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label87.Size = New System.Drawing.Size(14, 14)
        Label87.TabIndex = 327
        Label87.Text = "3"
        ' 
        ' Label88
        ' 
        Label88.BackColor = System.Drawing.Color.Transparent
        Label88.Cursor = System.Windows.Forms.Cursors.Default
        Label88.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label88.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label88.Location = New System.Drawing.Point(15, 1)
        Label88.Name = "Label88"
        Label88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label88.Size = New System.Drawing.Size(118, 24)
        Label88.TabIndex = 328
        Label88.Text = "Capital gain (included" & ControlChars.CrLf & "in box 2a)"
        ' 
        ' Label89
        ' 
        Label89.BackColor = System.Drawing.Color.Transparent
        Label89.Cursor = System.Windows.Forms.Cursors.Default
        Label89.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label89.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label89.Location = New System.Drawing.Point(2, 27)
        Label89.Name = "Label89"
        Label89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label89.Size = New System.Drawing.Size(14, 14)
        Label89.TabIndex = 329
        Label89.Text = "$"
        ' 
        ' txtAmtCapitalGain
        ' 
        txtAmtCapitalGain.AcceptsReturn = True
        txtAmtCapitalGain.BackColor = System.Drawing.Color.White
        txtAmtCapitalGain.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtAmtCapitalGain.Cursor = System.Windows.Forms.Cursors.IBeam
        txtAmtCapitalGain.Font = New System.Drawing.Font("Courier New", 9F)
        txtAmtCapitalGain.ForeColor = System.Drawing.SystemColors.WindowText
        txtAmtCapitalGain.Location = New System.Drawing.Point(18, 27)
        txtAmtCapitalGain.MaxLength = 13
        txtAmtCapitalGain.Name = "txtAmtCapitalGain"
        txtAmtCapitalGain.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtAmtCapitalGain.Size = New System.Drawing.Size(110, 14)
        txtAmtCapitalGain.TabIndex = 0
        txtAmtCapitalGain.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Panel17
        ' 
        Panel17.BackColor = System.Drawing.Color.Transparent
        Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel17.Controls.Add(Label11)
        Panel17.Controls.Add(Label27)
        Panel17.Controls.Add(Label14)
        Panel17.Controls.Add(txtAmtFederalTax)
        Panel17.Controls.Add(TextBox4)
        Panel17.Location = New System.Drawing.Point(415, 135)
        Panel17.Name = "Panel17"
        Panel17.Size = New System.Drawing.Size(138, 45)
        Panel17.TabIndex = 500
        Panel17.TabStop = True
        ' 
        ' Label11
        ' 
        Label11.BackColor = System.Drawing.Color.Transparent
        Label11.Cursor = System.Windows.Forms.Cursors.Default
        Label11.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label11.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label11.Location = New System.Drawing.Point(1, 1)
        Label11.Name = "Label11"
        Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label11.Size = New System.Drawing.Size(14, 14)
        Label11.TabIndex = 330
        Label11.Text = "4"
        ' 
        ' Label27
        ' 
        Label27.BackColor = System.Drawing.Color.Transparent
        Label27.Cursor = System.Windows.Forms.Cursors.Default
        Label27.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label27.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label27.Location = New System.Drawing.Point(15, 1)
        Label27.Name = "Label27"
        Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label27.Size = New System.Drawing.Size(118, 24)
        Label27.TabIndex = 331
        Label27.Text = "Federal income tax" & ControlChars.CrLf & "withheld"
        ' 
        ' Label14
        ' 
        Label14.BackColor = System.Drawing.Color.Transparent
        Label14.Cursor = System.Windows.Forms.Cursors.Default
        Label14.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label14.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label14.Location = New System.Drawing.Point(2, 27)
        Label14.Name = "Label14"
        Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label14.Size = New System.Drawing.Size(14, 14)
        Label14.TabIndex = 332
        Label14.Text = "$"
        ' 
        ' txtAmtFederalTax
        ' 
        txtAmtFederalTax.AcceptsReturn = True
        txtAmtFederalTax.BackColor = System.Drawing.Color.White
        txtAmtFederalTax.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtAmtFederalTax.Cursor = System.Windows.Forms.Cursors.IBeam
        txtAmtFederalTax.Font = New System.Drawing.Font("Courier New", 9F)
        txtAmtFederalTax.ForeColor = System.Drawing.SystemColors.WindowText
        txtAmtFederalTax.Location = New System.Drawing.Point(18, 27)
        txtAmtFederalTax.MaxLength = 13
        txtAmtFederalTax.Name = "txtAmtFederalTax"
        txtAmtFederalTax.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtAmtFederalTax.Size = New System.Drawing.Size(110, 14)
        txtAmtFederalTax.TabIndex = 0
        txtAmtFederalTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' TextBox4
        ' 
        TextBox4.AcceptsReturn = True
        TextBox4.BackColor = System.Drawing.Color.White
        TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        TextBox4.Cursor = System.Windows.Forms.Cursors.IBeam
        TextBox4.Font = New System.Drawing.Font("Courier New", 9F)
        TextBox4.ForeColor = System.Drawing.SystemColors.WindowText
        TextBox4.Location = New System.Drawing.Point(90, 3)
        TextBox4.MaxLength = 13
        TextBox4.Name = "TextBox4"
        TextBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        TextBox4.Size = New System.Drawing.Size(40, 14)
        TextBox4.TabIndex = 1
        TextBox4.TabStop = False
        TextBox4.Visible = False
        ' 
        ' Panel11
        ' 
        Panel11.BackColor = System.Drawing.Color.Transparent
        Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel11.Controls.Add(Label17)
        Panel11.Controls.Add(Label13)
        Panel11.Controls.Add(Label16)
        Panel11.Controls.Add(txtAmtInsurance)
        Panel11.Location = New System.Drawing.Point(279, 179)
        Panel11.Name = "Panel11"
        Panel11.Size = New System.Drawing.Size(137, 57)
        Panel11.TabIndex = 600
        Panel11.TabStop = True
        ' 
        ' Label17
        ' 
        Label17.BackColor = System.Drawing.Color.Transparent
        Label17.Cursor = System.Windows.Forms.Cursors.Default
        Label17.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label17.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label17.Location = New System.Drawing.Point(1, 1)
        Label17.Name = "Label17"
        Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label17.Size = New System.Drawing.Size(14, 14)
        Label17.TabIndex = 333
        Label17.Text = "5"
        ' 
        ' Label13
        ' 
        Label13.BackColor = System.Drawing.Color.Transparent
        Label13.Cursor = System.Windows.Forms.Cursors.Default
        Label13.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label13.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label13.Location = New System.Drawing.Point(15, 1)
        Label13.Name = "Label13"
        Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label13.Size = New System.Drawing.Size(118, 36)
        Label13.TabIndex = 334
        Label13.Text = "Employee contributions/" & ControlChars.CrLf & "Designated Roth contributions" & ControlChars.CrLf & "or insurance premiums"
        ' 
        ' Label16
        ' 
        Label16.BackColor = System.Drawing.Color.Transparent
        Label16.Cursor = System.Windows.Forms.Cursors.Default
        Label16.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label16.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label16.Location = New System.Drawing.Point(2, 38)
        Label16.Name = "Label16"
        Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label16.Size = New System.Drawing.Size(14, 14)
        Label16.TabIndex = 335
        Label16.Text = "$"
        ' 
        ' txtAmtInsurance
        ' 
        txtAmtInsurance.AcceptsReturn = True
        txtAmtInsurance.BackColor = System.Drawing.Color.White
        txtAmtInsurance.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtAmtInsurance.Cursor = System.Windows.Forms.Cursors.IBeam
        txtAmtInsurance.Font = New System.Drawing.Font("Courier New", 9F)
        txtAmtInsurance.ForeColor = System.Drawing.SystemColors.WindowText
        txtAmtInsurance.Location = New System.Drawing.Point(18, 38)
        txtAmtInsurance.MaxLength = 13
        txtAmtInsurance.Name = "txtAmtInsurance"
        txtAmtInsurance.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtAmtInsurance.Size = New System.Drawing.Size(110, 14)
        txtAmtInsurance.TabIndex = 0
        txtAmtInsurance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Panel18
        ' 
        Panel18.BackColor = System.Drawing.Color.Transparent
        Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel18.Controls.Add(lblClientId)
        Panel18.Controls.Add(Label24)
        Panel18.Controls.Add(Label18)
        Panel18.Controls.Add(txtAmtSecurities)
        Panel18.Controls.Add(Label24_8)
        Panel18.Location = New System.Drawing.Point(415, 179)
        Panel18.Name = "Panel18"
        Panel18.Size = New System.Drawing.Size(138, 57)
        Panel18.TabIndex = 700
        Panel18.TabStop = True
        ' 
        ' lblClientId
        ' 
        lblClientId.AcceptsReturn = True
        lblClientId.BackColor = System.Drawing.Color.White
        lblClientId.BorderStyle = System.Windows.Forms.BorderStyle.None
        lblClientId.Cursor = System.Windows.Forms.Cursors.IBeam
        lblClientId.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        lblClientId.ForeColor = System.Drawing.SystemColors.WindowText
        lblClientId.Location = New System.Drawing.Point(60, 3)
        lblClientId.MaxLength = 13
        lblClientId.Name = "lblClientId"
        lblClientId.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblClientId.Size = New System.Drawing.Size(73, 14)
        lblClientId.TabIndex = 463
        lblClientId.Visible = False
        ' 
        ' Label24
        ' 
        Label24.BackColor = System.Drawing.Color.Transparent
        Label24.Cursor = System.Windows.Forms.Cursors.Default
        Label24.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label24.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label24.Location = New System.Drawing.Point(15, 1)
        Label24.Name = "Label24"
        Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label24.Size = New System.Drawing.Size(118, 36)
        Label24.TabIndex = 336
        Label24.Text = "Net unrealized" & ControlChars.CrLf & "appreciation in" & ControlChars.CrLf & "employer's securities"
        ' 
        ' Label18
        ' 
        Label18.BackColor = System.Drawing.Color.Transparent
        Label18.Cursor = System.Windows.Forms.Cursors.Default
        Label18.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label18.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label18.Location = New System.Drawing.Point(1, 1)
        Label18.Name = "Label18"
        Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label18.Size = New System.Drawing.Size(14, 14)
        Label18.TabIndex = 337
        Label18.Text = "6"
        ' 
        ' txtAmtSecurities
        ' 
        txtAmtSecurities.AcceptsReturn = True
        txtAmtSecurities.BackColor = System.Drawing.Color.White
        txtAmtSecurities.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtAmtSecurities.Cursor = System.Windows.Forms.Cursors.IBeam
        txtAmtSecurities.Font = New System.Drawing.Font("Courier New", 9F)
        txtAmtSecurities.ForeColor = System.Drawing.SystemColors.WindowText
        txtAmtSecurities.Location = New System.Drawing.Point(18, 38)
        txtAmtSecurities.MaxLength = 13
        txtAmtSecurities.Name = "txtAmtSecurities"
        txtAmtSecurities.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtAmtSecurities.Size = New System.Drawing.Size(110, 14)
        txtAmtSecurities.TabIndex = 0
        txtAmtSecurities.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Label24_8
        ' 
        Label24_8.BackColor = System.Drawing.Color.Transparent
        Label24_8.Cursor = System.Windows.Forms.Cursors.Default
        Label24_8.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label24_8.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label24_8.Location = New System.Drawing.Point(2, 38)
        Label24_8.Name = "Label24_8"
        Label24_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label24_8.Size = New System.Drawing.Size(14, 14)
        Label24_8.TabIndex = 338
        Label24_8.Text = "$"
        ' 
        ' Panel4
        ' 
        Panel4.BackColor = System.Drawing.Color.Transparent
        Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel4.Controls.Add(Label5)
        Panel4.Controls.Add(Label7)
        Panel4.Controls.Add(txtDistributionCode)
        Panel4.Controls.Add(Label10)
        Panel4.Controls.Add(chkIsIRASEPSIMPLE)
        Panel4.Location = New System.Drawing.Point(279, 235)
        Panel4.Name = "Panel4"
        Panel4.Size = New System.Drawing.Size(137, 50)
        Panel4.TabIndex = 800
        Panel4.TabStop = True
        ' 
        ' Label5
        ' 
        Label5.BackColor = System.Drawing.Color.Transparent
        Label5.Cursor = System.Windows.Forms.Cursors.Default
        Label5.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label5.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label5.Location = New System.Drawing.Point(1, 1)
        Label5.Name = "Label5"
        Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label5.Size = New System.Drawing.Size(14, 14)
        Label5.TabIndex = 339
        Label5.Text = "7"
        ' 
        ' Label7
        ' 
        Label7.BackColor = System.Drawing.Color.Transparent
        Label7.Cursor = System.Windows.Forms.Cursors.Default
        Label7.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label7.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label7.Location = New System.Drawing.Point(15, 1)
        Label7.Name = "Label7"
        Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label7.Size = New System.Drawing.Size(60, 24)
        Label7.TabIndex = 340
        Label7.Text = "Distribution" & ControlChars.CrLf & "code(s)"
        ' 
        ' txtDistributionCode
        ' 
        txtDistributionCode.AcceptsReturn = True
        txtDistributionCode.BackColor = System.Drawing.Color.White
        txtDistributionCode.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtDistributionCode.Cursor = System.Windows.Forms.Cursors.IBeam
        txtDistributionCode.Font = New System.Drawing.Font("Courier New", 9F)
        txtDistributionCode.ForeColor = System.Drawing.SystemColors.WindowText
        txtDistributionCode.Location = New System.Drawing.Point(18, 31)
        txtDistributionCode.MaxLength = 2
        txtDistributionCode.Name = "txtDistributionCode"
        txtDistributionCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtDistributionCode.Size = New System.Drawing.Size(40, 14)
        txtDistributionCode.TabIndex = 0
        txtDistributionCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ' 
        ' Label10
        ' 
        Label10.BackColor = System.Drawing.Color.Transparent
        Label10.Cursor = System.Windows.Forms.Cursors.Default
        Label10.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label10.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label10.Location = New System.Drawing.Point(80, 1)
        Label10.Name = "Label10"
        Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label10.Size = New System.Drawing.Size(52, 30)
        Label10.TabIndex = 341
        Label10.Text = "IRA/" & ControlChars.CrLf & "SEP/SIMPLE"
        Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        ' 
        ' chkIsIRASEPSIMPLE
        ' 
        chkIsIRASEPSIMPLE.AutoSize = True
        chkIsIRASEPSIMPLE.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold)
        chkIsIRASEPSIMPLE.Location = New System.Drawing.Point(99, 31)
        chkIsIRASEPSIMPLE.Name = "chkIsIRASEPSIMPLE"
        chkIsIRASEPSIMPLE.Size = New System.Drawing.Size(15, 14)
        chkIsIRASEPSIMPLE.TabIndex = 1
        chkIsIRASEPSIMPLE.UseVisualStyleBackColor = True
        ' 
        ' Panel12
        ' 
        Panel12.BackColor = System.Drawing.Color.Transparent
        Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel12.Controls.Add(Label20)
        Panel12.Controls.Add(Label29)
        Panel12.Controls.Add(Label21)
        Panel12.Controls.Add(txtAmtOther)
        Panel12.Controls.Add(txtPercentOther)
        Panel12.Controls.Add(Label32)
        Panel12.Controls.Add(TextBox9)
        Panel12.Location = New System.Drawing.Point(415, 235)
        Panel12.Name = "Panel12"
        Panel12.Size = New System.Drawing.Size(138, 50)
        Panel12.TabIndex = 900
        Panel12.TabStop = True
        ' 
        ' Label20
        ' 
        Label20.BackColor = System.Drawing.Color.Transparent
        Label20.Cursor = System.Windows.Forms.Cursors.Default
        Label20.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label20.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label20.Location = New System.Drawing.Point(1, 1)
        Label20.Name = "Label20"
        Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label20.Size = New System.Drawing.Size(14, 14)
        Label20.TabIndex = 342
        Label20.Text = "8"
        ' 
        ' Label29
        ' 
        Label29.BackColor = System.Drawing.Color.Transparent
        Label29.Cursor = System.Windows.Forms.Cursors.Default
        Label29.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label29.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label29.Location = New System.Drawing.Point(15, 1)
        Label29.Name = "Label29"
        Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label29.Size = New System.Drawing.Size(60, 14)
        Label29.TabIndex = 343
        Label29.Text = "Other"
        ' 
        ' Label21
        ' 
        Label21.BackColor = System.Drawing.Color.Transparent
        Label21.Cursor = System.Windows.Forms.Cursors.Default
        Label21.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label21.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label21.Location = New System.Drawing.Point(2, 17)
        Label21.Name = "Label21"
        Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label21.Size = New System.Drawing.Size(14, 14)
        Label21.TabIndex = 344
        Label21.Text = "$"
        ' 
        ' txtAmtOther
        ' 
        txtAmtOther.AcceptsReturn = True
        txtAmtOther.BackColor = System.Drawing.Color.White
        txtAmtOther.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtAmtOther.Cursor = System.Windows.Forms.Cursors.IBeam
        txtAmtOther.Font = New System.Drawing.Font("Courier New", 9F)
        txtAmtOther.ForeColor = System.Drawing.SystemColors.WindowText
        txtAmtOther.Location = New System.Drawing.Point(18, 17)
        txtAmtOther.MaxLength = 13
        txtAmtOther.Name = "txtAmtOther"
        txtAmtOther.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtAmtOther.Size = New System.Drawing.Size(110, 14)
        txtAmtOther.TabIndex = 0
        txtAmtOther.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' txtPercentOther
        ' 
        txtPercentOther.AcceptsReturn = True
        txtPercentOther.BackColor = System.Drawing.Color.White
        txtPercentOther.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtPercentOther.Cursor = System.Windows.Forms.Cursors.IBeam
        txtPercentOther.Font = New System.Drawing.Font("Courier New", 9F)
        txtPercentOther.ForeColor = System.Drawing.SystemColors.WindowText
        txtPercentOther.Location = New System.Drawing.Point(18, 33)
        txtPercentOther.MaxLength = 3
        txtPercentOther.Name = "txtPercentOther"
        txtPercentOther.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtPercentOther.Size = New System.Drawing.Size(40, 14)
        txtPercentOther.TabIndex = 1
        txtPercentOther.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Label32
        ' 
        Label32.BackColor = System.Drawing.Color.Transparent
        Label32.Cursor = System.Windows.Forms.Cursors.Default
        Label32.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label32.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label32.Location = New System.Drawing.Point(60, 33)
        Label32.Name = "Label32"
        Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label32.Size = New System.Drawing.Size(14, 14)
        Label32.TabIndex = 345
        Label32.Text = "%"
        ' 
        ' TextBox9
        ' 
        TextBox9.AcceptsReturn = True
        TextBox9.BackColor = System.Drawing.Color.White
        TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        TextBox9.Cursor = System.Windows.Forms.Cursors.IBeam
        TextBox9.Font = New System.Drawing.Font("Courier New", 9F)
        TextBox9.ForeColor = System.Drawing.SystemColors.WindowText
        TextBox9.Location = New System.Drawing.Point(80, 33)
        TextBox9.MaxLength = 13
        TextBox9.Name = "TextBox9"
        TextBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
        TextBox9.Size = New System.Drawing.Size(50, 14)
        TextBox9.TabIndex = 2
        TextBox9.TabStop = False
        TextBox9.Visible = False
        ' 
        ' Panel19
        ' 
        Panel19.BackColor = System.Drawing.Color.Transparent
        Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel19.Controls.Add(Label50)
        Panel19.Controls.Add(Label51)
        Panel19.Controls.Add(txtYourPercentage)
        Panel19.Controls.Add(Label49)
        Panel19.Location = New System.Drawing.Point(279, 284)
        Panel19.Name = "Panel19"
        Panel19.Size = New System.Drawing.Size(137, 51)
        Panel19.TabIndex = 1000
        Panel19.TabStop = True
        ' 
        ' Label50
        ' 
        Label50.BackColor = System.Drawing.Color.Transparent
        Label50.Cursor = System.Windows.Forms.Cursors.Default
        Label50.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label50.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label50.Location = New System.Drawing.Point(1, 1)
        Label50.Name = "Label50"
        Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label50.Size = New System.Drawing.Size(20, 14)
        Label50.TabIndex = 346
        Label50.Text = "9a"
        ' 
        ' Label51
        ' 
        Label51.BackColor = System.Drawing.Color.Transparent
        Label51.Cursor = System.Windows.Forms.Cursors.Default
        Label51.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label51.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label51.Location = New System.Drawing.Point(21, 1)
        Label51.Name = "Label51"
        Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label51.Size = New System.Drawing.Size(112, 24)
        Label51.TabIndex = 347
        Label51.Text = "Your percentage of total" & ControlChars.CrLf & "distribution"
        ' 
        ' txtYourPercentage
        ' 
        txtYourPercentage.AcceptsReturn = True
        txtYourPercentage.BackColor = System.Drawing.Color.White
        txtYourPercentage.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtYourPercentage.Cursor = System.Windows.Forms.Cursors.IBeam
        txtYourPercentage.Font = New System.Drawing.Font("Courier New", 9F)
        txtYourPercentage.ForeColor = System.Drawing.SystemColors.WindowText
        txtYourPercentage.Location = New System.Drawing.Point(18, 31)
        txtYourPercentage.MaxLength = 3
        txtYourPercentage.Name = "txtYourPercentage"
        txtYourPercentage.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtYourPercentage.Size = New System.Drawing.Size(40, 14)
        txtYourPercentage.TabIndex = 0
        txtYourPercentage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Label49
        ' 
        Label49.BackColor = System.Drawing.Color.Transparent
        Label49.Cursor = System.Windows.Forms.Cursors.Default
        Label49.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label49.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label49.Location = New System.Drawing.Point(60, 31)
        Label49.Name = "Label49"
        Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label49.Size = New System.Drawing.Size(14, 14)
        Label49.TabIndex = 348
        Label49.Text = "%"
        ' 
        ' Panel14
        ' 
        Panel14.BackColor = System.Drawing.Color.Transparent
        Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel14.Controls.Add(Label35)
        Panel14.Controls.Add(Label39)
        Panel14.Controls.Add(Label25)
        Panel14.Controls.Add(txtAmtTotalContribution)
        Panel14.Location = New System.Drawing.Point(415, 284)
        Panel14.Name = "Panel14"
        Panel14.Size = New System.Drawing.Size(138, 51)
        Panel14.TabIndex = 1100
        Panel14.TabStop = True
        ' 
        ' Label35
        ' 
        Label35.BackColor = System.Drawing.Color.Transparent
        Label35.Cursor = System.Windows.Forms.Cursors.Default
        Label35.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label35.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label35.Location = New System.Drawing.Point(1, 1)
        Label35.Name = "Label35"
        Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label35.Size = New System.Drawing.Size(20, 14)
        Label35.TabIndex = 349
        Label35.Text = "9b"
        ' 
        ' Label39
        ' 
        Label39.BackColor = System.Drawing.Color.Transparent
        Label39.Cursor = System.Windows.Forms.Cursors.Default
        Label39.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label39.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label39.Location = New System.Drawing.Point(21, 1)
        Label39.Name = "Label39"
        Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label39.Size = New System.Drawing.Size(112, 24)
        Label39.TabIndex = 350
        Label39.Text = "Total employee" & ControlChars.CrLf & "contributions"
        ' 
        ' Label25
        ' 
        Label25.BackColor = System.Drawing.Color.Transparent
        Label25.Cursor = System.Windows.Forms.Cursors.Default
        Label25.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label25.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label25.Location = New System.Drawing.Point(2, 31)
        Label25.Name = "Label25"
        Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label25.Size = New System.Drawing.Size(14, 14)
        Label25.TabIndex = 351
        Label25.Text = "$"
        ' 
        ' txtAmtTotalContribution
        ' 
        txtAmtTotalContribution.AcceptsReturn = True
        txtAmtTotalContribution.BackColor = System.Drawing.Color.White
        txtAmtTotalContribution.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtAmtTotalContribution.Cursor = System.Windows.Forms.Cursors.IBeam
        txtAmtTotalContribution.Font = New System.Drawing.Font("Courier New", 9F)
        txtAmtTotalContribution.ForeColor = System.Drawing.SystemColors.WindowText
        txtAmtTotalContribution.Location = New System.Drawing.Point(18, 31)
        txtAmtTotalContribution.MaxLength = 13
        txtAmtTotalContribution.Name = "txtAmtTotalContribution"
        txtAmtTotalContribution.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtAmtTotalContribution.Size = New System.Drawing.Size(110, 14)
        txtAmtTotalContribution.TabIndex = 0
        txtAmtTotalContribution.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Panel7
        ' 
        Panel7.BackColor = System.Drawing.Color.Transparent
        Panel7.Controls.Add(Label38)
        Panel7.Controls.Add(Label15)
        Panel7.Location = New System.Drawing.Point(552, 104)
        Panel7.Name = "Panel7"
        Panel7.Size = New System.Drawing.Size(178, 231)
        Panel7.TabIndex = 459
        ' 
        ' Label38
        ' 
        Label38.BackColor = System.Drawing.Color.Transparent
        Label38.Cursor = System.Windows.Forms.Cursors.Default
        Label38.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label38.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label38.Location = New System.Drawing.Point(4, 4)
        Label38.Name = "Label38"
        Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label38.Size = New System.Drawing.Size(168, 110)
        Label38.TabIndex = 352
        Label38.Text = "Copy A" & ControlChars.CrLf & "For" & ControlChars.CrLf & "Internal Revenue" & ControlChars.CrLf & "Service Center" & ControlChars.CrLf & "" & ControlChars.CrLf & "File with Form 1096."
        Label38.TextAlign = System.Drawing.ContentAlignment.TopRight
        ' 
        ' Label15
        ' 
        Label15.BackColor = System.Drawing.Color.Transparent
        Label15.Cursor = System.Windows.Forms.Cursors.Default
        Label15.Font = New System.Drawing.Font("Arial", 6.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label15.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label15.Location = New System.Drawing.Point(4, 120)
        Label15.Name = "Label15"
        Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label15.Size = New System.Drawing.Size(168, 90)
        Label15.TabIndex = 353
        Label15.Text = "For Privacy Act and Paperwork Reduction Act Notice, see the 2018 General Instructions for Certain Information Returns."
        Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        ' 
        ' Panel6
        ' 
        Panel6.BackColor = System.Drawing.Color.Transparent
        Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel6.Controls.Add(Panel30)
        Panel6.Controls.Add(Panel31)
        Panel6.Controls.Add(Panel22)
        Panel6.Controls.Add(Panel32)
        Panel6.Controls.Add(Panel13)
        Panel6.Location = New System.Drawing.Point(3, 334)
        Panel6.Name = "Panel6"
        Panel6.Size = New System.Drawing.Size(277, 101)
        Panel6.TabIndex = 1200
        Panel6.TabStop = True
        ' 
        ' Panel30
        ' 
        Panel30.BackColor = System.Drawing.Color.Transparent
        Panel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel30.Controls.Add(Label75)
        Panel30.Controls.Add(Label76)
        Panel30.Controls.Add(Label48)
        Panel30.Controls.Add(txtAmtToIRR)
        Panel30.Location = New System.Drawing.Point(-1, -1)
        Panel30.Name = "Panel30"
        Panel30.Size = New System.Drawing.Size(101, 52)
        Panel30.TabIndex = 0
        Panel30.TabStop = True
        ' 
        ' Label75
        ' 
        Label75.BackColor = System.Drawing.Color.Transparent
        Label75.Cursor = System.Windows.Forms.Cursors.Default
        Label75.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label75.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label75.Location = New System.Drawing.Point(1, 1)
        Label75.Name = "Label75"
        Label75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label75.Size = New System.Drawing.Size(20, 14)
        Label75.TabIndex = 354
        Label75.Text = "10"
        ' 
        ' Label76
        ' 
        Label76.BackColor = System.Drawing.Color.Transparent
        Label76.Cursor = System.Windows.Forms.Cursors.Default
        Label76.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label76.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label76.Location = New System.Drawing.Point(21, 1)
        Label76.Name = "Label76"
        Label76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label76.Size = New System.Drawing.Size(78, 26)
        Label76.TabIndex = 355
        Label76.Text = "Amount allocable to" & ControlChars.CrLf & "IRR within 5 years"
        ' 
        ' Label48
        ' 
        Label48.BackColor = System.Drawing.Color.Transparent
        Label48.Cursor = System.Windows.Forms.Cursors.Default
        Label48.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label48.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label48.Location = New System.Drawing.Point(2, 33)
        Label48.Name = "Label48"
        Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label48.Size = New System.Drawing.Size(14, 14)
        Label48.TabIndex = 356
        Label48.Text = "$"
        ' 
        ' txtAmtToIRR
        ' 
        txtAmtToIRR.AcceptsReturn = True
        txtAmtToIRR.BackColor = System.Drawing.Color.White
        txtAmtToIRR.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtAmtToIRR.Cursor = System.Windows.Forms.Cursors.IBeam
        txtAmtToIRR.Font = New System.Drawing.Font("Courier New", 9F)
        txtAmtToIRR.ForeColor = System.Drawing.SystemColors.WindowText
        txtAmtToIRR.Location = New System.Drawing.Point(14, 33)
        txtAmtToIRR.MaxLength = 13
        txtAmtToIRR.Name = "txtAmtToIRR"
        txtAmtToIRR.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtAmtToIRR.Size = New System.Drawing.Size(82, 14)
        txtAmtToIRR.TabIndex = 0
        txtAmtToIRR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Panel31
        ' 
        Panel31.BackColor = System.Drawing.Color.Transparent
        Panel31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel31.Controls.Add(Label74)
        Panel31.Controls.Add(Label77)
        Panel31.Controls.Add(txtFirstYearOfRoth)
        Panel31.Location = New System.Drawing.Point(99, -1)
        Panel31.Name = "Panel31"
        Panel31.Size = New System.Drawing.Size(91, 52)
        Panel31.TabIndex = 1
        Panel31.TabStop = True
        ' 
        ' Label74
        ' 
        Label74.BackColor = System.Drawing.Color.Transparent
        Label74.Cursor = System.Windows.Forms.Cursors.Default
        Label74.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label74.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label74.Location = New System.Drawing.Point(1, 1)
        Label74.Name = "Label74"
        Label74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label74.Size = New System.Drawing.Size(20, 14)
        Label74.TabIndex = 357
        Label74.Text = "11"
        ' 
        ' Label77
        ' 
        Label77.BackColor = System.Drawing.Color.Transparent
        Label77.Cursor = System.Windows.Forms.Cursors.Default
        Label77.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label77.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label77.Location = New System.Drawing.Point(21, 1)
        Label77.Name = "Label77"
        Label77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label77.Size = New System.Drawing.Size(68, 26)
        Label77.TabIndex = 358
        Label77.Text = "1st year of desig." & ControlChars.CrLf & "Roth contrib."
        ' 
        ' txtFirstYearOfRoth
        ' 
        txtFirstYearOfRoth.AcceptsReturn = True
        txtFirstYearOfRoth.BackColor = System.Drawing.Color.White
        txtFirstYearOfRoth.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtFirstYearOfRoth.Cursor = System.Windows.Forms.Cursors.IBeam
        txtFirstYearOfRoth.Font = New System.Drawing.Font("Courier New", 9F)
        txtFirstYearOfRoth.ForeColor = System.Drawing.SystemColors.WindowText
        txtFirstYearOfRoth.Location = New System.Drawing.Point(18, 33)
        txtFirstYearOfRoth.MaxLength = 4
        txtFirstYearOfRoth.Name = "txtFirstYearOfRoth"
        txtFirstYearOfRoth.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtFirstYearOfRoth.Size = New System.Drawing.Size(50, 14)
        txtFirstYearOfRoth.TabIndex = 0
        txtFirstYearOfRoth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ' 
        ' Panel22
        ' 
        Panel22.BackColor = System.Drawing.Color.Transparent
        Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel22.Controls.Add(Label58)
        Panel22.Controls.Add(Label59)
        Panel22.Controls.Add(chkIsFATCA)
        Panel22.Location = New System.Drawing.Point(189, -1)
        Panel22.Name = "Panel22"
        Panel22.Size = New System.Drawing.Size(89, 52)
        Panel22.TabIndex = 2
        Panel22.TabStop = True
        ' 
        ' Label58
        ' 
        Label58.BackColor = System.Drawing.Color.Transparent
        Label58.Cursor = System.Windows.Forms.Cursors.Default
        Label58.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label58.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label58.Location = New System.Drawing.Point(1, 1)
        Label58.Name = "Label58"
        Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label58.Size = New System.Drawing.Size(20, 14)
        Label58.TabIndex = 359
        Label58.Text = "12"
        ' 
        ' Label59
        ' 
        Label59.BackColor = System.Drawing.Color.Transparent
        Label59.Cursor = System.Windows.Forms.Cursors.Default
        Label59.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label59.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label59.Location = New System.Drawing.Point(21, 1)
        Label59.Name = "Label59"
        Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label59.Size = New System.Drawing.Size(66, 26)
        Label59.TabIndex = 360
        Label59.Text = "FATCA filing" & ControlChars.CrLf & "requirement"
        ' 
        ' chkIsFATCA
        ' 
        chkIsFATCA.AutoSize = True
        chkIsFATCA.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold)
        chkIsFATCA.Location = New System.Drawing.Point(37, 33)
        chkIsFATCA.Name = "chkIsFATCA"
        chkIsFATCA.Size = New System.Drawing.Size(15, 14)
        chkIsFATCA.TabIndex = 0
        chkIsFATCA.UseVisualStyleBackColor = True
        ' 
        ' Panel32
        ' 
        Panel32.BackColor = System.Drawing.Color.Transparent
        Panel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel32.Controls.Add(Label78)
        Panel32.Controls.Add(txtAccountNumber)
        Panel32.Location = New System.Drawing.Point(-1, 50)
        Panel32.Name = "Panel32"
        Panel32.Size = New System.Drawing.Size(191, 52)
        Panel32.TabIndex = 3
        Panel32.TabStop = True
        ' 
        ' Label78
        ' 
        Label78.BackColor = System.Drawing.Color.Transparent
        Label78.Cursor = System.Windows.Forms.Cursors.Default
        Label78.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label78.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label78.Location = New System.Drawing.Point(1, 1)
        Label78.Name = "Label78"
        Label78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label78.Size = New System.Drawing.Size(180, 14)
        Label78.TabIndex = 361
        Label78.Text = "Account number (see instructions)"
        ' 
        ' txtAccountNumber
        ' 
        txtAccountNumber.AcceptsReturn = True
        txtAccountNumber.BackColor = System.Drawing.Color.White
        txtAccountNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtAccountNumber.Cursor = System.Windows.Forms.Cursors.IBeam
        txtAccountNumber.Font = New System.Drawing.Font("Courier New", 9F)
        txtAccountNumber.ForeColor = System.Drawing.SystemColors.WindowText
        txtAccountNumber.Location = New System.Drawing.Point(4, 30)
        txtAccountNumber.MaxLength = 20
        txtAccountNumber.Name = "txtAccountNumber"
        txtAccountNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtAccountNumber.Size = New System.Drawing.Size(180, 14)
        txtAccountNumber.TabIndex = 0
        ' 
        ' Panel13
        ' 
        Panel13.BackColor = System.Drawing.Color.Transparent
        Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel13.Controls.Add(Label23)
        Panel13.Controls.Add(Label34)
        Panel13.Controls.Add(dtpPaymentDate)
        Panel13.Controls.Add(TextBox5)
        Panel13.Location = New System.Drawing.Point(189, 50)
        Panel13.Name = "Panel13"
        Panel13.Size = New System.Drawing.Size(89, 52)
        Panel13.TabIndex = 4
        Panel13.TabStop = True
        ' 
        ' Label23
        ' 
        Label23.BackColor = System.Drawing.Color.Transparent
        Label23.Cursor = System.Windows.Forms.Cursors.Default
        Label23.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label23.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label23.Location = New System.Drawing.Point(1, 1)
        Label23.Name = "Label23"
        Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label23.Size = New System.Drawing.Size(20, 14)
        Label23.TabIndex = 362
        Label23.Text = "13"
        ' 
        ' Label34
        ' 
        Label34.BackColor = System.Drawing.Color.Transparent
        Label34.Cursor = System.Windows.Forms.Cursors.Default
        Label34.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label34.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label34.Location = New System.Drawing.Point(21, 1)
        Label34.Name = "Label34"
        Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label34.Size = New System.Drawing.Size(66, 26)
        Label34.TabIndex = 363
        Label34.Text = "Date of" & ControlChars.CrLf & "payment"
        ' 
        ' dtpPaymentDate
        ' 
        dtpPaymentDate.AcceptsReturn = True
        dtpPaymentDate.BackColor = System.Drawing.Color.White
        dtpPaymentDate.BorderStyle = System.Windows.Forms.BorderStyle.None
        dtpPaymentDate.Cursor = System.Windows.Forms.Cursors.IBeam
        dtpPaymentDate.Font = New System.Drawing.Font("Courier New", 9F)
        dtpPaymentDate.ForeColor = System.Drawing.SystemColors.WindowText
        dtpPaymentDate.Location = New System.Drawing.Point(4, 30)
        dtpPaymentDate.MaxLength = 10
        dtpPaymentDate.Name = "dtpPaymentDate"
        dtpPaymentDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        dtpPaymentDate.Size = New System.Drawing.Size(80, 14)
        dtpPaymentDate.TabIndex = 0
        dtpPaymentDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ' 
        ' TextBox5
        ' 
        TextBox5.AcceptsReturn = True
        TextBox5.BackColor = System.Drawing.Color.White
        TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        TextBox5.Cursor = System.Windows.Forms.Cursors.IBeam
        TextBox5.Font = New System.Drawing.Font("Courier New", 9F)
        TextBox5.ForeColor = System.Drawing.SystemColors.WindowText
        TextBox5.Location = New System.Drawing.Point(4, 14)
        TextBox5.MaxLength = 10
        TextBox5.Name = "TextBox5"
        TextBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        TextBox5.Size = New System.Drawing.Size(80, 14)
        TextBox5.TabIndex = 1
        TextBox5.TabStop = False
        TextBox5.Visible = False
        ' 
        ' Panel20
        ' 
        Panel20.BackColor = System.Drawing.Color.Transparent
        Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel20.Controls.Add(Label28)
        Panel20.Controls.Add(Label40)
        Panel20.Controls.Add(Label44)
        Panel20.Controls.Add(txtStateTaxWithheld1)
        Panel20.Controls.Add(txtStateTaxWithheld2)
        Panel20.Location = New System.Drawing.Point(279, 334)
        Panel20.Name = "Panel20"
        Panel20.Size = New System.Drawing.Size(137, 51)
        Panel20.TabIndex = 1300
        Panel20.TabStop = True
        ' 
        ' Label28
        ' 
        Label28.BackColor = System.Drawing.Color.Transparent
        Label28.Cursor = System.Windows.Forms.Cursors.Default
        Label28.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label28.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label28.Location = New System.Drawing.Point(1, 1)
        Label28.Name = "Label28"
        Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label28.Size = New System.Drawing.Size(20, 14)
        Label28.TabIndex = 364
        Label28.Text = "14"
        ' 
        ' Label40
        ' 
        Label40.BackColor = System.Drawing.Color.Transparent
        Label40.Cursor = System.Windows.Forms.Cursors.Default
        Label40.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label40.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label40.Location = New System.Drawing.Point(21, 1)
        Label40.Name = "Label40"
        Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label40.Size = New System.Drawing.Size(112, 14)
        Label40.TabIndex = 365
        Label40.Text = "State tax withheld"
        ' 
        ' Label44
        ' 
        Label44.BackColor = System.Drawing.Color.Transparent
        Label44.Cursor = System.Windows.Forms.Cursors.Default
        Label44.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label44.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label44.Location = New System.Drawing.Point(2, 17)
        Label44.Name = "Label44"
        Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label44.Size = New System.Drawing.Size(14, 30)
        Label44.TabIndex = 366
        Label44.Text = "$" & ControlChars.CrLf & "$"
        ' 
        ' txtStateTaxWithheld1
        ' 
        txtStateTaxWithheld1.AcceptsReturn = True
        txtStateTaxWithheld1.BackColor = System.Drawing.Color.White
        txtStateTaxWithheld1.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtStateTaxWithheld1.Cursor = System.Windows.Forms.Cursors.IBeam
        txtStateTaxWithheld1.Font = New System.Drawing.Font("Courier New", 9F)
        txtStateTaxWithheld1.ForeColor = System.Drawing.SystemColors.WindowText
        txtStateTaxWithheld1.Location = New System.Drawing.Point(18, 17)
        txtStateTaxWithheld1.MaxLength = 13
        txtStateTaxWithheld1.Name = "txtStateTaxWithheld1"
        txtStateTaxWithheld1.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtStateTaxWithheld1.Size = New System.Drawing.Size(110, 14)
        txtStateTaxWithheld1.TabIndex = 0
        txtStateTaxWithheld1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' txtStateTaxWithheld2
        ' 
        txtStateTaxWithheld2.AcceptsReturn = True
        txtStateTaxWithheld2.BackColor = System.Drawing.Color.White
        txtStateTaxWithheld2.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtStateTaxWithheld2.Cursor = System.Windows.Forms.Cursors.IBeam
        txtStateTaxWithheld2.Font = New System.Drawing.Font("Courier New", 9F)
        txtStateTaxWithheld2.ForeColor = System.Drawing.SystemColors.WindowText
        txtStateTaxWithheld2.Location = New System.Drawing.Point(18, 33)
        txtStateTaxWithheld2.MaxLength = 13
        txtStateTaxWithheld2.Name = "txtStateTaxWithheld2"
        txtStateTaxWithheld2.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtStateTaxWithheld2.Size = New System.Drawing.Size(110, 14)
        txtStateTaxWithheld2.TabIndex = 1
        txtStateTaxWithheld2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Panel21
        ' 
        Panel21.BackColor = System.Drawing.Color.Transparent
        Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel21.Controls.Add(Label46)
        Panel21.Controls.Add(Label47)
        Panel21.Controls.Add(txtState1)
        Panel21.Controls.Add(txtStateIdNo1)
        Panel21.Controls.Add(txtState2)
        Panel21.Controls.Add(txtStateIdNo2)
        Panel21.Location = New System.Drawing.Point(415, 334)
        Panel21.Name = "Panel21"
        Panel21.Size = New System.Drawing.Size(160, 51)
        Panel21.TabIndex = 1400
        Panel21.TabStop = True
        ' 
        ' Label46
        ' 
        Label46.BackColor = System.Drawing.Color.Transparent
        Label46.Cursor = System.Windows.Forms.Cursors.Default
        Label46.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label46.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label46.Location = New System.Drawing.Point(1, 1)
        Label46.Name = "Label46"
        Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label46.Size = New System.Drawing.Size(20, 14)
        Label46.TabIndex = 367
        Label46.Text = "15"
        ' 
        ' Label47
        ' 
        Label47.BackColor = System.Drawing.Color.Transparent
        Label47.Cursor = System.Windows.Forms.Cursors.Default
        Label47.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label47.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label47.Location = New System.Drawing.Point(21, 1)
        Label47.Name = "Label47"
        Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label47.Size = New System.Drawing.Size(135, 14)
        Label47.TabIndex = 368
        Label47.Text = "State/Payer's state no."
        ' 
        ' txtState1
        ' 
        txtState1.AcceptsReturn = True
        txtState1.BackColor = System.Drawing.Color.White
        txtState1.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtState1.Cursor = System.Windows.Forms.Cursors.IBeam
        txtState1.Font = New System.Drawing.Font("Courier New", 9F)
        txtState1.ForeColor = System.Drawing.SystemColors.WindowText
        txtState1.Location = New System.Drawing.Point(4, 17)
        txtState1.MaxLength = 2
        txtState1.Name = "txtState1"
        txtState1.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtState1.Size = New System.Drawing.Size(22, 14)
        txtState1.TabIndex = 0
        txtState1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ' 
        ' txtStateIdNo1
        ' 
        txtStateIdNo1.AcceptsReturn = True
        txtStateIdNo1.BackColor = System.Drawing.Color.White
        txtStateIdNo1.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtStateIdNo1.Cursor = System.Windows.Forms.Cursors.IBeam
        txtStateIdNo1.Font = New System.Drawing.Font("Courier New", 9F)
        txtStateIdNo1.ForeColor = System.Drawing.SystemColors.WindowText
        txtStateIdNo1.Location = New System.Drawing.Point(30, 17)
        txtStateIdNo1.MaxLength = 20
        txtStateIdNo1.Name = "txtStateIdNo1"
        txtStateIdNo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtStateIdNo1.Size = New System.Drawing.Size(124, 14)
        txtStateIdNo1.TabIndex = 1
        ' 
        ' txtState2
        ' 
        txtState2.AcceptsReturn = True
        txtState2.BackColor = System.Drawing.Color.White
        txtState2.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtState2.Cursor = System.Windows.Forms.Cursors.IBeam
        txtState2.Font = New System.Drawing.Font("Courier New", 9F)
        txtState2.ForeColor = System.Drawing.SystemColors.WindowText
        txtState2.Location = New System.Drawing.Point(4, 33)
        txtState2.MaxLength = 2
        txtState2.Name = "txtState2"
        txtState2.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtState2.Size = New System.Drawing.Size(22, 14)
        txtState2.TabIndex = 2
        txtState2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ' 
        ' txtStateIdNo2
        ' 
        txtStateIdNo2.AcceptsReturn = True
        txtStateIdNo2.BackColor = System.Drawing.Color.White
        txtStateIdNo2.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtStateIdNo2.Cursor = System.Windows.Forms.Cursors.IBeam
        txtStateIdNo2.Font = New System.Drawing.Font("Courier New", 9F)
        txtStateIdNo2.ForeColor = System.Drawing.SystemColors.WindowText
        txtStateIdNo2.Location = New System.Drawing.Point(30, 33)
        txtStateIdNo2.MaxLength = 20
        txtStateIdNo2.Name = "txtStateIdNo2"
        txtStateIdNo2.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtStateIdNo2.Size = New System.Drawing.Size(124, 14)
        txtStateIdNo2.TabIndex = 3
        ' 
        ' Panel23
        ' 
        Panel23.BackColor = System.Drawing.Color.Transparent
        Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel23.Controls.Add(Label53)
        Panel23.Controls.Add(Label54)
        Panel23.Controls.Add(Label42)
        Panel23.Controls.Add(txtStateDistribution1)
        Panel23.Controls.Add(txtStateDistribution2)
        Panel23.Location = New System.Drawing.Point(574, 334)
        Panel23.Name = "Panel23"
        Panel23.Size = New System.Drawing.Size(156, 51)
        Panel23.TabIndex = 1500
        Panel23.TabStop = True
        ' 
        ' Label53
        ' 
        Label53.BackColor = System.Drawing.Color.Transparent
        Label53.Cursor = System.Windows.Forms.Cursors.Default
        Label53.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label53.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label53.Location = New System.Drawing.Point(1, 1)
        Label53.Name = "Label53"
        Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label53.Size = New System.Drawing.Size(20, 14)
        Label53.TabIndex = 369
        Label53.Text = "16"
        ' 
        ' Label54
        ' 
        Label54.BackColor = System.Drawing.Color.Transparent
        Label54.Cursor = System.Windows.Forms.Cursors.Default
        Label54.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label54.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label54.Location = New System.Drawing.Point(21, 1)
        Label54.Name = "Label54"
        Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label54.Size = New System.Drawing.Size(129, 14)
        Label54.TabIndex = 370
        Label54.Text = "State distribution"
        ' 
        ' Label42
        ' 
        Label42.BackColor = System.Drawing.Color.Transparent
        Label42.Cursor = System.Windows.Forms.Cursors.Default
        Label42.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label42.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label42.Location = New System.Drawing.Point(2, 17)
        Label42.Name = "Label42"
        Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label42.Size = New System.Drawing.Size(14, 30)
        Label42.TabIndex = 371
        Label42.Text = "$" & ControlChars.CrLf & "$"
        ' 
        ' txtStateDistribution1
        ' 
        txtStateDistribution1.AcceptsReturn = True
        txtStateDistribution1.BackColor = System.Drawing.Color.White
        txtStateDistribution1.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtStateDistribution1.Cursor = System.Windows.Forms.Cursors.IBeam
        txtStateDistribution1.Font = New System.Drawing.Font("Courier New", 9F)
        txtStateDistribution1.ForeColor = System.Drawing.SystemColors.WindowText
        txtStateDistribution1.Location = New System.Drawing.Point(18, 17)
        txtStateDistribution1.MaxLength = 13
        txtStateDistribution1.Name = "txtStateDistribution1"
        txtStateDistribution1.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtStateDistribution1.Size = New System.Drawing.Size(130, 14)
        txtStateDistribution1.TabIndex = 0
        txtStateDistribution1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' txtStateDistribution2
        ' 
        txtStateDistribution2.AcceptsReturn = True
        txtStateDistribution2.BackColor = System.Drawing.Color.White
        txtStateDistribution2.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtStateDistribution2.Cursor = System.Windows.Forms.Cursors.IBeam
        txtStateDistribution2.Font = New System.Drawing.Font("Courier New", 9F)
        txtStateDistribution2.ForeColor = System.Drawing.SystemColors.WindowText
        txtStateDistribution2.Location = New System.Drawing.Point(18, 33)
        txtStateDistribution2.MaxLength = 13
        txtStateDistribution2.Name = "txtStateDistribution2"
        txtStateDistribution2.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtStateDistribution2.Size = New System.Drawing.Size(130, 14)
        txtStateDistribution2.TabIndex = 1
        txtStateDistribution2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Panel25
        ' 
        Panel25.BackColor = System.Drawing.Color.Transparent
        Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel25.Controls.Add(Label55)
        Panel25.Controls.Add(Label57)
        Panel25.Controls.Add(Label60)
        Panel25.Controls.Add(txtLocalTaxWithheld1)
        Panel25.Controls.Add(txtLocalTaxWithheld2)
        Panel25.Location = New System.Drawing.Point(279, 384)
        Panel25.Name = "Panel25"
        Panel25.Size = New System.Drawing.Size(137, 51)
        Panel25.TabIndex = 1600
        Panel25.TabStop = True
        ' 
        ' Label55
        ' 
        Label55.BackColor = System.Drawing.Color.Transparent
        Label55.Cursor = System.Windows.Forms.Cursors.Default
        Label55.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label55.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label55.Location = New System.Drawing.Point(1, 1)
        Label55.Name = "Label55"
        Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label55.Size = New System.Drawing.Size(20, 14)
        Label55.TabIndex = 372
        Label55.Text = "17"
        ' 
        ' Label57
        ' 
        Label57.BackColor = System.Drawing.Color.Transparent
        Label57.Cursor = System.Windows.Forms.Cursors.Default
        Label57.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label57.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label57.Location = New System.Drawing.Point(21, 1)
        Label57.Name = "Label57"
        Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label57.Size = New System.Drawing.Size(112, 14)
        Label57.TabIndex = 373
        Label57.Text = "Local tax withheld"
        ' 
        ' Label60
        ' 
        Label60.BackColor = System.Drawing.Color.Transparent
        Label60.Cursor = System.Windows.Forms.Cursors.Default
        Label60.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label60.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label60.Location = New System.Drawing.Point(2, 17)
        Label60.Name = "Label60"
        Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label60.Size = New System.Drawing.Size(14, 30)
        Label60.TabIndex = 374
        Label60.Text = "$" & ControlChars.CrLf & "$"
        ' 
        ' txtLocalTaxWithheld1
        ' 
        txtLocalTaxWithheld1.AcceptsReturn = True
        txtLocalTaxWithheld1.BackColor = System.Drawing.Color.White
        txtLocalTaxWithheld1.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtLocalTaxWithheld1.Cursor = System.Windows.Forms.Cursors.IBeam
        txtLocalTaxWithheld1.Font = New System.Drawing.Font("Courier New", 9F)
        txtLocalTaxWithheld1.ForeColor = System.Drawing.SystemColors.WindowText
        txtLocalTaxWithheld1.Location = New System.Drawing.Point(18, 17)
        txtLocalTaxWithheld1.MaxLength = 13
        txtLocalTaxWithheld1.Name = "txtLocalTaxWithheld1"
        txtLocalTaxWithheld1.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtLocalTaxWithheld1.Size = New System.Drawing.Size(110, 14)
        txtLocalTaxWithheld1.TabIndex = 0
        txtLocalTaxWithheld1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' txtLocalTaxWithheld2
        ' 
        txtLocalTaxWithheld2.AcceptsReturn = True
        txtLocalTaxWithheld2.BackColor = System.Drawing.Color.White
        txtLocalTaxWithheld2.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtLocalTaxWithheld2.Cursor = System.Windows.Forms.Cursors.IBeam
        txtLocalTaxWithheld2.Font = New System.Drawing.Font("Courier New", 9F)
        txtLocalTaxWithheld2.ForeColor = System.Drawing.SystemColors.WindowText
        txtLocalTaxWithheld2.Location = New System.Drawing.Point(18, 33)
        txtLocalTaxWithheld2.MaxLength = 13
        txtLocalTaxWithheld2.Name = "txtLocalTaxWithheld2"
        txtLocalTaxWithheld2.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtLocalTaxWithheld2.Size = New System.Drawing.Size(110, 14)
        txtLocalTaxWithheld2.TabIndex = 1
        txtLocalTaxWithheld2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Panel8
        ' 
        Panel8.BackColor = System.Drawing.Color.Transparent
        Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel8.Controls.Add(Label52)
        Panel8.Controls.Add(Label90)
        Panel8.Controls.Add(txtLocal1)
        Panel8.Controls.Add(txtLocal2)
        Panel8.Location = New System.Drawing.Point(415, 384)
        Panel8.Name = "Panel8"
        Panel8.Size = New System.Drawing.Size(160, 51)
        Panel8.TabIndex = 1700
        Panel8.TabStop = True
        ' 
        ' Label52
        ' 
        Label52.BackColor = System.Drawing.Color.Transparent
        Label52.Cursor = System.Windows.Forms.Cursors.Default
        Label52.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label52.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label52.Location = New System.Drawing.Point(1, 1)
        Label52.Name = "Label52"
        Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label52.Size = New System.Drawing.Size(20, 14)
        Label52.TabIndex = 375
        Label52.Text = "18"
        ' 
        ' Label90
        ' 
        Label90.BackColor = System.Drawing.Color.Transparent
        Label90.Cursor = System.Windows.Forms.Cursors.Default
        Label90.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label90.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label90.Location = New System.Drawing.Point(21, 1)
        Label90.Name = "Label90"
        Label90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label90.Size = New System.Drawing.Size(135, 14)
        Label90.TabIndex = 376
        Label90.Text = "Name of locality"
        ' 
        ' txtLocal1
        ' 
        txtLocal1.AcceptsReturn = True
        txtLocal1.BackColor = System.Drawing.Color.White
        txtLocal1.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtLocal1.Cursor = System.Windows.Forms.Cursors.IBeam
        txtLocal1.Font = New System.Drawing.Font("Courier New", 9F)
        txtLocal1.ForeColor = System.Drawing.SystemColors.WindowText
        txtLocal1.Location = New System.Drawing.Point(4, 17)
        txtLocal1.MaxLength = 15
        txtLocal1.Name = "txtLocal1"
        txtLocal1.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtLocal1.Size = New System.Drawing.Size(150, 14)
        txtLocal1.TabIndex = 0
        ' 
        ' txtLocal2
        ' 
        txtLocal2.AcceptsReturn = True
        txtLocal2.BackColor = System.Drawing.Color.White
        txtLocal2.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtLocal2.Cursor = System.Windows.Forms.Cursors.IBeam
        txtLocal2.Font = New System.Drawing.Font("Courier New", 9F)
        txtLocal2.ForeColor = System.Drawing.SystemColors.WindowText
        txtLocal2.Location = New System.Drawing.Point(4, 33)
        txtLocal2.MaxLength = 15
        txtLocal2.Name = "txtLocal2"
        txtLocal2.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtLocal2.Size = New System.Drawing.Size(150, 14)
        txtLocal2.TabIndex = 1
        ' 
        ' Panel15
        ' 
        Panel15.BackColor = System.Drawing.Color.Transparent
        Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel15.Controls.Add(Label61)
        Panel15.Controls.Add(Label62)
        Panel15.Controls.Add(Label63)
        Panel15.Controls.Add(txtLocalDistribution1)
        Panel15.Controls.Add(txtLocalDistribution2)
        Panel15.Location = New System.Drawing.Point(574, 384)
        Panel15.Name = "Panel15"
        Panel15.Size = New System.Drawing.Size(156, 51)
        Panel15.TabIndex = 1800
        Panel15.TabStop = True
        ' 
        ' Label61
        ' 
        Label61.BackColor = System.Drawing.Color.Transparent
        Label61.Cursor = System.Windows.Forms.Cursors.Default
        Label61.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label61.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label61.Location = New System.Drawing.Point(1, 1)
        Label61.Name = "Label61"
        Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label61.Size = New System.Drawing.Size(20, 14)
        Label61.TabIndex = 377
        Label61.Text = "19"
        ' 
        ' Label62
        ' 
        Label62.BackColor = System.Drawing.Color.Transparent
        Label62.Cursor = System.Windows.Forms.Cursors.Default
        Label62.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label62.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label62.Location = New System.Drawing.Point(21, 1)
        Label62.Name = "Label62"
        Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label62.Size = New System.Drawing.Size(129, 14)
        Label62.TabIndex = 378
        Label62.Text = "Local distribution"
        ' 
        ' Label63
        ' 
        Label63.BackColor = System.Drawing.Color.Transparent
        Label63.Cursor = System.Windows.Forms.Cursors.Default
        Label63.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label63.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label63.Location = New System.Drawing.Point(2, 17)
        Label63.Name = "Label63"
        Label63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label63.Size = New System.Drawing.Size(14, 30)
        Label63.TabIndex = 379
        Label63.Text = "$" & ControlChars.CrLf & "$"
        ' 
        ' txtLocalDistribution1
        ' 
        txtLocalDistribution1.AcceptsReturn = True
        txtLocalDistribution1.BackColor = System.Drawing.Color.White
        txtLocalDistribution1.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtLocalDistribution1.Cursor = System.Windows.Forms.Cursors.IBeam
        txtLocalDistribution1.Font = New System.Drawing.Font("Courier New", 9F)
        txtLocalDistribution1.ForeColor = System.Drawing.SystemColors.WindowText
        txtLocalDistribution1.Location = New System.Drawing.Point(18, 17)
        txtLocalDistribution1.MaxLength = 13
        txtLocalDistribution1.Name = "txtLocalDistribution1"
        txtLocalDistribution1.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtLocalDistribution1.Size = New System.Drawing.Size(130, 14)
        txtLocalDistribution1.TabIndex = 0
        txtLocalDistribution1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' txtLocalDistribution2
        ' 
        txtLocalDistribution2.AcceptsReturn = True
        txtLocalDistribution2.BackColor = System.Drawing.Color.White
        txtLocalDistribution2.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtLocalDistribution2.Cursor = System.Windows.Forms.Cursors.IBeam
        txtLocalDistribution2.Font = New System.Drawing.Font("Courier New", 9F)
        txtLocalDistribution2.ForeColor = System.Drawing.SystemColors.WindowText
        txtLocalDistribution2.Location = New System.Drawing.Point(18, 33)
        txtLocalDistribution2.MaxLength = 13
        txtLocalDistribution2.Name = "txtLocalDistribution2"
        txtLocalDistribution2.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtLocalDistribution2.Size = New System.Drawing.Size(130, 14)
        txtLocalDistribution2.TabIndex = 1
        txtLocalDistribution2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' lblInstruction
        ' 
        lblInstruction.AutoSize = True
        lblInstruction.BackColor = System.Drawing.Color.Transparent
        lblInstruction.Cursor = System.Windows.Forms.Cursors.Hand
        lblInstruction.Font = New System.Drawing.Font("Arial", 9F, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CByte(0))
        lblInstruction.ForeColor = System.Drawing.Color.Blue
        lblInstruction.Location = New System.Drawing.Point(5, 440)
        lblInstruction.Name = "lblInstruction"
        lblInstruction.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblInstruction.Size = New System.Drawing.Size(190, 15)
        lblInstruction.TabIndex = 380
        lblInstruction.Text = "Official 1099-R  IRS Instructions"
        ' 
        ' Label64
        ' 
        Label64.BackColor = System.Drawing.Color.Transparent
        Label64.Cursor = System.Windows.Forms.Cursors.Default
        Label64.Font = New System.Drawing.Font("Arial", 6.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label64.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label64.Location = New System.Drawing.Point(205, 441)
        Label64.Name = "Label64"
        Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label64.Size = New System.Drawing.Size(255, 14)
        Label64.TabIndex = 381
        Label64.Text = "Form 1099-R    Cat. No. 14436Q    www.irs.gov/Form1099R"
        ' 
        ' Label6
        ' 
        Label6.BackColor = System.Drawing.Color.Transparent
        Label6.Cursor = System.Windows.Forms.Cursors.Default
        Label6.Font = New System.Drawing.Font("Arial", 6.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label6.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label6.Location = New System.Drawing.Point(460, 441)
        Label6.Name = "Label6"
        Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label6.Size = New System.Drawing.Size(270, 14)
        Label6.TabIndex = 382
        Label6.Text = "Department of the Treasury - Internal Revenue Service"
        Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        ' 
        ' lblEfileMsg
        ' 
        lblEfileMsg.BackColor = System.Drawing.SystemColors.Control
        lblEfileMsg.Cursor = System.Windows.Forms.Cursors.Default
        lblEfileMsg.Font = New System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold)
        lblEfileMsg.ForeColor = System.Drawing.SystemColors.ControlText
        lblEfileMsg.Location = New System.Drawing.Point(5, 462)
        lblEfileMsg.Name = "lblEfileMsg"
        lblEfileMsg.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblEfileMsg.Size = New System.Drawing.Size(725, 30)
        lblEfileMsg.TabIndex = 383
        lblEfileMsg.Text = "This form can be e-filed through the software by clicking E-file in the menu bar "
        lblEfileMsg.TextAlign = System.Drawing.ContentAlignment.TopCenter
        ' 
        ' IrsForm1099RUC
        ' 
        AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        AutoSize = True
        AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        BackColor = System.Drawing.Color.Silver
        Controls.Add(chkIsVoid)
        Controls.Add(Label36)
        Controls.Add(chkIsCorrected)
        Controls.Add(Label4)
        Controls.Add(Label3)
        Controls.Add(Label2)
        Controls.Add(Label19)
        Controls.Add(Label8)
        Controls.Add(Label37)
        Controls.Add(Panel2)
        Controls.Add(Panel9)
        Controls.Add(Panel10)
        Controls.Add(Panel5)
        Controls.Add(Panel16)
        Controls.Add(Panel24)
        Controls.Add(Panel3)
        Controls.Add(Panel33)
        Controls.Add(Panel1)
        Controls.Add(Panel34)
        Controls.Add(Panel17)
        Controls.Add(Panel11)
        Controls.Add(Panel18)
        Controls.Add(Panel4)
        Controls.Add(Panel12)
        Controls.Add(Panel19)
        Controls.Add(Panel14)
        Controls.Add(Panel7)
        Controls.Add(Panel6)
        Controls.Add(Panel20)
        Controls.Add(Panel21)
        Controls.Add(Panel23)
        Controls.Add(Panel25)
        Controls.Add(Panel8)
        Controls.Add(Panel15)
        Controls.Add(lblInstruction)
        Controls.Add(Label64)
        Controls.Add(Label6)
        Controls.Add(lblEfileMsg)
        Name = "IrsForm1099RUC"
        Size = New System.Drawing.Size(733, 492)
        Panel2.ResumeLayout(False)
        Panel2.PerformLayout()
        Panel9.ResumeLayout(False)
        Panel9.PerformLayout()
        Panel10.ResumeLayout(False)
        Panel10.PerformLayout()
        Panel5.ResumeLayout(False)
        Panel5.PerformLayout()
        Panel16.ResumeLayout(False)
        Panel16.PerformLayout()
        Panel24.ResumeLayout(False)
        Panel3.ResumeLayout(False)
        Panel3.PerformLayout()
        Panel33.ResumeLayout(False)
        Panel33.PerformLayout()
        Panel1.ResumeLayout(False)
        Panel1.PerformLayout()
        Panel34.ResumeLayout(False)
        Panel34.PerformLayout()
        Panel17.ResumeLayout(False)
        Panel17.PerformLayout()
        Panel11.ResumeLayout(False)
        Panel11.PerformLayout()
        Panel18.ResumeLayout(False)
        Panel18.PerformLayout()
        Panel4.ResumeLayout(False)
        Panel4.PerformLayout()
        Panel12.ResumeLayout(False)
        Panel12.PerformLayout()
        Panel19.ResumeLayout(False)
        Panel19.PerformLayout()
        Panel14.ResumeLayout(False)
        Panel14.PerformLayout()
        Panel7.ResumeLayout(False)
        Panel6.ResumeLayout(False)
        Panel6.PerformLayout()
        Panel30.ResumeLayout(False)
        Panel30.PerformLayout()
        Panel31.ResumeLayout(False)
        Panel31.PerformLayout()
        Panel22.ResumeLayout(False)
        Panel22.PerformLayout()
        Panel32.ResumeLayout(False)
        Panel32.PerformLayout()
        Panel13.ResumeLayout(False)
        Panel13.PerformLayout()
        Panel20.ResumeLayout(False)
        Panel20.PerformLayout()
        Panel21.ResumeLayout(False)
        Panel21.PerformLayout()
        Panel23.ResumeLayout(False)
        Panel23.PerformLayout()
        Panel25.ResumeLayout(False)
        Panel25.PerformLayout()
        Panel8.ResumeLayout(False)
        Panel8.PerformLayout()
        Panel15.ResumeLayout(False)
        Panel15.PerformLayout()
        ResumeLayout(False)
        PerformLayout()

    End Sub


    Friend WithEvents Panel13 As Panel
    Public WithEvents TextBox5 As TextBox
    Public WithEvents Label23 As Label
    Public WithEvents Label34 As Label
    Friend WithEvents Panel19 As Panel
    Public WithEvents txtYourPercentage As TextBox
    Public WithEvents Label50 As Label
    Public WithEvents Label51 As Label
    Friend WithEvents Panel30 As Panel
    Public WithEvents txtAmtToIRR As TextBox
    Public WithEvents Label75 As Label
    Public WithEvents Label76 As Label
    Friend WithEvents Panel31 As Panel
    Public WithEvents txtFirstYearOfRoth As TextBox
    Public WithEvents Label74 As Label
    Public WithEvents Label77 As Label
    Friend WithEvents Panel32 As Panel
    Public WithEvents Label78 As Label
    Public WithEvents txtAccountNumber As TextBox
    Public WithEvents Label41 As Label
    Public WithEvents txtRecipientAddressLine1 As TextBox
    Friend WithEvents Panel24 As Panel
    Public WithEvents lblFormYear As Label
    Public WithEvents Label22 As Label
    Public WithEvents Label1 As Label
    Public WithEvents Label19 As Label
    Public WithEvents Label56 As Label
    Public WithEvents txtRecipientAddressCityStateZip As TextBox
    Friend WithEvents Panel5 As Panel
    Public WithEvents txtCompanyName As TextBox
    Public WithEvents txtRecipientNameSuffix As TextBox
    Public WithEvents Label43 As Label
    Public WithEvents txtRecipientNameFirst As TextBox
    Public WithEvents txtRecipientNameLast As TextBox
    Public WithEvents txtRecipientNameMiddleInitial As TextBox
    Public WithEvents Label45 As Label
    Public WithEvents lblTaxCount As Label
    Friend WithEvents Panel18 As Panel
    Public WithEvents lblClientId As TextBox
    Public WithEvents Label24 As Label
    Public WithEvents Label18 As Label
    Public WithEvents txtAmtSecurities As TextBox
    Public WithEvents Label24_8 As Label
    Public WithEvents txtTaxpayerNo As TextBox
    Public WithEvents Label33 As Label
    Public WithEvents txtRecipientAddressLine2 As TextBox
    Public WithEvents txtFederalNum As TextBox
    Friend WithEvents Panel10 As Panel
    Friend WithEvents Panel9 As Panel
    Public WithEvents Label26 As Label
    Friend WithEvents Panel16 As Panel
    Public WithEvents Label38 As Label
    Friend WithEvents Panel6 As Panel
    Public WithEvents txtFilerName As TextBox
    Public WithEvents Label37 As Label
    Friend WithEvents Panel2 As Panel
    Public WithEvents txtFilerAddressLine1 As TextBox
    Public WithEvents txtFilerAddressLine2 As TextBox
    Public WithEvents txtFilerAddressCityStateZip As TextBox
    Public WithEvents txtFilerPhone As TextBox
    Public WithEvents Label6 As Label
End Class
