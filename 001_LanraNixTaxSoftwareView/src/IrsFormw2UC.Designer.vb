Partial Class IrsFormw2UC
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Panel1 = New System.Windows.Forms.Panel()
        Label21 = New System.Windows.Forms.Label()
        cbIsVoid = New System.Windows.Forms.CheckBox()
        Label36 = New System.Windows.Forms.Label()
        Panel10 = New System.Windows.Forms.Panel()
        Label22 = New System.Windows.Forms.Label()
        Label23 = New System.Windows.Forms.Label()
        txtRecipientSSN = New System.Windows.Forms.TextBox()
        Label19 = New System.Windows.Forms.Label()
        lbCMBNo = New System.Windows.Forms.Label()
        Panel9 = New System.Windows.Forms.Panel()
        Label26 = New System.Windows.Forms.Label()
        Label27 = New System.Windows.Forms.Label()
        txtFilerEIN = New System.Windows.Forms.TextBox()
        Panel2 = New System.Windows.Forms.Panel()
        Label28 = New System.Windows.Forms.Label()
        Label29 = New System.Windows.Forms.Label()
        txtFilerName = New System.Windows.Forms.TextBox()
        txtFilerAddressLine1 = New System.Windows.Forms.TextBox()
        txtFilerAddressLine2 = New System.Windows.Forms.TextBox()
        txtFilerAddressCityStateZip = New System.Windows.Forms.TextBox()
        txtFilerPhone = New System.Windows.Forms.TextBox()
        Panel3 = New System.Windows.Forms.Panel()
        Label30 = New System.Windows.Forms.Label()
        Label31 = New System.Windows.Forms.Label()
        txtControlNumber = New System.Windows.Forms.TextBox()
        Panel5 = New System.Windows.Forms.Panel()
        Label33 = New System.Windows.Forms.Label()
        Label34 = New System.Windows.Forms.Label()
        Label37 = New System.Windows.Forms.Label()
        Label38 = New System.Windows.Forms.Label()
        txtRecipientNameFirst = New System.Windows.Forms.TextBox()
        txtRecipientNameMiddleInitial = New System.Windows.Forms.TextBox()
        txtRecipientNameLast = New System.Windows.Forms.TextBox()
        txtRecipientNameSuffix = New System.Windows.Forms.TextBox()
        Panel16 = New System.Windows.Forms.Panel()
        txtRecipientAddressLine1 = New System.Windows.Forms.TextBox()
        txtRecipientAddressLine2 = New System.Windows.Forms.TextBox()
        txtRecipientAddressCityStateZip = New System.Windows.Forms.TextBox()
        lblTaxCount = New System.Windows.Forms.Label()
        lblSSNMessage = New System.Windows.Forms.Label()
        Label39 = New System.Windows.Forms.Label()
        Label40 = New System.Windows.Forms.Label()
        Panel4 = New System.Windows.Forms.Panel()
        Label41 = New System.Windows.Forms.Label()
        Label42 = New System.Windows.Forms.Label()
        Label24_0 = New System.Windows.Forms.Label()
        txtWages = New System.Windows.Forms.TextBox()
        Panel6 = New System.Windows.Forms.Panel()
        Label43 = New System.Windows.Forms.Label()
        Label44 = New System.Windows.Forms.Label()
        Label70 = New System.Windows.Forms.Label()
        txtFedIncomeTWH = New System.Windows.Forms.TextBox()
        Panel7 = New System.Windows.Forms.Panel()
        Label45 = New System.Windows.Forms.Label()
        Label46 = New System.Windows.Forms.Label()
        Label71 = New System.Windows.Forms.Label()
        txtSSWages = New System.Windows.Forms.TextBox()
        Panel8 = New System.Windows.Forms.Panel()
        Label47 = New System.Windows.Forms.Label()
        Label49 = New System.Windows.Forms.Label()
        Label72 = New System.Windows.Forms.Label()
        txtSSTWH = New System.Windows.Forms.TextBox()
        Panel11 = New System.Windows.Forms.Panel()
        Label51 = New System.Windows.Forms.Label()
        Label52 = New System.Windows.Forms.Label()
        Label73 = New System.Windows.Forms.Label()
        txtMedicareWagesTips = New System.Windows.Forms.TextBox()
        Panel12 = New System.Windows.Forms.Panel()
        Label53 = New System.Windows.Forms.Label()
        Label54 = New System.Windows.Forms.Label()
        Label74 = New System.Windows.Forms.Label()
        txtMedicareTWH = New System.Windows.Forms.TextBox()
        Panel13 = New System.Windows.Forms.Panel()
        Label55 = New System.Windows.Forms.Label()
        Label56 = New System.Windows.Forms.Label()
        Label75 = New System.Windows.Forms.Label()
        txtSSTips = New System.Windows.Forms.TextBox()
        Panel14 = New System.Windows.Forms.Panel()
        Label58 = New System.Windows.Forms.Label()
        Label59 = New System.Windows.Forms.Label()
        Label76 = New System.Windows.Forms.Label()
        txtAllocatedTips = New System.Windows.Forms.TextBox()
        Panel17 = New System.Windows.Forms.Panel()
        Label61 = New System.Windows.Forms.Label()
        Label62 = New System.Windows.Forms.Label()
        txtVerificationCode = New System.Windows.Forms.TextBox()
        Panel18 = New System.Windows.Forms.Panel()
        Label63 = New System.Windows.Forms.Label()
        Label64 = New System.Windows.Forms.Label()
        Label77 = New System.Windows.Forms.Label()
        txtDependentCareBenefits = New System.Windows.Forms.TextBox()
        Panel19 = New System.Windows.Forms.Panel()
        Label65 = New System.Windows.Forms.Label()
        Label66 = New System.Windows.Forms.Label()
        Label78 = New System.Windows.Forms.Label()
        txtNonqualifiedPlans = New System.Windows.Forms.TextBox()
        Panel21 = New System.Windows.Forms.Panel()
        Label67 = New System.Windows.Forms.Label()
        Label94 = New System.Windows.Forms.Label()
        cbbCodeA = New System.Windows.Forms.ComboBox()
        Label79 = New System.Windows.Forms.Label()
        txtAmtA = New System.Windows.Forms.TextBox()
        Panel24 = New System.Windows.Forms.Panel()
        Label68 = New System.Windows.Forms.Label()
        Label91 = New System.Windows.Forms.Label()
        cbbCodeB = New System.Windows.Forms.ComboBox()
        Label80 = New System.Windows.Forms.Label()
        txtAmtB = New System.Windows.Forms.TextBox()
        Panel27 = New System.Windows.Forms.Panel()
        Label69 = New System.Windows.Forms.Label()
        Label92 = New System.Windows.Forms.Label()
        cbbCodeC = New System.Windows.Forms.ComboBox()
        Label81 = New System.Windows.Forms.Label()
        txtAmtC = New System.Windows.Forms.TextBox()
        Panel28 = New System.Windows.Forms.Panel()
        Label93 = New System.Windows.Forms.Label()
        Label60 = New System.Windows.Forms.Label()
        cbbCodeD = New System.Windows.Forms.ComboBox()
        Label82 = New System.Windows.Forms.Label()
        txtAmtD = New System.Windows.Forms.TextBox()
        Panel22 = New System.Windows.Forms.Panel()
        Label95 = New System.Windows.Forms.Label()
        Label96 = New System.Windows.Forms.Label()
        cbIsStatutoryEmployee = New System.Windows.Forms.CheckBox()
        Label1 = New System.Windows.Forms.Label()
        cbIsRetirementPlan = New System.Windows.Forms.CheckBox()
        Label4 = New System.Windows.Forms.Label()
        cbIsThirdPartySickPay = New System.Windows.Forms.CheckBox()
        Panel25 = New System.Windows.Forms.Panel()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        txtOtherLine1 = New System.Windows.Forms.TextBox()
        txtOtherAmt1 = New System.Windows.Forms.TextBox()
        txtOtherLine2 = New System.Windows.Forms.TextBox()
        txtOtherAmt2 = New System.Windows.Forms.TextBox()
        txtOtherLine3 = New System.Windows.Forms.TextBox()
        txtOtherAmt3 = New System.Windows.Forms.TextBox()
        Panel29 = New System.Windows.Forms.Panel()
        Label7 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        txtStateCode1 = New System.Windows.Forms.TextBox()
        txtStateId1 = New System.Windows.Forms.TextBox()
        txtStateCode2 = New System.Windows.Forms.TextBox()
        txtStateId2 = New System.Windows.Forms.TextBox()
        Panel30 = New System.Windows.Forms.Panel()
        Label11 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label83 = New System.Windows.Forms.Label()
        txtStateWages1 = New System.Windows.Forms.TextBox()
        Label84 = New System.Windows.Forms.Label()
        txtStateWages2 = New System.Windows.Forms.TextBox()
        Panel31 = New System.Windows.Forms.Panel()
        Label13 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label85 = New System.Windows.Forms.Label()
        txtStateIncomeTax1 = New System.Windows.Forms.TextBox()
        Label86 = New System.Windows.Forms.Label()
        txtStateIncomeTax2 = New System.Windows.Forms.TextBox()
        Panel32 = New System.Windows.Forms.Panel()
        Label16 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label87 = New System.Windows.Forms.Label()
        txtLocalWages1 = New System.Windows.Forms.TextBox()
        Label88 = New System.Windows.Forms.Label()
        txtLocalWages2 = New System.Windows.Forms.TextBox()
        Panel20 = New System.Windows.Forms.Panel()
        Label18 = New System.Windows.Forms.Label()
        Label32 = New System.Windows.Forms.Label()
        Label89 = New System.Windows.Forms.Label()
        txtLocalIncomeTax1 = New System.Windows.Forms.TextBox()
        Label90 = New System.Windows.Forms.Label()
        txtLocalIncomeTax2 = New System.Windows.Forms.TextBox()
        Panel26 = New System.Windows.Forms.Panel()
        Label35 = New System.Windows.Forms.Label()
        Label48 = New System.Windows.Forms.Label()
        txtLocalityName1 = New System.Windows.Forms.TextBox()
        txtLocalityName2 = New System.Windows.Forms.TextBox()
        FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Label3 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        lblFormYear = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        lblInstruction = New System.Windows.Forms.Label()
        Label24 = New System.Windows.Forms.Label()
        Label25 = New System.Windows.Forms.Label()
        Panel1.SuspendLayout()
        Panel10.SuspendLayout()
        Panel9.SuspendLayout()
        Panel2.SuspendLayout()
        Panel3.SuspendLayout()
        Panel5.SuspendLayout()
        Panel16.SuspendLayout()
        Panel4.SuspendLayout()
        Panel6.SuspendLayout()
        Panel7.SuspendLayout()
        Panel8.SuspendLayout()
        Panel11.SuspendLayout()
        Panel12.SuspendLayout()
        Panel13.SuspendLayout()
        Panel14.SuspendLayout()
        Panel17.SuspendLayout()
        Panel18.SuspendLayout()
        Panel19.SuspendLayout()
        Panel21.SuspendLayout()
        Panel24.SuspendLayout()
        Panel27.SuspendLayout()
        Panel28.SuspendLayout()
        Panel22.SuspendLayout()
        Panel25.SuspendLayout()
        Panel29.SuspendLayout()
        Panel30.SuspendLayout()
        Panel31.SuspendLayout()
        Panel32.SuspendLayout()
        Panel20.SuspendLayout()
        Panel26.SuspendLayout()
        FlowLayoutPanel1.SuspendLayout()
        SuspendLayout()
        ' 
        ' Panel1
        ' 
        Panel1.BackColor = System.Drawing.Color.Transparent
        Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1.Controls.Add(Label21)
        Panel1.Controls.Add(cbIsVoid)
        Panel1.Controls.Add(Label36)
        Panel1.Location = New System.Drawing.Point(3, 3)
        Panel1.Name = "Panel1"
        Panel1.Size = New System.Drawing.Size(150, 37)
        Panel1.TabIndex = 1
        ' 
        ' Label21
        ' 
        Label21.AutoSize = True
        Label21.BackColor = System.Drawing.Color.Transparent
        Label21.Cursor = System.Windows.Forms.Cursors.Default
        Label21.Font = New System.Drawing.Font("Arial", 11.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label21.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label21.Location = New System.Drawing.Point(6, 10)
        Label21.Name = "Label21"
        Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label21.Size = New System.Drawing.Size(56, 18)
        Label21.TabIndex = 30
        Label21.Text = "22222"
        ' 
        ' cbIsVoid
        ' 
        cbIsVoid.AutoSize = True
        cbIsVoid.Enabled = False
        cbIsVoid.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold)
        cbIsVoid.Location = New System.Drawing.Point(94, 12)
        cbIsVoid.Name = "cbIsVoid"
        cbIsVoid.Size = New System.Drawing.Size(15, 14)
        cbIsVoid.TabIndex = 0
        cbIsVoid.TabStop = False
        cbIsVoid.UseVisualStyleBackColor = True
        ' 
        ' Label36
        ' 
        Label36.AutoSize = True
        Label36.BackColor = System.Drawing.Color.Transparent
        Label36.Cursor = System.Windows.Forms.Cursors.Default
        Label36.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label36.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label36.Location = New System.Drawing.Point(110, 10)
        Label36.Name = "Label36"
        Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label36.Size = New System.Drawing.Size(36, 16)
        Label36.TabIndex = 31
        Label36.Text = "Void"
        ' 
        ' Panel10
        ' 
        Panel10.BackColor = System.Drawing.Color.Transparent
        Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel10.Controls.Add(Label22)
        Panel10.Controls.Add(Label23)
        Panel10.Controls.Add(txtRecipientSSN)
        Panel10.Location = New System.Drawing.Point(152, 3)
        Panel10.Name = "Panel10"
        Panel10.Size = New System.Drawing.Size(261, 37)
        Panel10.TabIndex = 2
        ' 
        ' Label22
        ' 
        Label22.BackColor = System.Drawing.Color.Transparent
        Label22.Cursor = System.Windows.Forms.Cursors.Default
        Label22.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label22.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label22.Location = New System.Drawing.Point(1, 1)
        Label22.Name = "Label22"
        Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label22.Size = New System.Drawing.Size(14, 14)
        Label22.TabIndex = 30
        Label22.Text = "a"
        ' 
        ' Label23
        ' 
        Label23.BackColor = System.Drawing.Color.Transparent
        Label23.Cursor = System.Windows.Forms.Cursors.Default
        Label23.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label23.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label23.Location = New System.Drawing.Point(15, 1)
        Label23.Name = "Label23"
        Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label23.Size = New System.Drawing.Size(240, 14)
        Label23.TabIndex = 31
        Label23.Text = "Employee's social security number"
        ' 
        ' txtRecipientSSN
        ' 
        txtRecipientSSN.AcceptsReturn = True
        txtRecipientSSN.BackColor = System.Drawing.Color.White
        txtRecipientSSN.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtRecipientSSN.Cursor = System.Windows.Forms.Cursors.IBeam
        txtRecipientSSN.Font = New System.Drawing.Font("Courier New", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        txtRecipientSSN.ForeColor = System.Drawing.SystemColors.WindowText
        txtRecipientSSN.Location = New System.Drawing.Point(18, 18)
        txtRecipientSSN.MaxLength = 11
        txtRecipientSSN.Name = "txtRecipientSSN"
        txtRecipientSSN.ReadOnly = True
        txtRecipientSSN.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtRecipientSSN.Size = New System.Drawing.Size(130, 14)
        txtRecipientSSN.TabIndex = 0
        txtRecipientSSN.TabStop = False
        ' 
        ' Label19
        ' 
        Label19.AutoSize = True
        Label19.BackColor = System.Drawing.Color.Transparent
        Label19.Cursor = System.Windows.Forms.Cursors.Default
        Label19.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label19.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label19.Location = New System.Drawing.Point(430, 16)
        Label19.Name = "Label19"
        Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label19.Size = New System.Drawing.Size(150, 15)
        Label19.TabIndex = 30
        Label19.Text = "For Official Use Only ▶"
        ' 
        ' lbCMBNo
        ' 
        lbCMBNo.AutoSize = True
        lbCMBNo.BackColor = System.Drawing.Color.Transparent
        lbCMBNo.Cursor = System.Windows.Forms.Cursors.Default
        lbCMBNo.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        lbCMBNo.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        lbCMBNo.Location = New System.Drawing.Point(600, 16)
        lbCMBNo.Name = "lbCMBNo"
        lbCMBNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        lbCMBNo.Size = New System.Drawing.Size(120, 15)
        lbCMBNo.TabIndex = 31
        lbCMBNo.Text = "OMB No. 1545-0008"
        ' 
        ' Panel9
        ' 
        Panel9.BackColor = System.Drawing.Color.Transparent
        Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel9.Controls.Add(Label26)
        Panel9.Controls.Add(Label27)
        Panel9.Controls.Add(txtFilerEIN)
        Panel9.Location = New System.Drawing.Point(3, 39)
        Panel9.Name = "Panel9"
        Panel9.Size = New System.Drawing.Size(410, 34)
        Panel9.TabIndex = 3
        ' 
        ' Label26
        ' 
        Label26.BackColor = System.Drawing.Color.Transparent
        Label26.Cursor = System.Windows.Forms.Cursors.Default
        Label26.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label26.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label26.Location = New System.Drawing.Point(1, 1)
        Label26.Name = "Label26"
        Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label26.Size = New System.Drawing.Size(14, 14)
        Label26.TabIndex = 30
        Label26.Text = "b"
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
        Label27.Size = New System.Drawing.Size(300, 14)
        Label27.TabIndex = 31
        Label27.Text = "Employer identification number (EIN)"
        ' 
        ' txtFilerEIN
        ' 
        txtFilerEIN.AcceptsReturn = True
        txtFilerEIN.BackColor = System.Drawing.Color.White
        txtFilerEIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtFilerEIN.Cursor = System.Windows.Forms.Cursors.IBeam
        txtFilerEIN.Font = New System.Drawing.Font("Courier New", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        txtFilerEIN.ForeColor = System.Drawing.SystemColors.WindowText
        txtFilerEIN.Location = New System.Drawing.Point(18, 17)
        txtFilerEIN.MaxLength = 10
        txtFilerEIN.Name = "txtFilerEIN"
        txtFilerEIN.ReadOnly = True
        txtFilerEIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtFilerEIN.Size = New System.Drawing.Size(140, 14)
        txtFilerEIN.TabIndex = 0
        txtFilerEIN.TabStop = False
        ' 
        ' Panel2
        ' 
        Panel2.BackColor = System.Drawing.Color.Transparent
        Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2.Controls.Add(Label28)
        Panel2.Controls.Add(Label29)
        Panel2.Controls.Add(txtFilerName)
        Panel2.Controls.Add(txtFilerAddressLine1)
        Panel2.Controls.Add(txtFilerAddressLine2)
        Panel2.Controls.Add(txtFilerAddressCityStateZip)
        Panel2.Controls.Add(txtFilerPhone)
        Panel2.Location = New System.Drawing.Point(3, 72)
        Panel2.Name = "Panel2"
        Panel2.Size = New System.Drawing.Size(410, 100)
        Panel2.TabIndex = 4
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
        Label28.Size = New System.Drawing.Size(14, 14)
        Label28.TabIndex = 30
        Label28.Text = "c"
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
        Label29.Size = New System.Drawing.Size(300, 14)
        Label29.TabIndex = 31
        Label29.Text = "Employer's name, address, and ZIP code"
        ' 
        ' txtFilerName
        ' 
        txtFilerName.AcceptsReturn = True
        txtFilerName.BackColor = System.Drawing.Color.White
        txtFilerName.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtFilerName.Cursor = System.Windows.Forms.Cursors.IBeam
        txtFilerName.Font = New System.Drawing.Font("Courier New", 9F)
        txtFilerName.ForeColor = System.Drawing.SystemColors.WindowText
        txtFilerName.Location = New System.Drawing.Point(4, 16)
        txtFilerName.MaxLength = 0
        txtFilerName.Name = "txtFilerName"
        txtFilerName.ReadOnly = True
        txtFilerName.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtFilerName.Size = New System.Drawing.Size(400, 14)
        txtFilerName.TabIndex = 0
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
        txtFilerAddressLine1.Location = New System.Drawing.Point(4, 32)
        txtFilerAddressLine1.MaxLength = 0
        txtFilerAddressLine1.Name = "txtFilerAddressLine1"
        txtFilerAddressLine1.ReadOnly = True
        txtFilerAddressLine1.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtFilerAddressLine1.Size = New System.Drawing.Size(400, 14)
        txtFilerAddressLine1.TabIndex = 1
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
        txtFilerAddressLine2.Location = New System.Drawing.Point(4, 48)
        txtFilerAddressLine2.MaxLength = 0
        txtFilerAddressLine2.Name = "txtFilerAddressLine2"
        txtFilerAddressLine2.ReadOnly = True
        txtFilerAddressLine2.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtFilerAddressLine2.Size = New System.Drawing.Size(400, 14)
        txtFilerAddressLine2.TabIndex = 2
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
        txtFilerAddressCityStateZip.Location = New System.Drawing.Point(4, 64)
        txtFilerAddressCityStateZip.MaxLength = 0
        txtFilerAddressCityStateZip.Name = "txtFilerAddressCityStateZip"
        txtFilerAddressCityStateZip.ReadOnly = True
        txtFilerAddressCityStateZip.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtFilerAddressCityStateZip.Size = New System.Drawing.Size(400, 14)
        txtFilerAddressCityStateZip.TabIndex = 3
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
        txtFilerPhone.Location = New System.Drawing.Point(4, 80)
        txtFilerPhone.MaxLength = 0
        txtFilerPhone.Name = "txtFilerPhone"
        txtFilerPhone.ReadOnly = True
        txtFilerPhone.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtFilerPhone.Size = New System.Drawing.Size(400, 14)
        txtFilerPhone.TabIndex = 4
        txtFilerPhone.TabStop = False
        ' 
        ' Panel3
        ' 
        Panel3.BackColor = System.Drawing.Color.Transparent
        Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel3.Controls.Add(Label30)
        Panel3.Controls.Add(Label31)
        Panel3.Controls.Add(txtControlNumber)
        Panel3.Location = New System.Drawing.Point(3, 171)
        Panel3.Name = "Panel3"
        Panel3.Size = New System.Drawing.Size(410, 34)
        Panel3.TabIndex = 100
        Panel3.TabStop = True
        ' 
        ' Label30
        ' 
        Label30.BackColor = System.Drawing.Color.Transparent
        Label30.Cursor = System.Windows.Forms.Cursors.Default
        Label30.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label30.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label30.Location = New System.Drawing.Point(1, 1)
        Label30.Name = "Label30"
        Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label30.Size = New System.Drawing.Size(14, 14)
        Label30.TabIndex = 30
        Label30.Text = "d"
        ' 
        ' Label31
        ' 
        Label31.BackColor = System.Drawing.Color.Transparent
        Label31.Cursor = System.Windows.Forms.Cursors.Default
        Label31.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label31.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label31.Location = New System.Drawing.Point(15, 1)
        Label31.Name = "Label31"
        Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label31.Size = New System.Drawing.Size(300, 14)
        Label31.TabIndex = 31
        Label31.Text = "Control number"
        ' 
        ' txtControlNumber
        ' 
        txtControlNumber.AcceptsReturn = True
        txtControlNumber.BackColor = System.Drawing.Color.White
        txtControlNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtControlNumber.Cursor = System.Windows.Forms.Cursors.IBeam
        txtControlNumber.Font = New System.Drawing.Font("Courier New", 9F)
        txtControlNumber.ForeColor = System.Drawing.SystemColors.WindowText
        txtControlNumber.Location = New System.Drawing.Point(18, 17)
        txtControlNumber.MaxLength = 20
        txtControlNumber.Name = "txtControlNumber"
        txtControlNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtControlNumber.Size = New System.Drawing.Size(200, 14)
        txtControlNumber.TabIndex = 0
        ' 
        ' Panel5
        ' 
        Panel5.BackColor = System.Drawing.Color.Transparent
        Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel5.Controls.Add(Label33)
        Panel5.Controls.Add(Label34)
        Panel5.Controls.Add(Label37)
        Panel5.Controls.Add(Label38)
        Panel5.Controls.Add(txtRecipientNameFirst)
        Panel5.Controls.Add(txtRecipientNameMiddleInitial)
        Panel5.Controls.Add(txtRecipientNameLast)
        Panel5.Controls.Add(txtRecipientNameSuffix)
        Panel5.Location = New System.Drawing.Point(3, 204)
        Panel5.Name = "Panel5"
        Panel5.Size = New System.Drawing.Size(410, 34)
        Panel5.TabIndex = 5
        ' 
        ' Label33
        ' 
        Label33.BackColor = System.Drawing.Color.Transparent
        Label33.Cursor = System.Windows.Forms.Cursors.Default
        Label33.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label33.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label33.Location = New System.Drawing.Point(1, 1)
        Label33.Name = "Label33"
        Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label33.Size = New System.Drawing.Size(14, 14)
        Label33.TabIndex = 30
        Label33.Text = "e"
        ' 
        ' Label34
        ' 
        Label34.BackColor = System.Drawing.Color.Transparent
        Label34.Cursor = System.Windows.Forms.Cursors.Default
        Label34.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label34.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label34.Location = New System.Drawing.Point(15, 1)
        Label34.Name = "Label34"
        Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label34.Size = New System.Drawing.Size(170, 14)
        Label34.TabIndex = 31
        Label34.Text = "Employee's first name and initial"
        ' 
        ' Label37
        ' 
        Label37.BackColor = System.Drawing.Color.Transparent
        Label37.Cursor = System.Windows.Forms.Cursors.Default
        Label37.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label37.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label37.Location = New System.Drawing.Point(190, 1)
        Label37.Name = "Label37"
        Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label37.Size = New System.Drawing.Size(170, 14)
        Label37.TabIndex = 32
        Label37.Text = "Last name"
        ' 
        ' Label38
        ' 
        Label38.BackColor = System.Drawing.Color.Transparent
        Label38.Cursor = System.Windows.Forms.Cursors.Default
        Label38.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label38.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label38.Location = New System.Drawing.Point(372, 1)
        Label38.Name = "Label38"
        Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label38.Size = New System.Drawing.Size(34, 14)
        Label38.TabIndex = 33
        Label38.Text = "Suff."
        ' 
        ' txtRecipientNameFirst
        ' 
        txtRecipientNameFirst.AcceptsReturn = True
        txtRecipientNameFirst.BackColor = System.Drawing.Color.White
        txtRecipientNameFirst.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtRecipientNameFirst.Cursor = System.Windows.Forms.Cursors.IBeam
        txtRecipientNameFirst.Font = New System.Drawing.Font("Courier New", 9F)
        txtRecipientNameFirst.ForeColor = System.Drawing.SystemColors.WindowText
        txtRecipientNameFirst.Location = New System.Drawing.Point(18, 17)
        txtRecipientNameFirst.MaxLength = 40
        txtRecipientNameFirst.Name = "txtRecipientNameFirst"
        txtRecipientNameFirst.ReadOnly = True
        txtRecipientNameFirst.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtRecipientNameFirst.Size = New System.Drawing.Size(150, 14)
        txtRecipientNameFirst.TabIndex = 0
        txtRecipientNameFirst.TabStop = False
        ' 
        ' txtRecipientNameMiddleInitial
        ' 
        txtRecipientNameMiddleInitial.AcceptsReturn = True
        txtRecipientNameMiddleInitial.BackColor = System.Drawing.Color.White
        txtRecipientNameMiddleInitial.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtRecipientNameMiddleInitial.Cursor = System.Windows.Forms.Cursors.IBeam
        txtRecipientNameMiddleInitial.Font = New System.Drawing.Font("Courier New", 9F)
        txtRecipientNameMiddleInitial.ForeColor = System.Drawing.SystemColors.WindowText
        txtRecipientNameMiddleInitial.Location = New System.Drawing.Point(170, 17)
        txtRecipientNameMiddleInitial.MaxLength = 1
        txtRecipientNameMiddleInitial.Name = "txtRecipientNameMiddleInitial"
        txtRecipientNameMiddleInitial.ReadOnly = True
        txtRecipientNameMiddleInitial.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtRecipientNameMiddleInitial.Size = New System.Drawing.Size(17, 14)
        txtRecipientNameMiddleInitial.TabIndex = 1
        txtRecipientNameMiddleInitial.TabStop = False
        txtRecipientNameMiddleInitial.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ' 
        ' txtRecipientNameLast
        ' 
        txtRecipientNameLast.AcceptsReturn = True
        txtRecipientNameLast.BackColor = System.Drawing.Color.White
        txtRecipientNameLast.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtRecipientNameLast.Cursor = System.Windows.Forms.Cursors.IBeam
        txtRecipientNameLast.Font = New System.Drawing.Font("Courier New", 9F)
        txtRecipientNameLast.ForeColor = System.Drawing.SystemColors.WindowText
        txtRecipientNameLast.Location = New System.Drawing.Point(190, 17)
        txtRecipientNameLast.MaxLength = 40
        txtRecipientNameLast.Name = "txtRecipientNameLast"
        txtRecipientNameLast.ReadOnly = True
        txtRecipientNameLast.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtRecipientNameLast.Size = New System.Drawing.Size(178, 14)
        txtRecipientNameLast.TabIndex = 2
        txtRecipientNameLast.TabStop = False
        ' 
        ' txtRecipientNameSuffix
        ' 
        txtRecipientNameSuffix.AcceptsReturn = True
        txtRecipientNameSuffix.BackColor = System.Drawing.Color.White
        txtRecipientNameSuffix.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtRecipientNameSuffix.Cursor = System.Windows.Forms.Cursors.IBeam
        txtRecipientNameSuffix.Font = New System.Drawing.Font("Courier New", 9F)
        txtRecipientNameSuffix.ForeColor = System.Drawing.SystemColors.WindowText
        txtRecipientNameSuffix.Location = New System.Drawing.Point(372, 17)
        txtRecipientNameSuffix.MaxLength = 3
        txtRecipientNameSuffix.Name = "txtRecipientNameSuffix"
        txtRecipientNameSuffix.ReadOnly = True
        txtRecipientNameSuffix.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtRecipientNameSuffix.Size = New System.Drawing.Size(32, 14)
        txtRecipientNameSuffix.TabIndex = 3
        txtRecipientNameSuffix.TabStop = False
        txtRecipientNameSuffix.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ' 
        ' Panel16
        ' 
        Panel16.BackColor = System.Drawing.Color.Transparent
        Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel16.Controls.Add(txtRecipientAddressLine1)
        Panel16.Controls.Add(txtRecipientAddressLine2)
        Panel16.Controls.Add(txtRecipientAddressCityStateZip)
        Panel16.Controls.Add(lblTaxCount)
        Panel16.Controls.Add(lblSSNMessage)
        Panel16.Controls.Add(Label39)
        Panel16.Controls.Add(Label40)
        Panel16.Location = New System.Drawing.Point(3, 237)
        Panel16.Name = "Panel16"
        Panel16.Size = New System.Drawing.Size(410, 101)
        Panel16.TabIndex = 6
        ' 
        ' txtRecipientAddressLine1
        ' 
        txtRecipientAddressLine1.AcceptsReturn = True
        txtRecipientAddressLine1.BackColor = System.Drawing.Color.White
        txtRecipientAddressLine1.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtRecipientAddressLine1.Cursor = System.Windows.Forms.Cursors.IBeam
        txtRecipientAddressLine1.Font = New System.Drawing.Font("Courier New", 9F)
        txtRecipientAddressLine1.ForeColor = System.Drawing.SystemColors.WindowText
        txtRecipientAddressLine1.Location = New System.Drawing.Point(4, 4)
        txtRecipientAddressLine1.MaxLength = 0
        txtRecipientAddressLine1.Name = "txtRecipientAddressLine1"
        txtRecipientAddressLine1.ReadOnly = True
        txtRecipientAddressLine1.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtRecipientAddressLine1.Size = New System.Drawing.Size(400, 14)
        txtRecipientAddressLine1.TabIndex = 0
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
        txtRecipientAddressLine2.Location = New System.Drawing.Point(4, 20)
        txtRecipientAddressLine2.MaxLength = 0
        txtRecipientAddressLine2.Name = "txtRecipientAddressLine2"
        txtRecipientAddressLine2.ReadOnly = True
        txtRecipientAddressLine2.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtRecipientAddressLine2.Size = New System.Drawing.Size(400, 14)
        txtRecipientAddressLine2.TabIndex = 1
        txtRecipientAddressLine2.TabStop = False
        ' 
        ' txtRecipientAddressCityStateZip
        ' 
        txtRecipientAddressCityStateZip.AcceptsReturn = True
        txtRecipientAddressCityStateZip.BackColor = System.Drawing.Color.White
        txtRecipientAddressCityStateZip.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtRecipientAddressCityStateZip.Cursor = System.Windows.Forms.Cursors.IBeam
        txtRecipientAddressCityStateZip.Font = New System.Drawing.Font("Courier New", 9F)
        txtRecipientAddressCityStateZip.ForeColor = System.Drawing.SystemColors.WindowText
        txtRecipientAddressCityStateZip.Location = New System.Drawing.Point(4, 36)
        txtRecipientAddressCityStateZip.MaxLength = 0
        txtRecipientAddressCityStateZip.Name = "txtRecipientAddressCityStateZip"
        txtRecipientAddressCityStateZip.ReadOnly = True
        txtRecipientAddressCityStateZip.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtRecipientAddressCityStateZip.Size = New System.Drawing.Size(400, 14)
        txtRecipientAddressCityStateZip.TabIndex = 2
        txtRecipientAddressCityStateZip.TabStop = False
        ' 
        ' lblTaxCount
        ' 
        lblTaxCount.AutoSize = True
        lblTaxCount.BackColor = System.Drawing.Color.Yellow
        lblTaxCount.Cursor = System.Windows.Forms.Cursors.Default
        lblTaxCount.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold)
        lblTaxCount.ForeColor = System.Drawing.SystemColors.ControlText
        lblTaxCount.Location = New System.Drawing.Point(4, 56)
        lblTaxCount.Name = "lblTaxCount"
        lblTaxCount.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblTaxCount.Size = New System.Drawing.Size(155, 14)
        lblTaxCount.TabIndex = 30
        lblTaxCount.Text = "This recipient has 2 forms."
        lblTaxCount.Visible = False
        ' 
        ' lblSSNMessage
        ' 
        lblSSNMessage.BackColor = System.Drawing.Color.Transparent
        lblSSNMessage.Cursor = System.Windows.Forms.Cursors.Default
        lblSSNMessage.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        lblSSNMessage.ForeColor = System.Drawing.Color.Blue
        lblSSNMessage.Location = New System.Drawing.Point(200, 56)
        lblSSNMessage.Name = "lblSSNMessage"
        lblSSNMessage.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblSSNMessage.Size = New System.Drawing.Size(200, 14)
        lblSSNMessage.TabIndex = 31
        lblSSNMessage.Text = "This SSN will not be printed."
        lblSSNMessage.Visible = False
        ' 
        ' Label39
        ' 
        Label39.BackColor = System.Drawing.Color.Transparent
        Label39.Cursor = System.Windows.Forms.Cursors.Default
        Label39.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label39.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label39.Location = New System.Drawing.Point(1, 82)
        Label39.Name = "Label39"
        Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label39.Size = New System.Drawing.Size(14, 14)
        Label39.TabIndex = 32
        Label39.Text = "f"
        ' 
        ' Label40
        ' 
        Label40.BackColor = System.Drawing.Color.Transparent
        Label40.Cursor = System.Windows.Forms.Cursors.Default
        Label40.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label40.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label40.Location = New System.Drawing.Point(15, 82)
        Label40.Name = "Label40"
        Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label40.Size = New System.Drawing.Size(300, 14)
        Label40.TabIndex = 33
        Label40.Text = "Employee's address and ZIP code"
        ' 
        ' Panel4
        ' 
        Panel4.BackColor = System.Drawing.Color.Transparent
        Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel4.Controls.Add(Label41)
        Panel4.Controls.Add(Label42)
        Panel4.Controls.Add(Label24_0)
        Panel4.Controls.Add(txtWages)
        Panel4.Location = New System.Drawing.Point(412, 39)
        Panel4.Name = "Panel4"
        Panel4.Size = New System.Drawing.Size(209, 34)
        Panel4.TabIndex = 200
        Panel4.TabStop = True
        ' 
        ' Label41
        ' 
        Label41.BackColor = System.Drawing.Color.Transparent
        Label41.Cursor = System.Windows.Forms.Cursors.Default
        Label41.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label41.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label41.Location = New System.Drawing.Point(1, 1)
        Label41.Name = "Label41"
        Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label41.Size = New System.Drawing.Size(20, 14)
        Label41.TabIndex = 30
        Label41.Text = "1"
        ' 
        ' Label42
        ' 
        Label42.BackColor = System.Drawing.Color.Transparent
        Label42.Cursor = System.Windows.Forms.Cursors.Default
        Label42.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label42.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label42.Location = New System.Drawing.Point(20, 1)
        Label42.Name = "Label42"
        Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label42.Size = New System.Drawing.Size(185, 14)
        Label42.TabIndex = 31
        Label42.Text = "Wages, tips, other compensation"
        ' 
        ' Label24_0
        ' 
        Label24_0.BackColor = System.Drawing.Color.Transparent
        Label24_0.Cursor = System.Windows.Forms.Cursors.Default
        Label24_0.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label24_0.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label24_0.Location = New System.Drawing.Point(2, 17)
        Label24_0.Name = "Label24_0"
        Label24_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label24_0.Size = New System.Drawing.Size(14, 14)
        Label24_0.TabIndex = 32
        Label24_0.Text = "$"
        ' 
        ' txtWages
        ' 
        txtWages.AcceptsReturn = True
        txtWages.BackColor = System.Drawing.Color.White
        txtWages.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtWages.Cursor = System.Windows.Forms.Cursors.IBeam
        txtWages.Font = New System.Drawing.Font("Courier New", 9F)
        txtWages.ForeColor = System.Drawing.SystemColors.WindowText
        txtWages.Location = New System.Drawing.Point(18, 17)
        txtWages.MaxLength = 13
        txtWages.Name = "txtWages"
        txtWages.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtWages.Size = New System.Drawing.Size(180, 14)
        txtWages.TabIndex = 0
        txtWages.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Panel6
        ' 
        Panel6.BackColor = System.Drawing.Color.Transparent
        Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel6.Controls.Add(Label43)
        Panel6.Controls.Add(Label44)
        Panel6.Controls.Add(Label70)
        Panel6.Controls.Add(txtFedIncomeTWH)
        Panel6.Location = New System.Drawing.Point(620, 39)
        Panel6.Name = "Panel6"
        Panel6.Size = New System.Drawing.Size(209, 34)
        Panel6.TabIndex = 300
        Panel6.TabStop = True
        ' 
        ' Label43
        ' 
        Label43.BackColor = System.Drawing.Color.Transparent
        Label43.Cursor = System.Windows.Forms.Cursors.Default
        Label43.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label43.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label43.Location = New System.Drawing.Point(1, 1)
        Label43.Name = "Label43"
        Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label43.Size = New System.Drawing.Size(20, 14)
        Label43.TabIndex = 30
        Label43.Text = "2"
        ' 
        ' Label44
        ' 
        Label44.BackColor = System.Drawing.Color.Transparent
        Label44.Cursor = System.Windows.Forms.Cursors.Default
        Label44.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label44.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label44.Location = New System.Drawing.Point(20, 1)
        Label44.Name = "Label44"
        Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label44.Size = New System.Drawing.Size(185, 14)
        Label44.TabIndex = 31
        Label44.Text = "Federal income tax withheld"
        ' 
        ' Label70
        ' 
        Label70.BackColor = System.Drawing.Color.Transparent
        Label70.Cursor = System.Windows.Forms.Cursors.Default
        Label70.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label70.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label70.Location = New System.Drawing.Point(2, 17)
        Label70.Name = "Label70"
        Label70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label70.Size = New System.Drawing.Size(14, 14)
        Label70.TabIndex = 32
        Label70.Text = "$"
        ' 
        ' txtFedIncomeTWH
        ' 
        txtFedIncomeTWH.AcceptsReturn = True
        txtFedIncomeTWH.BackColor = System.Drawing.Color.White
        txtFedIncomeTWH.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtFedIncomeTWH.Cursor = System.Windows.Forms.Cursors.IBeam
        txtFedIncomeTWH.Font = New System.Drawing.Font("Courier New", 9F)
        txtFedIncomeTWH.ForeColor = System.Drawing.SystemColors.WindowText
        txtFedIncomeTWH.Location = New System.Drawing.Point(18, 17)
        txtFedIncomeTWH.MaxLength = 13
        txtFedIncomeTWH.Name = "txtFedIncomeTWH"
        txtFedIncomeTWH.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtFedIncomeTWH.Size = New System.Drawing.Size(180, 14)
        txtFedIncomeTWH.TabIndex = 0
        txtFedIncomeTWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Panel7
        ' 
        Panel7.BackColor = System.Drawing.Color.Transparent
        Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel7.Controls.Add(Label45)
        Panel7.Controls.Add(Label46)
        Panel7.Controls.Add(Label71)
        Panel7.Controls.Add(txtSSWages)
        Panel7.Location = New System.Drawing.Point(412, 72)
        Panel7.Name = "Panel7"
        Panel7.Size = New System.Drawing.Size(209, 34)
        Panel7.TabIndex = 400
        Panel7.TabStop = True
        ' 
        ' Label45
        ' 
        Label45.BackColor = System.Drawing.Color.Transparent
        Label45.Cursor = System.Windows.Forms.Cursors.Default
        Label45.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label45.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label45.Location = New System.Drawing.Point(1, 1)
        Label45.Name = "Label45"
        Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label45.Size = New System.Drawing.Size(20, 14)
        Label45.TabIndex = 30
        Label45.Text = "3"
        ' 
        ' Label46
        ' 
        Label46.BackColor = System.Drawing.Color.Transparent
        Label46.Cursor = System.Windows.Forms.Cursors.Default
        Label46.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label46.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label46.Location = New System.Drawing.Point(20, 1)
        Label46.Name = "Label46"
        Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label46.Size = New System.Drawing.Size(185, 14)
        Label46.TabIndex = 31
        Label46.Text = "Social security wages"
        ' 
        ' Label71
        ' 
        Label71.BackColor = System.Drawing.Color.Transparent
        Label71.Cursor = System.Windows.Forms.Cursors.Default
        Label71.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label71.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label71.Location = New System.Drawing.Point(2, 17)
        Label71.Name = "Label71"
        Label71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label71.Size = New System.Drawing.Size(14, 14)
        Label71.TabIndex = 32
        Label71.Text = "$"
        ' 
        ' txtSSWages
        ' 
        txtSSWages.AcceptsReturn = True
        txtSSWages.BackColor = System.Drawing.Color.White
        txtSSWages.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtSSWages.Cursor = System.Windows.Forms.Cursors.IBeam
        txtSSWages.Font = New System.Drawing.Font("Courier New", 9F)
        txtSSWages.ForeColor = System.Drawing.SystemColors.WindowText
        txtSSWages.Location = New System.Drawing.Point(18, 17)
        txtSSWages.MaxLength = 13
        txtSSWages.Name = "txtSSWages"
        txtSSWages.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtSSWages.Size = New System.Drawing.Size(180, 14)
        txtSSWages.TabIndex = 0
        txtSSWages.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Panel8
        ' 
        Panel8.BackColor = System.Drawing.Color.Transparent
        Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel8.Controls.Add(Label47)
        Panel8.Controls.Add(Label49)
        Panel8.Controls.Add(Label72)
        Panel8.Controls.Add(txtSSTWH)
        Panel8.Location = New System.Drawing.Point(620, 72)
        Panel8.Name = "Panel8"
        Panel8.Size = New System.Drawing.Size(209, 34)
        Panel8.TabIndex = 500
        Panel8.TabStop = True
        ' 
        ' Label47
        ' 
        Label47.BackColor = System.Drawing.Color.Transparent
        Label47.Cursor = System.Windows.Forms.Cursors.Default
        Label47.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label47.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label47.Location = New System.Drawing.Point(1, 1)
        Label47.Name = "Label47"
        Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label47.Size = New System.Drawing.Size(20, 14)
        Label47.TabIndex = 30
        Label47.Text = "4"
        ' 
        ' Label49
        ' 
        Label49.BackColor = System.Drawing.Color.Transparent
        Label49.Cursor = System.Windows.Forms.Cursors.Default
        Label49.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label49.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label49.Location = New System.Drawing.Point(20, 1)
        Label49.Name = "Label49"
        Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label49.Size = New System.Drawing.Size(185, 14)
        Label49.TabIndex = 31
        Label49.Text = "Social security tax withheld"
        ' 
        ' Label72
        ' 
        Label72.BackColor = System.Drawing.Color.Transparent
        Label72.Cursor = System.Windows.Forms.Cursors.Default
        Label72.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label72.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label72.Location = New System.Drawing.Point(2, 17)
        Label72.Name = "Label72"
        Label72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label72.Size = New System.Drawing.Size(14, 14)
        Label72.TabIndex = 32
        Label72.Text = "$"
        ' 
        ' txtSSTWH
        ' 
        txtSSTWH.AcceptsReturn = True
        txtSSTWH.BackColor = System.Drawing.Color.White
        txtSSTWH.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtSSTWH.Cursor = System.Windows.Forms.Cursors.IBeam
        txtSSTWH.Font = New System.Drawing.Font("Courier New", 9F)
        txtSSTWH.ForeColor = System.Drawing.SystemColors.WindowText
        txtSSTWH.Location = New System.Drawing.Point(18, 17)
        txtSSTWH.MaxLength = 13
        txtSSTWH.Name = "txtSSTWH"
        txtSSTWH.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtSSTWH.Size = New System.Drawing.Size(180, 14)
        txtSSTWH.TabIndex = 0
        txtSSTWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Panel11
        ' 
        Panel11.BackColor = System.Drawing.Color.Transparent
        Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel11.Controls.Add(Label51)
        Panel11.Controls.Add(Label52)
        Panel11.Controls.Add(Label73)
        Panel11.Controls.Add(txtMedicareWagesTips)
        Panel11.Location = New System.Drawing.Point(412, 105)
        Panel11.Name = "Panel11"
        Panel11.Size = New System.Drawing.Size(209, 34)
        Panel11.TabIndex = 600
        Panel11.TabStop = True
        ' 
        ' Label51
        ' 
        Label51.BackColor = System.Drawing.Color.Transparent
        Label51.Cursor = System.Windows.Forms.Cursors.Default
        Label51.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label51.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label51.Location = New System.Drawing.Point(1, 1)
        Label51.Name = "Label51"
        Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label51.Size = New System.Drawing.Size(20, 14)
        Label51.TabIndex = 30
        Label51.Text = "5"
        ' 
        ' Label52
        ' 
        Label52.BackColor = System.Drawing.Color.Transparent
        Label52.Cursor = System.Windows.Forms.Cursors.Default
        Label52.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label52.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label52.Location = New System.Drawing.Point(20, 1)
        Label52.Name = "Label52"
        Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label52.Size = New System.Drawing.Size(185, 14)
        Label52.TabIndex = 31
        Label52.Text = "Medicare wages and tips"
        ' 
        ' Label73
        ' 
        Label73.BackColor = System.Drawing.Color.Transparent
        Label73.Cursor = System.Windows.Forms.Cursors.Default
        Label73.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label73.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label73.Location = New System.Drawing.Point(2, 17)
        Label73.Name = "Label73"
        Label73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label73.Size = New System.Drawing.Size(14, 14)
        Label73.TabIndex = 32
        Label73.Text = "$"
        ' 
        ' txtMedicareWagesTips
        ' 
        txtMedicareWagesTips.AcceptsReturn = True
        txtMedicareWagesTips.BackColor = System.Drawing.Color.White
        txtMedicareWagesTips.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtMedicareWagesTips.Cursor = System.Windows.Forms.Cursors.IBeam
        txtMedicareWagesTips.Font = New System.Drawing.Font("Courier New", 9F)
        txtMedicareWagesTips.ForeColor = System.Drawing.SystemColors.WindowText
        txtMedicareWagesTips.Location = New System.Drawing.Point(18, 17)
        txtMedicareWagesTips.MaxLength = 13
        txtMedicareWagesTips.Name = "txtMedicareWagesTips"
        txtMedicareWagesTips.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtMedicareWagesTips.Size = New System.Drawing.Size(180, 14)
        txtMedicareWagesTips.TabIndex = 0
        txtMedicareWagesTips.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Panel12
        ' 
        Panel12.BackColor = System.Drawing.Color.Transparent
        Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel12.Controls.Add(Label53)
        Panel12.Controls.Add(Label54)
        Panel12.Controls.Add(Label74)
        Panel12.Controls.Add(txtMedicareTWH)
        Panel12.Location = New System.Drawing.Point(620, 105)
        Panel12.Name = "Panel12"
        Panel12.Size = New System.Drawing.Size(209, 34)
        Panel12.TabIndex = 700
        Panel12.TabStop = True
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
        Label53.TabIndex = 30
        Label53.Text = "6"
        ' 
        ' Label54
        ' 
        Label54.BackColor = System.Drawing.Color.Transparent
        Label54.Cursor = System.Windows.Forms.Cursors.Default
        Label54.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label54.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label54.Location = New System.Drawing.Point(20, 1)
        Label54.Name = "Label54"
        Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label54.Size = New System.Drawing.Size(185, 14)
        Label54.TabIndex = 31
        Label54.Text = "Medicare tax withheld"
        ' 
        ' Label74
        ' 
        Label74.BackColor = System.Drawing.Color.Transparent
        Label74.Cursor = System.Windows.Forms.Cursors.Default
        Label74.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label74.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label74.Location = New System.Drawing.Point(2, 17)
        Label74.Name = "Label74"
        Label74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label74.Size = New System.Drawing.Size(14, 14)
        Label74.TabIndex = 32
        Label74.Text = "$"
        ' 
        ' txtMedicareTWH
        ' 
        txtMedicareTWH.AcceptsReturn = True
        txtMedicareTWH.BackColor = System.Drawing.Color.White
        txtMedicareTWH.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtMedicareTWH.Cursor = System.Windows.Forms.Cursors.IBeam
        txtMedicareTWH.Font = New System.Drawing.Font("Courier New", 9F)
        txtMedicareTWH.ForeColor = System.Drawing.SystemColors.WindowText
        txtMedicareTWH.Location = New System.Drawing.Point(18, 17)
        txtMedicareTWH.MaxLength = 13
        txtMedicareTWH.Name = "txtMedicareTWH"
        txtMedicareTWH.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtMedicareTWH.Size = New System.Drawing.Size(180, 14)
        txtMedicareTWH.TabIndex = 0
        txtMedicareTWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Panel13
        ' 
        Panel13.BackColor = System.Drawing.Color.Transparent
        Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel13.Controls.Add(Label55)
        Panel13.Controls.Add(Label56)
        Panel13.Controls.Add(Label75)
        Panel13.Controls.Add(txtSSTips)
        Panel13.Location = New System.Drawing.Point(412, 138)
        Panel13.Name = "Panel13"
        Panel13.Size = New System.Drawing.Size(209, 34)
        Panel13.TabIndex = 800
        Panel13.TabStop = True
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
        Label55.TabIndex = 30
        Label55.Text = "7"
        ' 
        ' Label56
        ' 
        Label56.BackColor = System.Drawing.Color.Transparent
        Label56.Cursor = System.Windows.Forms.Cursors.Default
        Label56.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label56.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label56.Location = New System.Drawing.Point(20, 1)
        Label56.Name = "Label56"
        Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label56.Size = New System.Drawing.Size(185, 14)
        Label56.TabIndex = 31
        Label56.Text = "Social security tips"
        ' 
        ' Label75
        ' 
        Label75.BackColor = System.Drawing.Color.Transparent
        Label75.Cursor = System.Windows.Forms.Cursors.Default
        Label75.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label75.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label75.Location = New System.Drawing.Point(2, 17)
        Label75.Name = "Label75"
        Label75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label75.Size = New System.Drawing.Size(14, 14)
        Label75.TabIndex = 32
        Label75.Text = "$"
        ' 
        ' txtSSTips
        ' 
        txtSSTips.AcceptsReturn = True
        txtSSTips.BackColor = System.Drawing.Color.White
        txtSSTips.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtSSTips.Cursor = System.Windows.Forms.Cursors.IBeam
        txtSSTips.Font = New System.Drawing.Font("Courier New", 9F)
        txtSSTips.ForeColor = System.Drawing.SystemColors.WindowText
        txtSSTips.Location = New System.Drawing.Point(18, 17)
        txtSSTips.MaxLength = 13
        txtSSTips.Name = "txtSSTips"
        txtSSTips.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtSSTips.Size = New System.Drawing.Size(180, 14)
        txtSSTips.TabIndex = 0
        txtSSTips.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Panel14
        ' 
        Panel14.BackColor = System.Drawing.Color.Transparent
        Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel14.Controls.Add(Label58)
        Panel14.Controls.Add(Label59)
        Panel14.Controls.Add(Label76)
        Panel14.Controls.Add(txtAllocatedTips)
        Panel14.Location = New System.Drawing.Point(620, 138)
        Panel14.Name = "Panel14"
        Panel14.Size = New System.Drawing.Size(209, 34)
        Panel14.TabIndex = 900
        Panel14.TabStop = True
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
        Label58.TabIndex = 30
        Label58.Text = "8"
        ' 
        ' Label59
        ' 
        Label59.BackColor = System.Drawing.Color.Transparent
        Label59.Cursor = System.Windows.Forms.Cursors.Default
        Label59.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label59.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label59.Location = New System.Drawing.Point(20, 1)
        Label59.Name = "Label59"
        Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label59.Size = New System.Drawing.Size(185, 14)
        Label59.TabIndex = 31
        Label59.Text = "Allocated tips"
        ' 
        ' Label76
        ' 
        Label76.BackColor = System.Drawing.Color.Transparent
        Label76.Cursor = System.Windows.Forms.Cursors.Default
        Label76.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label76.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label76.Location = New System.Drawing.Point(2, 17)
        Label76.Name = "Label76"
        Label76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label76.Size = New System.Drawing.Size(14, 14)
        Label76.TabIndex = 32
        Label76.Text = "$"
        ' 
        ' txtAllocatedTips
        ' 
        txtAllocatedTips.AcceptsReturn = True
        txtAllocatedTips.BackColor = System.Drawing.Color.White
        txtAllocatedTips.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtAllocatedTips.Cursor = System.Windows.Forms.Cursors.IBeam
        txtAllocatedTips.Font = New System.Drawing.Font("Courier New", 9F)
        txtAllocatedTips.ForeColor = System.Drawing.SystemColors.WindowText
        txtAllocatedTips.Location = New System.Drawing.Point(18, 17)
        txtAllocatedTips.MaxLength = 13
        txtAllocatedTips.Name = "txtAllocatedTips"
        txtAllocatedTips.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtAllocatedTips.Size = New System.Drawing.Size(180, 14)
        txtAllocatedTips.TabIndex = 0
        txtAllocatedTips.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Panel17
        ' 
        Panel17.BackColor = System.Drawing.Color.Transparent
        Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel17.Controls.Add(Label61)
        Panel17.Controls.Add(Label62)
        Panel17.Controls.Add(txtVerificationCode)
        Panel17.Location = New System.Drawing.Point(412, 171)
        Panel17.Name = "Panel17"
        Panel17.Size = New System.Drawing.Size(209, 34)
        Panel17.TabIndex = 1000
        Panel17.TabStop = True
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
        Label61.TabIndex = 30
        Label61.Text = "9"
        ' 
        ' Label62
        ' 
        Label62.BackColor = System.Drawing.Color.Transparent
        Label62.Cursor = System.Windows.Forms.Cursors.Default
        Label62.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label62.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label62.Location = New System.Drawing.Point(20, 1)
        Label62.Name = "Label62"
        Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label62.Size = New System.Drawing.Size(185, 14)
        Label62.TabIndex = 31
        Label62.Text = "Verification code"
        ' 
        ' txtVerificationCode
        ' 
        txtVerificationCode.AcceptsReturn = True
        txtVerificationCode.BackColor = System.Drawing.Color.White
        txtVerificationCode.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtVerificationCode.Cursor = System.Windows.Forms.Cursors.IBeam
        txtVerificationCode.Font = New System.Drawing.Font("Courier New", 9F)
        txtVerificationCode.ForeColor = System.Drawing.SystemColors.WindowText
        txtVerificationCode.Location = New System.Drawing.Point(18, 17)
        txtVerificationCode.MaxLength = 19
        txtVerificationCode.Name = "txtVerificationCode"
        txtVerificationCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtVerificationCode.Size = New System.Drawing.Size(180, 14)
        txtVerificationCode.TabIndex = 0
        ' 
        ' Panel18
        ' 
        Panel18.BackColor = System.Drawing.Color.Transparent
        Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel18.Controls.Add(Label63)
        Panel18.Controls.Add(Label64)
        Panel18.Controls.Add(Label77)
        Panel18.Controls.Add(txtDependentCareBenefits)
        Panel18.Location = New System.Drawing.Point(620, 171)
        Panel18.Name = "Panel18"
        Panel18.Size = New System.Drawing.Size(209, 34)
        Panel18.TabIndex = 1100
        Panel18.TabStop = True
        ' 
        ' Label63
        ' 
        Label63.BackColor = System.Drawing.Color.Transparent
        Label63.Cursor = System.Windows.Forms.Cursors.Default
        Label63.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label63.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label63.Location = New System.Drawing.Point(1, 1)
        Label63.Name = "Label63"
        Label63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label63.Size = New System.Drawing.Size(20, 14)
        Label63.TabIndex = 30
        Label63.Text = "10"
        ' 
        ' Label64
        ' 
        Label64.BackColor = System.Drawing.Color.Transparent
        Label64.Cursor = System.Windows.Forms.Cursors.Default
        Label64.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label64.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label64.Location = New System.Drawing.Point(20, 1)
        Label64.Name = "Label64"
        Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label64.Size = New System.Drawing.Size(185, 14)
        Label64.TabIndex = 31
        Label64.Text = "Dependent care benefits"
        ' 
        ' Label77
        ' 
        Label77.BackColor = System.Drawing.Color.Transparent
        Label77.Cursor = System.Windows.Forms.Cursors.Default
        Label77.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label77.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label77.Location = New System.Drawing.Point(2, 17)
        Label77.Name = "Label77"
        Label77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label77.Size = New System.Drawing.Size(14, 14)
        Label77.TabIndex = 32
        Label77.Text = "$"
        ' 
        ' txtDependentCareBenefits
        ' 
        txtDependentCareBenefits.AcceptsReturn = True
        txtDependentCareBenefits.BackColor = System.Drawing.Color.White
        txtDependentCareBenefits.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtDependentCareBenefits.Cursor = System.Windows.Forms.Cursors.IBeam
        txtDependentCareBenefits.Font = New System.Drawing.Font("Courier New", 9F)
        txtDependentCareBenefits.ForeColor = System.Drawing.SystemColors.WindowText
        txtDependentCareBenefits.Location = New System.Drawing.Point(18, 17)
        txtDependentCareBenefits.MaxLength = 13
        txtDependentCareBenefits.Name = "txtDependentCareBenefits"
        txtDependentCareBenefits.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtDependentCareBenefits.Size = New System.Drawing.Size(180, 14)
        txtDependentCareBenefits.TabIndex = 0
        txtDependentCareBenefits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Panel19
        ' 
        Panel19.BackColor = System.Drawing.Color.Transparent
        Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel19.Controls.Add(Label65)
        Panel19.Controls.Add(Label66)
        Panel19.Controls.Add(Label78)
        Panel19.Controls.Add(txtNonqualifiedPlans)
        Panel19.Location = New System.Drawing.Point(412, 204)
        Panel19.Name = "Panel19"
        Panel19.Size = New System.Drawing.Size(209, 34)
        Panel19.TabIndex = 1200
        Panel19.TabStop = True
        ' 
        ' Label65
        ' 
        Label65.BackColor = System.Drawing.Color.Transparent
        Label65.Cursor = System.Windows.Forms.Cursors.Default
        Label65.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label65.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label65.Location = New System.Drawing.Point(1, 1)
        Label65.Name = "Label65"
        Label65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label65.Size = New System.Drawing.Size(20, 14)
        Label65.TabIndex = 30
        Label65.Text = "11"
        ' 
        ' Label66
        ' 
        Label66.BackColor = System.Drawing.Color.Transparent
        Label66.Cursor = System.Windows.Forms.Cursors.Default
        Label66.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label66.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label66.Location = New System.Drawing.Point(20, 1)
        Label66.Name = "Label66"
        Label66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label66.Size = New System.Drawing.Size(185, 14)
        Label66.TabIndex = 31
        Label66.Text = "Nonqualified plans"
        ' 
        ' Label78
        ' 
        Label78.BackColor = System.Drawing.Color.Transparent
        Label78.Cursor = System.Windows.Forms.Cursors.Default
        Label78.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label78.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label78.Location = New System.Drawing.Point(2, 17)
        Label78.Name = "Label78"
        Label78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label78.Size = New System.Drawing.Size(14, 14)
        Label78.TabIndex = 32
        Label78.Text = "$"
        ' 
        ' txtNonqualifiedPlans
        ' 
        txtNonqualifiedPlans.AcceptsReturn = True
        txtNonqualifiedPlans.BackColor = System.Drawing.Color.White
        txtNonqualifiedPlans.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtNonqualifiedPlans.Cursor = System.Windows.Forms.Cursors.IBeam
        txtNonqualifiedPlans.Font = New System.Drawing.Font("Courier New", 9F)
        txtNonqualifiedPlans.ForeColor = System.Drawing.SystemColors.WindowText
        txtNonqualifiedPlans.Location = New System.Drawing.Point(18, 17)
        txtNonqualifiedPlans.MaxLength = 13
        txtNonqualifiedPlans.Name = "txtNonqualifiedPlans"
        txtNonqualifiedPlans.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtNonqualifiedPlans.Size = New System.Drawing.Size(180, 14)
        txtNonqualifiedPlans.TabIndex = 0
        txtNonqualifiedPlans.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Panel21
        ' 
        Panel21.BackColor = System.Drawing.Color.Transparent
        Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel21.Controls.Add(Label67)
        Panel21.Controls.Add(Label94)
        Panel21.Controls.Add(cbbCodeA)
        Panel21.Controls.Add(Label79)
        Panel21.Controls.Add(txtAmtA)
        Panel21.Location = New System.Drawing.Point(620, 204)
        Panel21.Name = "Panel21"
        Panel21.Size = New System.Drawing.Size(209, 34)
        Panel21.TabIndex = 1300
        Panel21.TabStop = True
        ' 
        ' Label67
        ' 
        Label67.BackColor = System.Drawing.Color.Transparent
        Label67.Cursor = System.Windows.Forms.Cursors.Default
        Label67.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label67.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label67.Location = New System.Drawing.Point(1, 12)
        Label67.Name = "Label67"
        Label67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label67.Size = New System.Drawing.Size(27, 14)
        Label67.TabIndex = 30
        Label67.Text = "12a"
        ' 
        ' Label94
        ' 
        Label94.BackColor = System.Drawing.Color.Transparent
        Label94.Cursor = System.Windows.Forms.Cursors.Default
        Label94.Font = New System.Drawing.Font("Arial Narrow", 6.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label94.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label94.Location = New System.Drawing.Point(30, 0)
        Label94.Name = "Label94"
        Label94.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label94.Size = New System.Drawing.Size(170, 11)
        Label94.TabIndex = 31
        Label94.Text = "See instructions for box 12"
        ' 
        ' cbbCodeA
        ' 
        cbbCodeA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cbbCodeA.DropDownWidth = 380
        cbbCodeA.Font = New System.Drawing.Font("Arial", 8.25F)
        cbbCodeA.FormattingEnabled = True
        cbbCodeA.Location = New System.Drawing.Point(30, 10)
        cbbCodeA.Name = "cbbCodeA"
        cbbCodeA.Size = New System.Drawing.Size(62, 22)
        cbbCodeA.TabIndex = 0
        ' 
        ' Label79
        ' 
        Label79.BackColor = System.Drawing.Color.Transparent
        Label79.Cursor = System.Windows.Forms.Cursors.Default
        Label79.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label79.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label79.Location = New System.Drawing.Point(94, 14)
        Label79.Name = "Label79"
        Label79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label79.Size = New System.Drawing.Size(14, 14)
        Label79.TabIndex = 32
        Label79.Text = "$"
        ' 
        ' txtAmtA
        ' 
        txtAmtA.AcceptsReturn = True
        txtAmtA.BackColor = System.Drawing.Color.White
        txtAmtA.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtAmtA.Cursor = System.Windows.Forms.Cursors.IBeam
        txtAmtA.Font = New System.Drawing.Font("Courier New", 9F)
        txtAmtA.ForeColor = System.Drawing.SystemColors.WindowText
        txtAmtA.Location = New System.Drawing.Point(108, 14)
        txtAmtA.MaxLength = 13
        txtAmtA.Name = "txtAmtA"
        txtAmtA.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtAmtA.Size = New System.Drawing.Size(96, 14)
        txtAmtA.TabIndex = 1
        txtAmtA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Panel24
        ' 
        Panel24.BackColor = System.Drawing.Color.Transparent
        Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel24.Controls.Add(Label68)
        Panel24.Controls.Add(Label91)
        Panel24.Controls.Add(cbbCodeB)
        Panel24.Controls.Add(Label80)
        Panel24.Controls.Add(txtAmtB)
        Panel24.Location = New System.Drawing.Point(620, 237)
        Panel24.Name = "Panel24"
        Panel24.Size = New System.Drawing.Size(209, 34)
        Panel24.TabIndex = 1400
        Panel24.TabStop = True
        ' 
        ' Label68
        ' 
        Label68.BackColor = System.Drawing.Color.Transparent
        Label68.Cursor = System.Windows.Forms.Cursors.Default
        Label68.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label68.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label68.Location = New System.Drawing.Point(1, 12)
        Label68.Name = "Label68"
        Label68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label68.Size = New System.Drawing.Size(27, 14)
        Label68.TabIndex = 30
        Label68.Text = "12b"
        ' 
        ' Label91
        ' 
        Label91.BackColor = System.Drawing.Color.Transparent
        Label91.Cursor = System.Windows.Forms.Cursors.Default
        Label91.Font = New System.Drawing.Font("Arial Narrow", 6.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label91.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label91.Location = New System.Drawing.Point(30, 0)
        Label91.Name = "Label91"
        Label91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label91.Size = New System.Drawing.Size(170, 11)
        Label91.TabIndex = 31
        Label91.Text = "Code"
        ' 
        ' cbbCodeB
        ' 
        cbbCodeB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cbbCodeB.DropDownWidth = 380
        cbbCodeB.Font = New System.Drawing.Font("Arial", 8.25F)
        cbbCodeB.FormattingEnabled = True
        cbbCodeB.Location = New System.Drawing.Point(30, 10)
        cbbCodeB.Name = "cbbCodeB"
        cbbCodeB.Size = New System.Drawing.Size(62, 22)
        cbbCodeB.TabIndex = 0
        ' 
        ' Label80
        ' 
        Label80.BackColor = System.Drawing.Color.Transparent
        Label80.Cursor = System.Windows.Forms.Cursors.Default
        Label80.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label80.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label80.Location = New System.Drawing.Point(94, 14)
        Label80.Name = "Label80"
        Label80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label80.Size = New System.Drawing.Size(14, 14)
        Label80.TabIndex = 32
        Label80.Text = "$"
        ' 
        ' txtAmtB
        ' 
        txtAmtB.AcceptsReturn = True
        txtAmtB.BackColor = System.Drawing.Color.White
        txtAmtB.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtAmtB.Cursor = System.Windows.Forms.Cursors.IBeam
        txtAmtB.Font = New System.Drawing.Font("Courier New", 9F)
        txtAmtB.ForeColor = System.Drawing.SystemColors.WindowText
        txtAmtB.Location = New System.Drawing.Point(108, 14)
        txtAmtB.MaxLength = 13
        txtAmtB.Name = "txtAmtB"
        txtAmtB.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtAmtB.Size = New System.Drawing.Size(96, 14)
        txtAmtB.TabIndex = 1
        txtAmtB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Panel27
        ' 
        Panel27.BackColor = System.Drawing.Color.Transparent
        Panel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel27.Controls.Add(Label69)
        Panel27.Controls.Add(Label92)
        Panel27.Controls.Add(cbbCodeC)
        Panel27.Controls.Add(Label81)
        Panel27.Controls.Add(txtAmtC)
        Panel27.Location = New System.Drawing.Point(620, 270)
        Panel27.Name = "Panel27"
        Panel27.Size = New System.Drawing.Size(209, 34)
        Panel27.TabIndex = 1500
        Panel27.TabStop = True
        ' 
        ' Label69
        ' 
        Label69.BackColor = System.Drawing.Color.Transparent
        Label69.Cursor = System.Windows.Forms.Cursors.Default
        Label69.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label69.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label69.Location = New System.Drawing.Point(1, 12)
        Label69.Name = "Label69"
        Label69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label69.Size = New System.Drawing.Size(27, 14)
        Label69.TabIndex = 30
        Label69.Text = "12c"
        ' 
        ' Label92
        ' 
        Label92.BackColor = System.Drawing.Color.Transparent
        Label92.Cursor = System.Windows.Forms.Cursors.Default
        Label92.Font = New System.Drawing.Font("Arial Narrow", 6.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label92.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label92.Location = New System.Drawing.Point(30, 0)
        Label92.Name = "Label92"
        Label92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label92.Size = New System.Drawing.Size(170, 11)
        Label92.TabIndex = 31
        Label92.Text = "Code"
        ' 
        ' cbbCodeC
        ' 
        cbbCodeC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cbbCodeC.DropDownWidth = 380
        cbbCodeC.Font = New System.Drawing.Font("Arial", 8.25F)
        cbbCodeC.FormattingEnabled = True
        cbbCodeC.Location = New System.Drawing.Point(30, 10)
        cbbCodeC.Name = "cbbCodeC"
        cbbCodeC.Size = New System.Drawing.Size(62, 22)
        cbbCodeC.TabIndex = 0
        ' 
        ' Label81
        ' 
        Label81.BackColor = System.Drawing.Color.Transparent
        Label81.Cursor = System.Windows.Forms.Cursors.Default
        Label81.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label81.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label81.Location = New System.Drawing.Point(94, 14)
        Label81.Name = "Label81"
        Label81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label81.Size = New System.Drawing.Size(14, 14)
        Label81.TabIndex = 32
        Label81.Text = "$"
        ' 
        ' txtAmtC
        ' 
        txtAmtC.AcceptsReturn = True
        txtAmtC.BackColor = System.Drawing.Color.White
        txtAmtC.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtAmtC.Cursor = System.Windows.Forms.Cursors.IBeam
        txtAmtC.Font = New System.Drawing.Font("Courier New", 9F)
        txtAmtC.ForeColor = System.Drawing.SystemColors.WindowText
        txtAmtC.Location = New System.Drawing.Point(108, 14)
        txtAmtC.MaxLength = 13
        txtAmtC.Name = "txtAmtC"
        txtAmtC.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtAmtC.Size = New System.Drawing.Size(96, 14)
        txtAmtC.TabIndex = 1
        txtAmtC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Panel28
        ' 
        Panel28.BackColor = System.Drawing.Color.Transparent
        Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel28.Controls.Add(Label93)
        Panel28.Controls.Add(Label60)
        Panel28.Controls.Add(cbbCodeD)
        Panel28.Controls.Add(Label82)
        Panel28.Controls.Add(txtAmtD)
        Panel28.Location = New System.Drawing.Point(620, 303)
        Panel28.Name = "Panel28"
        Panel28.Size = New System.Drawing.Size(209, 35)
        Panel28.TabIndex = 1600
        Panel28.TabStop = True
        ' 
        ' Label93
        ' 
        Label93.BackColor = System.Drawing.Color.Transparent
        Label93.Cursor = System.Windows.Forms.Cursors.Default
        Label93.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label93.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label93.Location = New System.Drawing.Point(1, 12)
        Label93.Name = "Label93"
        Label93.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label93.Size = New System.Drawing.Size(27, 14)
        Label93.TabIndex = 30
        Label93.Text = "12d"
        ' 
        ' Label60
        ' 
        Label60.BackColor = System.Drawing.Color.Transparent
        Label60.Cursor = System.Windows.Forms.Cursors.Default
        Label60.Font = New System.Drawing.Font("Arial Narrow", 6.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label60.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label60.Location = New System.Drawing.Point(30, 0)
        Label60.Name = "Label60"
        Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label60.Size = New System.Drawing.Size(170, 11)
        Label60.TabIndex = 31
        Label60.Text = "Code"
        ' 
        ' cbbCodeD
        ' 
        cbbCodeD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cbbCodeD.DropDownWidth = 380
        cbbCodeD.Font = New System.Drawing.Font("Arial", 8.25F)
        cbbCodeD.FormattingEnabled = True
        cbbCodeD.Location = New System.Drawing.Point(30, 10)
        cbbCodeD.Name = "cbbCodeD"
        cbbCodeD.Size = New System.Drawing.Size(62, 22)
        cbbCodeD.TabIndex = 0
        ' 
        ' Label82
        ' 
        Label82.BackColor = System.Drawing.Color.Transparent
        Label82.Cursor = System.Windows.Forms.Cursors.Default
        Label82.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label82.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label82.Location = New System.Drawing.Point(94, 14)
        Label82.Name = "Label82"
        Label82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label82.Size = New System.Drawing.Size(14, 14)
        Label82.TabIndex = 32
        Label82.Text = "$"
        ' 
        ' txtAmtD
        ' 
        txtAmtD.AcceptsReturn = True
        txtAmtD.BackColor = System.Drawing.Color.White
        txtAmtD.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtAmtD.Cursor = System.Windows.Forms.Cursors.IBeam
        txtAmtD.Font = New System.Drawing.Font("Courier New", 9F)
        txtAmtD.ForeColor = System.Drawing.SystemColors.WindowText
        txtAmtD.Location = New System.Drawing.Point(108, 14)
        txtAmtD.MaxLength = 13
        txtAmtD.Name = "txtAmtD"
        txtAmtD.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtAmtD.Size = New System.Drawing.Size(96, 14)
        txtAmtD.TabIndex = 1
        txtAmtD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Panel22
        ' 
        Panel22.BackColor = System.Drawing.Color.Transparent
        Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel22.Controls.Add(Label95)
        Panel22.Controls.Add(Label96)
        Panel22.Controls.Add(cbIsStatutoryEmployee)
        Panel22.Controls.Add(Label1)
        Panel22.Controls.Add(cbIsRetirementPlan)
        Panel22.Controls.Add(Label4)
        Panel22.Controls.Add(cbIsThirdPartySickPay)
        Panel22.Location = New System.Drawing.Point(412, 237)
        Panel22.Name = "Panel22"
        Panel22.Size = New System.Drawing.Size(209, 46)
        Panel22.TabIndex = 1700
        Panel22.TabStop = True
        ' 
        ' Label95
        ' 
        Label95.BackColor = System.Drawing.Color.Transparent
        Label95.Cursor = System.Windows.Forms.Cursors.Default
        Label95.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label95.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label95.Location = New System.Drawing.Point(1, 1)
        Label95.Name = "Label95"
        Label95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label95.Size = New System.Drawing.Size(20, 14)
        Label95.TabIndex = 30
        Label95.Text = "13"
        ' 
        ' Label96
        ' 
        Label96.BackColor = System.Drawing.Color.Transparent
        Label96.Cursor = System.Windows.Forms.Cursors.Default
        Label96.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label96.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label96.Location = New System.Drawing.Point(22, 1)
        Label96.Name = "Label96"
        Label96.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label96.Size = New System.Drawing.Size(60, 24)
        Label96.TabIndex = 31
        Label96.Text = "Statutory" & ControlChars.CrLf & "employee"
        ' 
        ' cbIsStatutoryEmployee
        ' 
        cbIsStatutoryEmployee.AutoSize = True
        cbIsStatutoryEmployee.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold)
        cbIsStatutoryEmployee.Location = New System.Drawing.Point(38, 27)
        cbIsStatutoryEmployee.Name = "cbIsStatutoryEmployee"
        cbIsStatutoryEmployee.Size = New System.Drawing.Size(15, 14)
        cbIsStatutoryEmployee.TabIndex = 0
        cbIsStatutoryEmployee.UseVisualStyleBackColor = True
        ' 
        ' Label1
        ' 
        Label1.BackColor = System.Drawing.Color.Transparent
        Label1.Cursor = System.Windows.Forms.Cursors.Default
        Label1.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label1.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label1.Location = New System.Drawing.Point(84, 1)
        Label1.Name = "Label1"
        Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label1.Size = New System.Drawing.Size(60, 24)
        Label1.TabIndex = 32
        Label1.Text = "Retirement" & ControlChars.CrLf & "plan"
        ' 
        ' cbIsRetirementPlan
        ' 
        cbIsRetirementPlan.AutoSize = True
        cbIsRetirementPlan.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold)
        cbIsRetirementPlan.Location = New System.Drawing.Point(100, 27)
        cbIsRetirementPlan.Name = "cbIsRetirementPlan"
        cbIsRetirementPlan.Size = New System.Drawing.Size(15, 14)
        cbIsRetirementPlan.TabIndex = 1
        cbIsRetirementPlan.UseVisualStyleBackColor = True
        ' 
        ' Label4
        ' 
        Label4.BackColor = System.Drawing.Color.Transparent
        Label4.Cursor = System.Windows.Forms.Cursors.Default
        Label4.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label4.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label4.Location = New System.Drawing.Point(146, 1)
        Label4.Name = "Label4"
        Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label4.Size = New System.Drawing.Size(60, 24)
        Label4.TabIndex = 33
        Label4.Text = "Third-party" & ControlChars.CrLf & "sick pay"
        ' 
        ' cbIsThirdPartySickPay
        ' 
        cbIsThirdPartySickPay.AutoSize = True
        cbIsThirdPartySickPay.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold)
        cbIsThirdPartySickPay.Location = New System.Drawing.Point(162, 27)
        cbIsThirdPartySickPay.Name = "cbIsThirdPartySickPay"
        cbIsThirdPartySickPay.Size = New System.Drawing.Size(15, 14)
        cbIsThirdPartySickPay.TabIndex = 2
        cbIsThirdPartySickPay.UseVisualStyleBackColor = True
        ' 
        ' Panel25
        ' 
        Panel25.BackColor = System.Drawing.Color.Transparent
        Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel25.Controls.Add(Label5)
        Panel25.Controls.Add(Label6)
        Panel25.Controls.Add(txtOtherLine1)
        Panel25.Controls.Add(txtOtherAmt1)
        Panel25.Controls.Add(txtOtherLine2)
        Panel25.Controls.Add(txtOtherAmt2)
        Panel25.Controls.Add(txtOtherLine3)
        Panel25.Controls.Add(txtOtherAmt3)
        Panel25.Location = New System.Drawing.Point(412, 282)
        Panel25.Name = "Panel25"
        Panel25.Size = New System.Drawing.Size(209, 56)
        Panel25.TabIndex = 1800
        Panel25.TabStop = True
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
        Label5.Size = New System.Drawing.Size(20, 14)
        Label5.TabIndex = 30
        Label5.Text = "14"
        ' 
        ' Label6
        ' 
        Label6.BackColor = System.Drawing.Color.Transparent
        Label6.Cursor = System.Windows.Forms.Cursors.Default
        Label6.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label6.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label6.Location = New System.Drawing.Point(20, 1)
        Label6.Name = "Label6"
        Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label6.Size = New System.Drawing.Size(185, 13)
        Label6.TabIndex = 31
        Label6.Text = "Other"
        ' 
        ' txtOtherLine1
        ' 
        txtOtherLine1.AcceptsReturn = True
        txtOtherLine1.BackColor = System.Drawing.Color.White
        txtOtherLine1.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtOtherLine1.Cursor = System.Windows.Forms.Cursors.IBeam
        txtOtherLine1.Font = New System.Drawing.Font("Courier New", 8.25F)
        txtOtherLine1.ForeColor = System.Drawing.SystemColors.WindowText
        txtOtherLine1.Location = New System.Drawing.Point(4, 14)
        txtOtherLine1.MaxLength = 20
        txtOtherLine1.Name = "txtOtherLine1"
        txtOtherLine1.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtOtherLine1.Size = New System.Drawing.Size(112, 13)
        txtOtherLine1.TabIndex = 0
        ' 
        ' txtOtherAmt1
        ' 
        txtOtherAmt1.AcceptsReturn = True
        txtOtherAmt1.BackColor = System.Drawing.Color.White
        txtOtherAmt1.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtOtherAmt1.Cursor = System.Windows.Forms.Cursors.IBeam
        txtOtherAmt1.Font = New System.Drawing.Font("Courier New", 8.25F)
        txtOtherAmt1.ForeColor = System.Drawing.SystemColors.WindowText
        txtOtherAmt1.Location = New System.Drawing.Point(120, 14)
        txtOtherAmt1.MaxLength = 13
        txtOtherAmt1.Name = "txtOtherAmt1"
        txtOtherAmt1.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtOtherAmt1.Size = New System.Drawing.Size(84, 13)
        txtOtherAmt1.TabIndex = 1
        txtOtherAmt1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' txtOtherLine2
        ' 
        txtOtherLine2.AcceptsReturn = True
        txtOtherLine2.BackColor = System.Drawing.Color.White
        txtOtherLine2.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtOtherLine2.Cursor = System.Windows.Forms.Cursors.IBeam
        txtOtherLine2.Font = New System.Drawing.Font("Courier New", 8.25F)
        txtOtherLine2.ForeColor = System.Drawing.SystemColors.WindowText
        txtOtherLine2.Location = New System.Drawing.Point(4, 27)
        txtOtherLine2.MaxLength = 20
        txtOtherLine2.Name = "txtOtherLine2"
        txtOtherLine2.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtOtherLine2.Size = New System.Drawing.Size(112, 13)
        txtOtherLine2.TabIndex = 2
        ' 
        ' txtOtherAmt2
        ' 
        txtOtherAmt2.AcceptsReturn = True
        txtOtherAmt2.BackColor = System.Drawing.Color.White
        txtOtherAmt2.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtOtherAmt2.Cursor = System.Windows.Forms.Cursors.IBeam
        txtOtherAmt2.Font = New System.Drawing.Font("Courier New", 8.25F)
        txtOtherAmt2.ForeColor = System.Drawing.SystemColors.WindowText
        txtOtherAmt2.Location = New System.Drawing.Point(120, 27)
        txtOtherAmt2.MaxLength = 13
        txtOtherAmt2.Name = "txtOtherAmt2"
        txtOtherAmt2.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtOtherAmt2.Size = New System.Drawing.Size(84, 13)
        txtOtherAmt2.TabIndex = 3
        txtOtherAmt2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' txtOtherLine3
        ' 
        txtOtherLine3.AcceptsReturn = True
        txtOtherLine3.BackColor = System.Drawing.Color.White
        txtOtherLine3.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtOtherLine3.Cursor = System.Windows.Forms.Cursors.IBeam
        txtOtherLine3.Font = New System.Drawing.Font("Courier New", 8.25F)
        txtOtherLine3.ForeColor = System.Drawing.SystemColors.WindowText
        txtOtherLine3.Location = New System.Drawing.Point(4, 40)
        txtOtherLine3.MaxLength = 20
        txtOtherLine3.Name = "txtOtherLine3"
        txtOtherLine3.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtOtherLine3.Size = New System.Drawing.Size(112, 13)
        txtOtherLine3.TabIndex = 4
        ' 
        ' txtOtherAmt3
        ' 
        txtOtherAmt3.AcceptsReturn = True
        txtOtherAmt3.BackColor = System.Drawing.Color.White
        txtOtherAmt3.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtOtherAmt3.Cursor = System.Windows.Forms.Cursors.IBeam
        txtOtherAmt3.Font = New System.Drawing.Font("Courier New", 8.25F)
        txtOtherAmt3.ForeColor = System.Drawing.SystemColors.WindowText
        txtOtherAmt3.Location = New System.Drawing.Point(120, 40)
        txtOtherAmt3.MaxLength = 13
        txtOtherAmt3.Name = "txtOtherAmt3"
        txtOtherAmt3.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtOtherAmt3.Size = New System.Drawing.Size(84, 13)
        txtOtherAmt3.TabIndex = 5
        txtOtherAmt3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Panel29
        ' 
        Panel29.BackColor = System.Drawing.Color.Transparent
        Panel29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel29.Controls.Add(Label7)
        Panel29.Controls.Add(Label9)
        Panel29.Controls.Add(Label10)
        Panel29.Controls.Add(txtStateCode1)
        Panel29.Controls.Add(txtStateId1)
        Panel29.Controls.Add(txtStateCode2)
        Panel29.Controls.Add(txtStateId2)
        Panel29.Location = New System.Drawing.Point(3, 337)
        Panel29.Name = "Panel29"
        Panel29.Size = New System.Drawing.Size(190, 64)
        Panel29.TabIndex = 1900
        Panel29.TabStop = True
        ' 
        ' Label7
        ' 
        Label7.BackColor = System.Drawing.Color.Transparent
        Label7.Cursor = System.Windows.Forms.Cursors.Default
        Label7.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label7.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label7.Location = New System.Drawing.Point(1, 1)
        Label7.Name = "Label7"
        Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label7.Size = New System.Drawing.Size(18, 14)
        Label7.TabIndex = 30
        Label7.Text = "15"
        ' 
        ' Label9
        ' 
        Label9.BackColor = System.Drawing.Color.Transparent
        Label9.Cursor = System.Windows.Forms.Cursors.Default
        Label9.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label9.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label9.Location = New System.Drawing.Point(18, 1)
        Label9.Name = "Label9"
        Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label9.Size = New System.Drawing.Size(30, 14)
        Label9.TabIndex = 31
        Label9.Text = "State"
        ' 
        ' Label10
        ' 
        Label10.BackColor = System.Drawing.Color.Transparent
        Label10.Cursor = System.Windows.Forms.Cursors.Default
        Label10.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label10.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label10.Location = New System.Drawing.Point(48, 1)
        Label10.Name = "Label10"
        Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label10.Size = New System.Drawing.Size(138, 14)
        Label10.TabIndex = 32
        Label10.Text = "Employer's state ID number"
        ' 
        ' txtStateCode1
        ' 
        txtStateCode1.AcceptsReturn = True
        txtStateCode1.BackColor = System.Drawing.Color.White
        txtStateCode1.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtStateCode1.Cursor = System.Windows.Forms.Cursors.IBeam
        txtStateCode1.Font = New System.Drawing.Font("Courier New", 9F)
        txtStateCode1.ForeColor = System.Drawing.SystemColors.WindowText
        txtStateCode1.Location = New System.Drawing.Point(6, 21)
        txtStateCode1.MaxLength = 2
        txtStateCode1.Name = "txtStateCode1"
        txtStateCode1.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtStateCode1.Size = New System.Drawing.Size(30, 14)
        txtStateCode1.TabIndex = 0
        txtStateCode1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ' 
        ' txtStateId1
        ' 
        txtStateId1.AcceptsReturn = True
        txtStateId1.BackColor = System.Drawing.Color.White
        txtStateId1.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtStateId1.Cursor = System.Windows.Forms.Cursors.IBeam
        txtStateId1.Font = New System.Drawing.Font("Courier New", 9F)
        txtStateId1.ForeColor = System.Drawing.SystemColors.WindowText
        txtStateId1.Location = New System.Drawing.Point(45, 21)
        txtStateId1.MaxLength = 20
        txtStateId1.Name = "txtStateId1"
        txtStateId1.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtStateId1.Size = New System.Drawing.Size(140, 14)
        txtStateId1.TabIndex = 1
        ' 
        ' txtStateCode2
        ' 
        txtStateCode2.AcceptsReturn = True
        txtStateCode2.BackColor = System.Drawing.Color.White
        txtStateCode2.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtStateCode2.Cursor = System.Windows.Forms.Cursors.IBeam
        txtStateCode2.Font = New System.Drawing.Font("Courier New", 9F)
        txtStateCode2.ForeColor = System.Drawing.SystemColors.WindowText
        txtStateCode2.Location = New System.Drawing.Point(6, 42)
        txtStateCode2.MaxLength = 2
        txtStateCode2.Name = "txtStateCode2"
        txtStateCode2.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtStateCode2.Size = New System.Drawing.Size(30, 14)
        txtStateCode2.TabIndex = 2
        txtStateCode2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ' 
        ' txtStateId2
        ' 
        txtStateId2.AcceptsReturn = True
        txtStateId2.BackColor = System.Drawing.Color.White
        txtStateId2.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtStateId2.Cursor = System.Windows.Forms.Cursors.IBeam
        txtStateId2.Font = New System.Drawing.Font("Courier New", 9F)
        txtStateId2.ForeColor = System.Drawing.SystemColors.WindowText
        txtStateId2.Location = New System.Drawing.Point(45, 42)
        txtStateId2.MaxLength = 20
        txtStateId2.Name = "txtStateId2"
        txtStateId2.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtStateId2.Size = New System.Drawing.Size(140, 14)
        txtStateId2.TabIndex = 3
        ' 
        ' Panel30
        ' 
        Panel30.BackColor = System.Drawing.Color.Transparent
        Panel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel30.Controls.Add(Label11)
        Panel30.Controls.Add(Label12)
        Panel30.Controls.Add(Label83)
        Panel30.Controls.Add(txtStateWages1)
        Panel30.Controls.Add(Label84)
        Panel30.Controls.Add(txtStateWages2)
        Panel30.Location = New System.Drawing.Point(192, 337)
        Panel30.Name = "Panel30"
        Panel30.Size = New System.Drawing.Size(130, 64)
        Panel30.TabIndex = 2000
        Panel30.TabStop = True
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
        Label11.Size = New System.Drawing.Size(18, 14)
        Label11.TabIndex = 30
        Label11.Text = "16"
        ' 
        ' Label12
        ' 
        Label12.BackColor = System.Drawing.Color.Transparent
        Label12.Cursor = System.Windows.Forms.Cursors.Default
        Label12.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label12.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label12.Location = New System.Drawing.Point(18, 1)
        Label12.Name = "Label12"
        Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label12.Size = New System.Drawing.Size(110, 14)
        Label12.TabIndex = 31
        Label12.Text = "State wages, tips, etc."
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
        Label83.TabIndex = 32
        Label83.Text = "$"
        ' 
        ' txtStateWages1
        ' 
        txtStateWages1.AcceptsReturn = True
        txtStateWages1.BackColor = System.Drawing.Color.White
        txtStateWages1.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtStateWages1.Cursor = System.Windows.Forms.Cursors.IBeam
        txtStateWages1.Font = New System.Drawing.Font("Courier New", 9F)
        txtStateWages1.ForeColor = System.Drawing.SystemColors.WindowText
        txtStateWages1.Location = New System.Drawing.Point(16, 21)
        txtStateWages1.MaxLength = 13
        txtStateWages1.Name = "txtStateWages1"
        txtStateWages1.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtStateWages1.Size = New System.Drawing.Size(108, 14)
        txtStateWages1.TabIndex = 0
        txtStateWages1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Label84
        ' 
        Label84.BackColor = System.Drawing.Color.Transparent
        Label84.Cursor = System.Windows.Forms.Cursors.Default
        Label84.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label84.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label84.Location = New System.Drawing.Point(2, 42)
        Label84.Name = "Label84"
        Label84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label84.Size = New System.Drawing.Size(14, 14)
        Label84.TabIndex = 33
        Label84.Text = "$"
        ' 
        ' txtStateWages2
        ' 
        txtStateWages2.AcceptsReturn = True
        txtStateWages2.BackColor = System.Drawing.Color.White
        txtStateWages2.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtStateWages2.Cursor = System.Windows.Forms.Cursors.IBeam
        txtStateWages2.Font = New System.Drawing.Font("Courier New", 9F)
        txtStateWages2.ForeColor = System.Drawing.SystemColors.WindowText
        txtStateWages2.Location = New System.Drawing.Point(16, 42)
        txtStateWages2.MaxLength = 13
        txtStateWages2.Name = "txtStateWages2"
        txtStateWages2.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtStateWages2.Size = New System.Drawing.Size(108, 14)
        txtStateWages2.TabIndex = 1
        txtStateWages2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Panel31
        ' 
        Panel31.BackColor = System.Drawing.Color.Transparent
        Panel31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel31.Controls.Add(Label13)
        Panel31.Controls.Add(Label14)
        Panel31.Controls.Add(Label85)
        Panel31.Controls.Add(txtStateIncomeTax1)
        Panel31.Controls.Add(Label86)
        Panel31.Controls.Add(txtStateIncomeTax2)
        Panel31.Location = New System.Drawing.Point(321, 337)
        Panel31.Name = "Panel31"
        Panel31.Size = New System.Drawing.Size(122, 64)
        Panel31.TabIndex = 2100
        Panel31.TabStop = True
        ' 
        ' Label13
        ' 
        Label13.BackColor = System.Drawing.Color.Transparent
        Label13.Cursor = System.Windows.Forms.Cursors.Default
        Label13.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label13.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label13.Location = New System.Drawing.Point(1, 1)
        Label13.Name = "Label13"
        Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label13.Size = New System.Drawing.Size(18, 14)
        Label13.TabIndex = 30
        Label13.Text = "17"
        ' 
        ' Label14
        ' 
        Label14.BackColor = System.Drawing.Color.Transparent
        Label14.Cursor = System.Windows.Forms.Cursors.Default
        Label14.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label14.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label14.Location = New System.Drawing.Point(18, 1)
        Label14.Name = "Label14"
        Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label14.Size = New System.Drawing.Size(102, 14)
        Label14.TabIndex = 31
        Label14.Text = "State income tax"
        ' 
        ' Label85
        ' 
        Label85.BackColor = System.Drawing.Color.Transparent
        Label85.Cursor = System.Windows.Forms.Cursors.Default
        Label85.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label85.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label85.Location = New System.Drawing.Point(2, 21)
        Label85.Name = "Label85"
        Label85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label85.Size = New System.Drawing.Size(14, 14)
        Label85.TabIndex = 32
        Label85.Text = "$"
        ' 
        ' txtStateIncomeTax1
        ' 
        txtStateIncomeTax1.AcceptsReturn = True
        txtStateIncomeTax1.BackColor = System.Drawing.Color.White
        txtStateIncomeTax1.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtStateIncomeTax1.Cursor = System.Windows.Forms.Cursors.IBeam
        txtStateIncomeTax1.Font = New System.Drawing.Font("Courier New", 9F)
        txtStateIncomeTax1.ForeColor = System.Drawing.SystemColors.WindowText
        txtStateIncomeTax1.Location = New System.Drawing.Point(16, 21)
        txtStateIncomeTax1.MaxLength = 13
        txtStateIncomeTax1.Name = "txtStateIncomeTax1"
        txtStateIncomeTax1.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtStateIncomeTax1.Size = New System.Drawing.Size(100, 14)
        txtStateIncomeTax1.TabIndex = 0
        txtStateIncomeTax1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Label86
        ' 
        Label86.BackColor = System.Drawing.Color.Transparent
        Label86.Cursor = System.Windows.Forms.Cursors.Default
        Label86.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label86.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label86.Location = New System.Drawing.Point(2, 42)
        Label86.Name = "Label86"
        Label86.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label86.Size = New System.Drawing.Size(14, 14)
        Label86.TabIndex = 33
        Label86.Text = "$"
        ' 
        ' txtStateIncomeTax2
        ' 
        txtStateIncomeTax2.AcceptsReturn = True
        txtStateIncomeTax2.BackColor = System.Drawing.Color.White
        txtStateIncomeTax2.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtStateIncomeTax2.Cursor = System.Windows.Forms.Cursors.IBeam
        txtStateIncomeTax2.Font = New System.Drawing.Font("Courier New", 9F)
        txtStateIncomeTax2.ForeColor = System.Drawing.SystemColors.WindowText
        txtStateIncomeTax2.Location = New System.Drawing.Point(16, 42)
        txtStateIncomeTax2.MaxLength = 13
        txtStateIncomeTax2.Name = "txtStateIncomeTax2"
        txtStateIncomeTax2.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtStateIncomeTax2.Size = New System.Drawing.Size(100, 14)
        txtStateIncomeTax2.TabIndex = 1
        txtStateIncomeTax2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Panel32
        ' 
        Panel32.BackColor = System.Drawing.Color.Transparent
        Panel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel32.Controls.Add(Label16)
        Panel32.Controls.Add(Label17)
        Panel32.Controls.Add(Label87)
        Panel32.Controls.Add(txtLocalWages1)
        Panel32.Controls.Add(Label88)
        Panel32.Controls.Add(txtLocalWages2)
        Panel32.Location = New System.Drawing.Point(442, 337)
        Panel32.Name = "Panel32"
        Panel32.Size = New System.Drawing.Size(130, 64)
        Panel32.TabIndex = 2200
        Panel32.TabStop = True
        ' 
        ' Label16
        ' 
        Label16.BackColor = System.Drawing.Color.Transparent
        Label16.Cursor = System.Windows.Forms.Cursors.Default
        Label16.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label16.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label16.Location = New System.Drawing.Point(1, 1)
        Label16.Name = "Label16"
        Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label16.Size = New System.Drawing.Size(18, 14)
        Label16.TabIndex = 30
        Label16.Text = "18"
        ' 
        ' Label17
        ' 
        Label17.BackColor = System.Drawing.Color.Transparent
        Label17.Cursor = System.Windows.Forms.Cursors.Default
        Label17.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label17.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label17.Location = New System.Drawing.Point(18, 1)
        Label17.Name = "Label17"
        Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label17.Size = New System.Drawing.Size(110, 14)
        Label17.TabIndex = 31
        Label17.Text = "Local wages, tips, etc."
        ' 
        ' Label87
        ' 
        Label87.BackColor = System.Drawing.Color.Transparent
        Label87.Cursor = System.Windows.Forms.Cursors.Default
        Label87.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label87.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label87.Location = New System.Drawing.Point(2, 21)
        Label87.Name = "Label87"
        Label87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label87.Size = New System.Drawing.Size(14, 14)
        Label87.TabIndex = 32
        Label87.Text = "$"
        ' 
        ' txtLocalWages1
        ' 
        txtLocalWages1.AcceptsReturn = True
        txtLocalWages1.BackColor = System.Drawing.Color.White
        txtLocalWages1.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtLocalWages1.Cursor = System.Windows.Forms.Cursors.IBeam
        txtLocalWages1.Font = New System.Drawing.Font("Courier New", 9F)
        txtLocalWages1.ForeColor = System.Drawing.SystemColors.WindowText
        txtLocalWages1.Location = New System.Drawing.Point(16, 21)
        txtLocalWages1.MaxLength = 13
        txtLocalWages1.Name = "txtLocalWages1"
        txtLocalWages1.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtLocalWages1.Size = New System.Drawing.Size(108, 14)
        txtLocalWages1.TabIndex = 0
        txtLocalWages1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Label88
        ' 
        Label88.BackColor = System.Drawing.Color.Transparent
        Label88.Cursor = System.Windows.Forms.Cursors.Default
        Label88.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label88.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label88.Location = New System.Drawing.Point(2, 42)
        Label88.Name = "Label88"
        Label88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label88.Size = New System.Drawing.Size(14, 14)
        Label88.TabIndex = 33
        Label88.Text = "$"
        ' 
        ' txtLocalWages2
        ' 
        txtLocalWages2.AcceptsReturn = True
        txtLocalWages2.BackColor = System.Drawing.Color.White
        txtLocalWages2.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtLocalWages2.Cursor = System.Windows.Forms.Cursors.IBeam
        txtLocalWages2.Font = New System.Drawing.Font("Courier New", 9F)
        txtLocalWages2.ForeColor = System.Drawing.SystemColors.WindowText
        txtLocalWages2.Location = New System.Drawing.Point(16, 42)
        txtLocalWages2.MaxLength = 13
        txtLocalWages2.Name = "txtLocalWages2"
        txtLocalWages2.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtLocalWages2.Size = New System.Drawing.Size(108, 14)
        txtLocalWages2.TabIndex = 1
        txtLocalWages2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Panel20
        ' 
        Panel20.BackColor = System.Drawing.Color.Transparent
        Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel20.Controls.Add(Label18)
        Panel20.Controls.Add(Label32)
        Panel20.Controls.Add(Label89)
        Panel20.Controls.Add(txtLocalIncomeTax1)
        Panel20.Controls.Add(Label90)
        Panel20.Controls.Add(txtLocalIncomeTax2)
        Panel20.Location = New System.Drawing.Point(571, 337)
        Panel20.Name = "Panel20"
        Panel20.Size = New System.Drawing.Size(122, 64)
        Panel20.TabIndex = 2300
        Panel20.TabStop = True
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
        Label18.Size = New System.Drawing.Size(18, 14)
        Label18.TabIndex = 30
        Label18.Text = "19"
        ' 
        ' Label32
        ' 
        Label32.BackColor = System.Drawing.Color.Transparent
        Label32.Cursor = System.Windows.Forms.Cursors.Default
        Label32.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label32.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label32.Location = New System.Drawing.Point(18, 1)
        Label32.Name = "Label32"
        Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label32.Size = New System.Drawing.Size(102, 14)
        Label32.TabIndex = 31
        Label32.Text = "Local income tax"
        ' 
        ' Label89
        ' 
        Label89.BackColor = System.Drawing.Color.Transparent
        Label89.Cursor = System.Windows.Forms.Cursors.Default
        Label89.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label89.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label89.Location = New System.Drawing.Point(2, 21)
        Label89.Name = "Label89"
        Label89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label89.Size = New System.Drawing.Size(14, 14)
        Label89.TabIndex = 32
        Label89.Text = "$"
        ' 
        ' txtLocalIncomeTax1
        ' 
        txtLocalIncomeTax1.AcceptsReturn = True
        txtLocalIncomeTax1.BackColor = System.Drawing.Color.White
        txtLocalIncomeTax1.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtLocalIncomeTax1.Cursor = System.Windows.Forms.Cursors.IBeam
        txtLocalIncomeTax1.Font = New System.Drawing.Font("Courier New", 9F)
        txtLocalIncomeTax1.ForeColor = System.Drawing.SystemColors.WindowText
        txtLocalIncomeTax1.Location = New System.Drawing.Point(16, 21)
        txtLocalIncomeTax1.MaxLength = 13
        txtLocalIncomeTax1.Name = "txtLocalIncomeTax1"
        txtLocalIncomeTax1.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtLocalIncomeTax1.Size = New System.Drawing.Size(100, 14)
        txtLocalIncomeTax1.TabIndex = 0
        txtLocalIncomeTax1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Label90
        ' 
        Label90.BackColor = System.Drawing.Color.Transparent
        Label90.Cursor = System.Windows.Forms.Cursors.Default
        Label90.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label90.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label90.Location = New System.Drawing.Point(2, 42)
        Label90.Name = "Label90"
        Label90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label90.Size = New System.Drawing.Size(14, 14)
        Label90.TabIndex = 33
        Label90.Text = "$"
        ' 
        ' txtLocalIncomeTax2
        ' 
        txtLocalIncomeTax2.AcceptsReturn = True
        txtLocalIncomeTax2.BackColor = System.Drawing.Color.White
        txtLocalIncomeTax2.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtLocalIncomeTax2.Cursor = System.Windows.Forms.Cursors.IBeam
        txtLocalIncomeTax2.Font = New System.Drawing.Font("Courier New", 9F)
        txtLocalIncomeTax2.ForeColor = System.Drawing.SystemColors.WindowText
        txtLocalIncomeTax2.Location = New System.Drawing.Point(16, 42)
        txtLocalIncomeTax2.MaxLength = 13
        txtLocalIncomeTax2.Name = "txtLocalIncomeTax2"
        txtLocalIncomeTax2.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtLocalIncomeTax2.Size = New System.Drawing.Size(100, 14)
        txtLocalIncomeTax2.TabIndex = 1
        txtLocalIncomeTax2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Panel26
        ' 
        Panel26.BackColor = System.Drawing.Color.Transparent
        Panel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel26.Controls.Add(Label35)
        Panel26.Controls.Add(Label48)
        Panel26.Controls.Add(txtLocalityName1)
        Panel26.Controls.Add(txtLocalityName2)
        Panel26.Location = New System.Drawing.Point(692, 337)
        Panel26.Name = "Panel26"
        Panel26.Size = New System.Drawing.Size(137, 64)
        Panel26.TabIndex = 2400
        Panel26.TabStop = True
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
        Label35.Size = New System.Drawing.Size(18, 14)
        Label35.TabIndex = 30
        Label35.Text = "20"
        ' 
        ' Label48
        ' 
        Label48.BackColor = System.Drawing.Color.Transparent
        Label48.Cursor = System.Windows.Forms.Cursors.Default
        Label48.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label48.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label48.Location = New System.Drawing.Point(18, 1)
        Label48.Name = "Label48"
        Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label48.Size = New System.Drawing.Size(115, 14)
        Label48.TabIndex = 31
        Label48.Text = "Locality name"
        ' 
        ' txtLocalityName1
        ' 
        txtLocalityName1.AcceptsReturn = True
        txtLocalityName1.BackColor = System.Drawing.Color.White
        txtLocalityName1.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtLocalityName1.Cursor = System.Windows.Forms.Cursors.IBeam
        txtLocalityName1.Font = New System.Drawing.Font("Courier New", 9F)
        txtLocalityName1.ForeColor = System.Drawing.SystemColors.WindowText
        txtLocalityName1.Location = New System.Drawing.Point(4, 21)
        txtLocalityName1.MaxLength = 20
        txtLocalityName1.Name = "txtLocalityName1"
        txtLocalityName1.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtLocalityName1.Size = New System.Drawing.Size(128, 14)
        txtLocalityName1.TabIndex = 0
        ' 
        ' txtLocalityName2
        ' 
        txtLocalityName2.AcceptsReturn = True
        txtLocalityName2.BackColor = System.Drawing.Color.White
        txtLocalityName2.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtLocalityName2.Cursor = System.Windows.Forms.Cursors.IBeam
        txtLocalityName2.Font = New System.Drawing.Font("Courier New", 9F)
        txtLocalityName2.ForeColor = System.Drawing.SystemColors.WindowText
        txtLocalityName2.Location = New System.Drawing.Point(4, 42)
        txtLocalityName2.MaxLength = 20
        txtLocalityName2.Name = "txtLocalityName2"
        txtLocalityName2.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtLocalityName2.Size = New System.Drawing.Size(128, 14)
        txtLocalityName2.TabIndex = 1
        ' 
        ' FlowLayoutPanel1
        ' 
        FlowLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        FlowLayoutPanel1.Controls.Add(Label3)
        FlowLayoutPanel1.Controls.Add(Label2)
        FlowLayoutPanel1.Controls.Add(Label8)
        FlowLayoutPanel1.Controls.Add(lblFormYear)
        FlowLayoutPanel1.Controls.Add(Label15)
        FlowLayoutPanel1.Location = New System.Drawing.Point(3, 404)
        FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        FlowLayoutPanel1.Size = New System.Drawing.Size(826, 34)
        FlowLayoutPanel1.TabIndex = 2500
        FlowLayoutPanel1.WrapContents = False
        ' 
        ' Label3
        ' 
        Label3.AutoSize = True
        Label3.BackColor = System.Drawing.Color.Transparent
        Label3.Cursor = System.Windows.Forms.Cursors.Default
        Label3.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label3.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label3.Location = New System.Drawing.Point(0, 0)
        Label3.Margin = New System.Windows.Forms.Padding(3, 14, 3, 0)
        Label3.Name = "Label3"
        Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label3.Size = New System.Drawing.Size(33, 14)
        Label3.TabIndex = 30
        Label3.Text = "Form"
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.Color.Transparent
        Label2.Cursor = System.Windows.Forms.Cursors.Default
        Label2.Font = New System.Drawing.Font("Arial", 14.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label2.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label2.Location = New System.Drawing.Point(0, 0)
        Label2.Margin = New System.Windows.Forms.Padding(3, 6, 3, 0)
        Label2.Name = "Label2"
        Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label2.Size = New System.Drawing.Size(40, 22)
        Label2.TabIndex = 31
        Label2.Text = "W-2"
        ' 
        ' Label8
        ' 
        Label8.AutoSize = True
        Label8.BackColor = System.Drawing.Color.Transparent
        Label8.Cursor = System.Windows.Forms.Cursors.Default
        Label8.Font = New System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label8.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label8.Location = New System.Drawing.Point(0, 0)
        Label8.Margin = New System.Windows.Forms.Padding(3, 8, 3, 0)
        Label8.Name = "Label8"
        Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label8.Size = New System.Drawing.Size(200, 19)
        Label8.TabIndex = 32
        Label8.Text = "Wage and Tax Statement"
        ' 
        ' lblFormYear
        ' 
        lblFormYear.AutoSize = True
        lblFormYear.BackColor = System.Drawing.Color.Transparent
        lblFormYear.Cursor = System.Windows.Forms.Cursors.Default
        lblFormYear.Font = New System.Drawing.Font("Arial", 18F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        lblFormYear.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        lblFormYear.Location = New System.Drawing.Point(0, 0)
        lblFormYear.Margin = New System.Windows.Forms.Padding(3, 2, 3, 0)
        lblFormYear.Name = "lblFormYear"
        lblFormYear.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblFormYear.Size = New System.Drawing.Size(62, 27)
        lblFormYear.TabIndex = 33
        lblFormYear.Text = "2018"
        ' 
        ' Label15
        ' 
        Label15.AutoSize = True
        Label15.BackColor = System.Drawing.Color.Transparent
        Label15.Cursor = System.Windows.Forms.Cursors.Default
        Label15.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label15.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label15.Location = New System.Drawing.Point(0, 0)
        Label15.Margin = New System.Windows.Forms.Padding(3, 14, 3, 0)
        Label15.Name = "Label15"
        Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label15.Size = New System.Drawing.Size(280, 14)
        Label15.TabIndex = 34
        Label15.Text = "Department of the Treasury—Internal Revenue Service"
        ' 
        ' lblInstruction
        ' 
        lblInstruction.AutoSize = True
        lblInstruction.BackColor = System.Drawing.Color.Transparent
        lblInstruction.Cursor = System.Windows.Forms.Cursors.Hand
        lblInstruction.Font = New System.Drawing.Font("Arial", 9F, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CByte(0))
        lblInstruction.ForeColor = System.Drawing.Color.Blue
        lblInstruction.Location = New System.Drawing.Point(5, 442)
        lblInstruction.Name = "lblInstruction"
        lblInstruction.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblInstruction.Size = New System.Drawing.Size(190, 15)
        lblInstruction.TabIndex = 32
        lblInstruction.Text = "Official W-2 IRS Instructions"
        ' 
        ' Label24
        ' 
        Label24.AutoSize = True
        Label24.BackColor = System.Drawing.Color.Transparent
        Label24.Cursor = System.Windows.Forms.Cursors.Default
        Label24.Font = New System.Drawing.Font("Arial", 6.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label24.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label24.Location = New System.Drawing.Point(300, 444)
        Label24.Name = "Label24"
        Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label24.Size = New System.Drawing.Size(420, 13)
        Label24.TabIndex = 33
        Label24.Text = "For Privacy Act and Paperwork Reduction Act Notice, see the separate instructions."
        ' 
        ' Label25
        ' 
        Label25.AutoSize = True
        Label25.BackColor = System.Drawing.Color.Transparent
        Label25.Cursor = System.Windows.Forms.Cursors.Default
        Label25.Font = New System.Drawing.Font("Arial", 6.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label25.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label25.Location = New System.Drawing.Point(740, 444)
        Label25.Name = "Label25"
        Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label25.Size = New System.Drawing.Size(70, 13)
        Label25.TabIndex = 34
        Label25.Text = "Cat. No. 10134D"
        ' 
        ' IrsFormw2UC
        ' 
        AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        AutoSize = True
        AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        BackColor = System.Drawing.Color.Silver
        Controls.Add(Panel1)
        Controls.Add(Panel10)
        Controls.Add(Label19)
        Controls.Add(lbCMBNo)
        Controls.Add(Panel9)
        Controls.Add(Panel2)
        Controls.Add(Panel3)
        Controls.Add(Panel5)
        Controls.Add(Panel16)
        Controls.Add(Panel4)
        Controls.Add(Panel6)
        Controls.Add(Panel7)
        Controls.Add(Panel8)
        Controls.Add(Panel11)
        Controls.Add(Panel12)
        Controls.Add(Panel13)
        Controls.Add(Panel14)
        Controls.Add(Panel17)
        Controls.Add(Panel18)
        Controls.Add(Panel19)
        Controls.Add(Panel21)
        Controls.Add(Panel24)
        Controls.Add(Panel27)
        Controls.Add(Panel28)
        Controls.Add(Panel22)
        Controls.Add(Panel25)
        Controls.Add(Panel29)
        Controls.Add(Panel30)
        Controls.Add(Panel31)
        Controls.Add(Panel32)
        Controls.Add(Panel20)
        Controls.Add(Panel26)
        Controls.Add(FlowLayoutPanel1)
        Controls.Add(lblInstruction)
        Controls.Add(Label24)
        Controls.Add(Label25)
        Name = "IrsFormw2UC"
        Size = New System.Drawing.Size(832, 462)
        Panel1.ResumeLayout(False)
        Panel1.PerformLayout()
        Panel10.ResumeLayout(False)
        Panel10.PerformLayout()
        Panel9.ResumeLayout(False)
        Panel9.PerformLayout()
        Panel2.ResumeLayout(False)
        Panel2.PerformLayout()
        Panel3.ResumeLayout(False)
        Panel3.PerformLayout()
        Panel5.ResumeLayout(False)
        Panel5.PerformLayout()
        Panel16.ResumeLayout(False)
        Panel16.PerformLayout()
        Panel4.ResumeLayout(False)
        Panel4.PerformLayout()
        Panel6.ResumeLayout(False)
        Panel6.PerformLayout()
        Panel7.ResumeLayout(False)
        Panel7.PerformLayout()
        Panel8.ResumeLayout(False)
        Panel8.PerformLayout()
        Panel11.ResumeLayout(False)
        Panel11.PerformLayout()
        Panel12.ResumeLayout(False)
        Panel12.PerformLayout()
        Panel13.ResumeLayout(False)
        Panel13.PerformLayout()
        Panel14.ResumeLayout(False)
        Panel14.PerformLayout()
        Panel17.ResumeLayout(False)
        Panel17.PerformLayout()
        Panel18.ResumeLayout(False)
        Panel18.PerformLayout()
        Panel19.ResumeLayout(False)
        Panel19.PerformLayout()
        Panel21.ResumeLayout(False)
        Panel21.PerformLayout()
        Panel24.ResumeLayout(False)
        Panel24.PerformLayout()
        Panel27.ResumeLayout(False)
        Panel27.PerformLayout()
        Panel28.ResumeLayout(False)
        Panel28.PerformLayout()
        Panel22.ResumeLayout(False)
        Panel22.PerformLayout()
        Panel25.ResumeLayout(False)
        Panel25.PerformLayout()
        Panel29.ResumeLayout(False)
        Panel29.PerformLayout()
        Panel30.ResumeLayout(False)
        Panel30.PerformLayout()
        Panel31.ResumeLayout(False)
        Panel31.PerformLayout()
        Panel32.ResumeLayout(False)
        Panel32.PerformLayout()
        Panel20.ResumeLayout(False)
        Panel20.PerformLayout()
        Panel26.ResumeLayout(False)
        Panel26.PerformLayout()
        FlowLayoutPanel1.ResumeLayout(False)
        FlowLayoutPanel1.PerformLayout()
        ResumeLayout(False)
        PerformLayout()

    End Sub

    Public WithEvents txtRecipientAddressLine2 As System.Windows.Forms.TextBox
    Public WithEvents txtRecipientAddressCityStateZip As System.Windows.Forms.TextBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Public WithEvents txtAmtA As System.Windows.Forms.TextBox
    Public WithEvents cbbCodeA As System.Windows.Forms.ComboBox
    Friend WithEvents cbIsThirdPartySickPay As System.Windows.Forms.CheckBox
    Friend WithEvents cbIsRetirementPlan As System.Windows.Forms.CheckBox
    Friend WithEvents cbIsStatutoryEmployee As System.Windows.Forms.CheckBox
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Public WithEvents cbbCodeB As System.Windows.Forms.ComboBox
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents txtAmtB As System.Windows.Forms.TextBox
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Public WithEvents cbbCodeC As System.Windows.Forms.ComboBox
    Public WithEvents Label32 As System.Windows.Forms.Label
    Public WithEvents txtAmtC As System.Windows.Forms.TextBox
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Public WithEvents cbbCodeD As System.Windows.Forms.ComboBox
    Public WithEvents Label48 As System.Windows.Forms.Label
    Public WithEvents txtAmtD As System.Windows.Forms.TextBox
    Public WithEvents Label35 As System.Windows.Forms.Label
    Public WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Public WithEvents Label51 As System.Windows.Forms.Label
    Public WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Public WithEvents Label61 As System.Windows.Forms.Label
    Public WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Public WithEvents Label63 As System.Windows.Forms.Label
    Public WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Public WithEvents Label65 As System.Windows.Forms.Label
    Public WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Public WithEvents txtRecipientSSN As System.Windows.Forms.TextBox
    Friend WithEvents cbIsVoid As System.Windows.Forms.CheckBox
    Public WithEvents Label60 As System.Windows.Forms.Label
    Public WithEvents Label36 As System.Windows.Forms.Label
    Public WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Public WithEvents lbCMBNo As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label24_0 As System.Windows.Forms.Label
    Public WithEvents Label70 As System.Windows.Forms.Label
    Public WithEvents Label72 As System.Windows.Forms.Label
    Public WithEvents Label71 As System.Windows.Forms.Label
    Public WithEvents Label73 As System.Windows.Forms.Label
    Public WithEvents Label75 As System.Windows.Forms.Label
    Public WithEvents Label76 As System.Windows.Forms.Label
    Public WithEvents Label77 As System.Windows.Forms.Label
    Public WithEvents Label74 As System.Windows.Forms.Label
    Public WithEvents Label79 As System.Windows.Forms.Label
    Public WithEvents Label78 As System.Windows.Forms.Label
    Public WithEvents Label81 As System.Windows.Forms.Label
    Public WithEvents Label80 As System.Windows.Forms.Label
    Public WithEvents Label82 As System.Windows.Forms.Label
    Public WithEvents Label83 As System.Windows.Forms.Label
    Public WithEvents Label84 As System.Windows.Forms.Label
    Public WithEvents Label85 As System.Windows.Forms.Label
    Public WithEvents Label86 As System.Windows.Forms.Label
    Public WithEvents Label87 As System.Windows.Forms.Label
    Public WithEvents Label90 As System.Windows.Forms.Label
    Public WithEvents Label88 As System.Windows.Forms.Label
    Public WithEvents Label89 As System.Windows.Forms.Label
    Public WithEvents Label91 As System.Windows.Forms.Label
    Public WithEvents Label92 As System.Windows.Forms.Label
End Class
