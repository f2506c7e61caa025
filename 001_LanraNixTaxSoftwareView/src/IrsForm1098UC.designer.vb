Partial Class IrsForm1098UC
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        chkIsCorrected = New System.Windows.Forms.CheckBox()
        chkIsVoid = New System.Windows.Forms.CheckBox()
        txtPointPaid = New System.Windows.Forms.TextBox()
        txtAccontNum = New System.Windows.Forms.TextBox()
        txtOutStandingMor = New System.Windows.Forms.TextBox()
        txtMortgageIns = New System.Windows.Forms.TextBox()
        lblInstruction = New System.Windows.Forms.Label()
        Label57 = New System.Windows.Forms.Label()
        Label24_17 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label36 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label22 = New System.Windows.Forms.Label()
        lblFormYear = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label24_5 = New System.Windows.Forms.Label()
        Label23 = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label34 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label27 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label24_8 = New System.Windows.Forms.Label()
        Label48 = New System.Windows.Forms.Label()
        Label30 = New System.Windows.Forms.Label()
        Label37 = New System.Windows.Forms.Label()
        Panel2 = New System.Windows.Forms.Panel()
        txtFilerName = New System.Windows.Forms.TextBox()
        txtFilerAddressLine1 = New System.Windows.Forms.TextBox()
        txtFilerAddressLine2 = New System.Windows.Forms.TextBox()
        txtFilerAddressCityStateZip = New System.Windows.Forms.TextBox()
        txtFilerPhone = New System.Windows.Forms.TextBox()
        Panel7 = New System.Windows.Forms.Panel()
        txtPropetyDescription4 = New System.Windows.Forms.TextBox()
        txtPropetyDescription3 = New System.Windows.Forms.TextBox()
        txtPropetyDescription2 = New System.Windows.Forms.TextBox()
        txtPropetyDescription1 = New System.Windows.Forms.TextBox()
        Label21 = New System.Windows.Forms.Label()
        Panel11 = New System.Windows.Forms.Panel()
        txtRefundOverpaid = New System.Windows.Forms.TextBox()
        Label16 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Panel12 = New System.Windows.Forms.Panel()
        Panel13 = New System.Windows.Forms.Panel()
        chkHasSameAddress = New System.Windows.Forms.CheckBox()
        Panel14 = New System.Windows.Forms.Panel()
        Panel17 = New System.Windows.Forms.Panel()
        dtpOrigination = New System.Windows.Forms.TextBox()
        Panel18 = New System.Windows.Forms.Panel()
        lblClientId = New System.Windows.Forms.TextBox()
        Label24 = New System.Windows.Forms.Label()
        Label43 = New System.Windows.Forms.Label()
        Panel5 = New System.Windows.Forms.Panel()
        txtCompanyName = New System.Windows.Forms.TextBox()
        txtRecipientNameSuffix = New System.Windows.Forms.TextBox()
        txtRecipientNameFirst = New System.Windows.Forms.TextBox()
        txtRecipientNameLast = New System.Windows.Forms.TextBox()
        txtRecipientNameMiddleInitial = New System.Windows.Forms.TextBox()
        Panel24 = New System.Windows.Forms.Panel()
        Panel6 = New System.Windows.Forms.Panel()
        Label38 = New System.Windows.Forms.Label()
        Panel15 = New System.Windows.Forms.Panel()
        txtOther2 = New System.Windows.Forms.TextBox()
        txtOther1 = New System.Windows.Forms.TextBox()
        Label32 = New System.Windows.Forms.Label()
        Label35 = New System.Windows.Forms.Label()
        Panel3 = New System.Windows.Forms.Panel()
        txtMortgagedNum = New System.Windows.Forms.TextBox()
        Label29 = New System.Windows.Forms.Label()
        Label31 = New System.Windows.Forms.Label()
        Panel1 = New System.Windows.Forms.Panel()
        txtMortage = New System.Windows.Forms.TextBox()
        Label10 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        txtFederalNum = New System.Windows.Forms.TextBox()
        Label26 = New System.Windows.Forms.Label()
        Panel9 = New System.Windows.Forms.Panel()
        Panel10 = New System.Windows.Forms.Panel()
        txtTaxpayerNo = New System.Windows.Forms.TextBox()
        Label33 = New System.Windows.Forms.Label()
        Panel16 = New System.Windows.Forms.Panel()
        Label41 = New System.Windows.Forms.Label()
        txtRecipientAddressLine1 = New System.Windows.Forms.TextBox()
        txtRecipientAddressLine2 = New System.Windows.Forms.TextBox()
        Label56 = New System.Windows.Forms.Label()
        txtRecipientAddressCityStateZip = New System.Windows.Forms.TextBox()
        Label45 = New System.Windows.Forms.Label()
        lblTaxCount = New System.Windows.Forms.Label()
        lblEfileMsg = New System.Windows.Forms.Label()
        Panel2.SuspendLayout()
        Panel7.SuspendLayout()
        Panel11.SuspendLayout()
        Panel12.SuspendLayout()
        Panel13.SuspendLayout()
        Panel17.SuspendLayout()
        Panel18.SuspendLayout()
        Panel5.SuspendLayout()
        Panel24.SuspendLayout()
        Panel6.SuspendLayout()
        Panel15.SuspendLayout()
        Panel3.SuspendLayout()
        Panel1.SuspendLayout()
        Panel9.SuspendLayout()
        Panel10.SuspendLayout()
        Panel16.SuspendLayout()
        SuspendLayout()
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
        ' txtPointPaid
        ' 
        txtPointPaid.AcceptsReturn = True
        txtPointPaid.BackColor = System.Drawing.Color.White
        txtPointPaid.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtPointPaid.Cursor = System.Windows.Forms.Cursors.IBeam
        txtPointPaid.Font = New System.Drawing.Font("Courier New", 9F)
        txtPointPaid.ForeColor = System.Drawing.SystemColors.WindowText
        txtPointPaid.Location = New System.Drawing.Point(18, 20)
        txtPointPaid.MaxLength = 13
        txtPointPaid.Name = "txtPointPaid"
        txtPointPaid.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtPointPaid.Size = New System.Drawing.Size(110, 14)
        txtPointPaid.TabIndex = 0
        txtPointPaid.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' txtAccontNum
        ' 
        txtAccontNum.AcceptsReturn = True
        txtAccontNum.BackColor = System.Drawing.Color.White
        txtAccontNum.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtAccontNum.Cursor = System.Windows.Forms.Cursors.IBeam
        txtAccontNum.Font = New System.Drawing.Font("Courier New", 9F)
        txtAccontNum.ForeColor = System.Drawing.SystemColors.WindowText
        txtAccontNum.Location = New System.Drawing.Point(3, 96)
        txtAccontNum.MaxLength = 20
        txtAccontNum.Name = "txtAccontNum"
        txtAccontNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtAccontNum.Size = New System.Drawing.Size(260, 14)
        txtAccontNum.TabIndex = 0
        ' 
        ' txtOutStandingMor
        ' 
        txtOutStandingMor.AcceptsReturn = True
        txtOutStandingMor.BackColor = System.Drawing.Color.White
        txtOutStandingMor.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtOutStandingMor.Cursor = System.Windows.Forms.Cursors.IBeam
        txtOutStandingMor.Font = New System.Drawing.Font("Courier New", 9F)
        txtOutStandingMor.ForeColor = System.Drawing.SystemColors.WindowText
        txtOutStandingMor.Location = New System.Drawing.Point(298, 162)
        txtOutStandingMor.MaxLength = 13
        txtOutStandingMor.Name = "txtOutStandingMor"
        txtOutStandingMor.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtOutStandingMor.Size = New System.Drawing.Size(110, 14)
        txtOutStandingMor.TabIndex = 200
        txtOutStandingMor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' txtMortgageIns
        ' 
        txtMortgageIns.AcceptsReturn = True
        txtMortgageIns.BackColor = System.Drawing.Color.White
        txtMortgageIns.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtMortgageIns.Cursor = System.Windows.Forms.Cursors.IBeam
        txtMortgageIns.Font = New System.Drawing.Font("Courier New", 9F)
        txtMortgageIns.ForeColor = System.Drawing.SystemColors.WindowText
        txtMortgageIns.Location = New System.Drawing.Point(18, 24)
        txtMortgageIns.MaxLength = 13
        txtMortgageIns.Name = "txtMortgageIns"
        txtMortgageIns.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtMortgageIns.Size = New System.Drawing.Size(110, 14)
        txtMortgageIns.TabIndex = 0
        txtMortgageIns.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' lblInstruction
        ' 
        lblInstruction.AutoSize = True
        lblInstruction.BackColor = System.Drawing.Color.Transparent
        lblInstruction.Cursor = System.Windows.Forms.Cursors.Hand
        lblInstruction.Font = New System.Drawing.Font("Arial", 9F, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CByte(0))
        lblInstruction.ForeColor = System.Drawing.Color.Blue
        lblInstruction.Location = New System.Drawing.Point(5, 453)
        lblInstruction.Name = "lblInstruction"
        lblInstruction.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblInstruction.Size = New System.Drawing.Size(174, 15)
        lblInstruction.TabIndex = 430
        lblInstruction.Text = "Official 1098  IRS Instructions"
        ' 
        ' Label57
        ' 
        Label57.AutoSize = True
        Label57.BackColor = System.Drawing.Color.Transparent
        Label57.Cursor = System.Windows.Forms.Cursors.Default
        Label57.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label57.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label57.Location = New System.Drawing.Point(15, 1)
        Label57.Name = "Label57"
        Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label57.Size = New System.Drawing.Size(183, 14)
        Label57.TabIndex = 428
        Label57.Text = "Points paid on purchase of principal residence"
        ' 
        ' Label24_17
        ' 
        Label24_17.BackColor = System.Drawing.Color.Transparent
        Label24_17.Cursor = System.Windows.Forms.Cursors.Default
        Label24_17.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label24_17.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label24_17.Location = New System.Drawing.Point(2, 20)
        Label24_17.Name = "Label24_17"
        Label24_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label24_17.Size = New System.Drawing.Size(14, 14)
        Label24_17.TabIndex = 426
        Label24_17.Text = "$"
        ' 
        ' Label15
        ' 
        Label15.BackColor = System.Drawing.Color.Transparent
        Label15.Cursor = System.Windows.Forms.Cursors.Default
        Label15.Font = New System.Drawing.Font("Arial", 6.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label15.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label15.Location = New System.Drawing.Point(557, 200)
        Label15.Name = "Label15"
        Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label15.Size = New System.Drawing.Size(77, 113)
        Label15.TabIndex = 425
        Label15.Text = "For Privacy Act and Paperwork Reduction Act Notice, see the 2018 General Instructions for Certain Information Returns." & ControlChars.CrLf
        Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Label36.TabIndex = 402
        Label36.Text = "VOID"
        ' 
        ' Label19
        ' 
        Label19.BackColor = System.Drawing.Color.Transparent
        Label19.Cursor = System.Windows.Forms.Cursors.Default
        Label19.Font = New System.Drawing.Font("Arial", 6.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label19.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label19.Location = New System.Drawing.Point(425, 30)
        Label19.Name = "Label19"
        Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label19.Size = New System.Drawing.Size(97, 14)
        Label19.TabIndex = 387
        Label19.Text = "OMB No. 1545--0901"
        Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        ' 
        ' Label22
        ' 
        Label22.BackColor = System.Drawing.Color.Transparent
        Label22.Cursor = System.Windows.Forms.Cursors.Default
        Label22.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label22.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label22.Location = New System.Drawing.Point(48, 61)
        Label22.Name = "Label22"
        Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label22.Size = New System.Drawing.Size(61, 16)
        Label22.TabIndex = 362
        Label22.Text = "1098"
        Label22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        ' 
        ' lblFormYear
        ' 
        lblFormYear.BackColor = System.Drawing.Color.Transparent
        lblFormYear.Cursor = System.Windows.Forms.Cursors.Default
        lblFormYear.Font = New System.Drawing.Font("Arial", 21.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        lblFormYear.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        lblFormYear.Location = New System.Drawing.Point(4, 22)
        lblFormYear.Name = "lblFormYear"
        lblFormYear.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblFormYear.Size = New System.Drawing.Size(110, 30)
        lblFormYear.TabIndex = 361
        lblFormYear.Text = "2017"
        lblFormYear.TextAlign = System.Drawing.ContentAlignment.TopCenter
        ' 
        ' Label1
        ' 
        Label1.BackColor = System.Drawing.Color.Transparent
        Label1.Cursor = System.Windows.Forms.Cursors.Default
        Label1.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label1.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label1.Location = New System.Drawing.Point(20, 62)
        Label1.Name = "Label1"
        Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label1.Size = New System.Drawing.Size(33, 14)
        Label1.TabIndex = 360
        Label1.Text = "Form"
        ' 
        ' Label2
        ' 
        Label2.BackColor = System.Drawing.Color.Transparent
        Label2.Cursor = System.Windows.Forms.Cursors.Default
        Label2.Font = New System.Drawing.Font("Arial", 14.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label2.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label2.Location = New System.Drawing.Point(57, 5)
        Label2.Name = "Label2"
        Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label2.Size = New System.Drawing.Size(109, 18)
        Label2.TabIndex = 336
        Label2.Text = "1098"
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
        Label3.Size = New System.Drawing.Size(55, 18)
        Label3.TabIndex = 335
        Label3.Text = "Form"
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
        Label4.TabIndex = 359
        Label4.Text = "CORRECTED"
        ' 
        ' Label8
        ' 
        Label8.BackColor = System.Drawing.Color.Transparent
        Label8.Cursor = System.Windows.Forms.Cursors.Default
        Label8.Font = New System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label8.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label8.Location = New System.Drawing.Point(550, 27)
        Label8.Name = "Label8"
        Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label8.Size = New System.Drawing.Size(86, 62)
        Label8.TabIndex = 358
        Label8.Text = "Mortgage" & ControlChars.CrLf & "Interest" & ControlChars.CrLf & "Statement"
        Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        ' 
        ' Label24_5
        ' 
        Label24_5.BackColor = System.Drawing.Color.Transparent
        Label24_5.Cursor = System.Windows.Forms.Cursors.Default
        Label24_5.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label24_5.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label24_5.Location = New System.Drawing.Point(282, 162)
        Label24_5.Name = "Label24_5"
        Label24_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label24_5.Size = New System.Drawing.Size(14, 14)
        Label24_5.TabIndex = 356
        Label24_5.Text = "$"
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
        Label23.Size = New System.Drawing.Size(14, 14)
        Label23.TabIndex = 372
        Label23.Text = "7"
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
        Label20.TabIndex = 370
        Label20.Text = "6"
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
        Label18.Size = New System.Drawing.Size(20, 14)
        Label18.TabIndex = 369
        Label18.Text = "5"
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
        Label17.Size = New System.Drawing.Size(13, 14)
        Label17.TabIndex = 368
        Label17.Text = "4"
        ' 
        ' Label14
        ' 
        Label14.BackColor = System.Drawing.Color.Transparent
        Label14.Cursor = System.Windows.Forms.Cursors.Default
        Label14.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label14.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label14.Location = New System.Drawing.Point(281, 135)
        Label14.Name = "Label14"
        Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label14.Size = New System.Drawing.Size(13, 14)
        Label14.TabIndex = 366
        Label14.Text = "2"
        ' 
        ' Label34
        ' 
        Label34.BackColor = System.Drawing.Color.Transparent
        Label34.Cursor = System.Windows.Forms.Cursors.Default
        Label34.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label34.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label34.Location = New System.Drawing.Point(33, 0)
        Label34.Name = "Label34"
        Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label34.Size = New System.Drawing.Size(235, 45)
        Label34.TabIndex = 380
        Label34.Text = "If address of property securing mortgage is the same" & ControlChars.CrLf & "as PAYER'S/BORROWER'S address, check the box, or enter" & ControlChars.CrLf & "the address or description in box 8."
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
        Label11.Size = New System.Drawing.Size(13, 14)
        Label11.TabIndex = 399
        Label11.Text = "3"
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
        Label27.Size = New System.Drawing.Size(114, 16)
        Label27.TabIndex = 400
        Label27.Text = "Mortgage origination date"
        ' 
        ' Label6
        ' 
        Label6.BackColor = System.Drawing.Color.Transparent
        Label6.Cursor = System.Windows.Forms.Cursors.Default
        Label6.Font = New System.Drawing.Font("Arial", 6.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label6.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label6.Location = New System.Drawing.Point(315, 453)
        Label6.Name = "Label6"
        Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label6.Size = New System.Drawing.Size(240, 14)
        Label6.TabIndex = 385
        Label6.Text = "Department of Treasury -- Internal Revenue Service"
        Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        ' 
        ' Label24_8
        ' 
        Label24_8.BackColor = System.Drawing.Color.Transparent
        Label24_8.Cursor = System.Windows.Forms.Cursors.Default
        Label24_8.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label24_8.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label24_8.Location = New System.Drawing.Point(2, 24)
        Label24_8.Name = "Label24_8"
        Label24_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label24_8.Size = New System.Drawing.Size(14, 14)
        Label24_8.TabIndex = 384
        Label24_8.Text = "$"
        Label24_8.TextAlign = System.Drawing.ContentAlignment.TopRight
        ' 
        ' Label48
        ' 
        Label48.BackColor = System.Drawing.Color.Transparent
        Label48.Cursor = System.Windows.Forms.Cursors.Default
        Label48.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label48.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label48.Location = New System.Drawing.Point(1, 1)
        Label48.Name = "Label48"
        Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label48.Size = New System.Drawing.Size(15, 14)
        Label48.TabIndex = 406
        Label48.Text = "8"
        ' 
        ' Label30
        ' 
        Label30.BackColor = System.Drawing.Color.Transparent
        Label30.Cursor = System.Windows.Forms.Cursors.Default
        Label30.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label30.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label30.Location = New System.Drawing.Point(15, 0)
        Label30.Name = "Label30"
        Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label30.Size = New System.Drawing.Size(250, 14)
        Label30.TabIndex = 377
        Label30.Text = "Mortgage interest received from payer(s)/borrower(s) "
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
        Label37.Size = New System.Drawing.Size(265, 26)
        Label37.TabIndex = 382
        Label37.Text = "RECIPIENT'S/LENDER'S name, street address, city or town, state or" & ControlChars.CrLf & "province, country, ZIP or foreign postal code, and telephone no."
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
        ' Panel7
        ' 
        Panel7.BackColor = System.Drawing.Color.Transparent
        Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel7.Controls.Add(txtPropetyDescription4)
        Panel7.Controls.Add(txtPropetyDescription3)
        Panel7.Controls.Add(txtPropetyDescription2)
        Panel7.Controls.Add(txtPropetyDescription1)
        Panel7.Controls.Add(Label21)
        Panel7.Controls.Add(Label48)
        Panel7.Location = New System.Drawing.Point(279, 314)
        Panel7.Name = "Panel7"
        Panel7.Size = New System.Drawing.Size(274, 136)
        Panel7.TabIndex = 800
        Panel7.TabStop = True
        ' 
        ' txtPropetyDescription4
        ' 
        txtPropetyDescription4.AcceptsReturn = True
        txtPropetyDescription4.BackColor = System.Drawing.Color.White
        txtPropetyDescription4.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtPropetyDescription4.Cursor = System.Windows.Forms.Cursors.IBeam
        txtPropetyDescription4.Font = New System.Drawing.Font("Courier New", 9F)
        txtPropetyDescription4.ForeColor = System.Drawing.SystemColors.WindowText
        txtPropetyDescription4.Location = New System.Drawing.Point(18, 87)
        txtPropetyDescription4.MaxLength = 39
        txtPropetyDescription4.Name = "txtPropetyDescription4"
        txtPropetyDescription4.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtPropetyDescription4.Size = New System.Drawing.Size(249, 14)
        txtPropetyDescription4.TabIndex = 3
        ' 
        ' txtPropetyDescription3
        ' 
        txtPropetyDescription3.AcceptsReturn = True
        txtPropetyDescription3.BackColor = System.Drawing.Color.White
        txtPropetyDescription3.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtPropetyDescription3.Cursor = System.Windows.Forms.Cursors.IBeam
        txtPropetyDescription3.Font = New System.Drawing.Font("Courier New", 9F)
        txtPropetyDescription3.ForeColor = System.Drawing.SystemColors.WindowText
        txtPropetyDescription3.Location = New System.Drawing.Point(18, 71)
        txtPropetyDescription3.MaxLength = 39
        txtPropetyDescription3.Name = "txtPropetyDescription3"
        txtPropetyDescription3.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtPropetyDescription3.Size = New System.Drawing.Size(249, 14)
        txtPropetyDescription3.TabIndex = 2
        ' 
        ' txtPropetyDescription2
        ' 
        txtPropetyDescription2.AcceptsReturn = True
        txtPropetyDescription2.BackColor = System.Drawing.Color.White
        txtPropetyDescription2.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtPropetyDescription2.Cursor = System.Windows.Forms.Cursors.IBeam
        txtPropetyDescription2.Font = New System.Drawing.Font("Courier New", 9F)
        txtPropetyDescription2.ForeColor = System.Drawing.SystemColors.WindowText
        txtPropetyDescription2.Location = New System.Drawing.Point(18, 55)
        txtPropetyDescription2.MaxLength = 39
        txtPropetyDescription2.Name = "txtPropetyDescription2"
        txtPropetyDescription2.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtPropetyDescription2.Size = New System.Drawing.Size(249, 14)
        txtPropetyDescription2.TabIndex = 1
        ' 
        ' txtPropetyDescription1
        ' 
        txtPropetyDescription1.AcceptsReturn = True
        txtPropetyDescription1.BackColor = System.Drawing.Color.White
        txtPropetyDescription1.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtPropetyDescription1.Cursor = System.Windows.Forms.Cursors.IBeam
        txtPropetyDescription1.Font = New System.Drawing.Font("Courier New", 9F)
        txtPropetyDescription1.ForeColor = System.Drawing.SystemColors.WindowText
        txtPropetyDescription1.Location = New System.Drawing.Point(18, 39)
        txtPropetyDescription1.MaxLength = 39
        txtPropetyDescription1.Name = "txtPropetyDescription1"
        txtPropetyDescription1.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtPropetyDescription1.Size = New System.Drawing.Size(249, 14)
        txtPropetyDescription1.TabIndex = 0
        ' 
        ' Label21
        ' 
        Label21.BackColor = System.Drawing.Color.Transparent
        Label21.Cursor = System.Windows.Forms.Cursors.Default
        Label21.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label21.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label21.Location = New System.Drawing.Point(15, 0)
        Label21.Name = "Label21"
        Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label21.Size = New System.Drawing.Size(248, 35)
        Label21.TabIndex = 461
        Label21.Text = "Address or description of property securing mortgage (see" & ControlChars.CrLf & "instructions)"
        ' 
        ' Panel11
        ' 
        Panel11.BackColor = System.Drawing.Color.Transparent
        Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel11.Controls.Add(txtRefundOverpaid)
        Panel11.Controls.Add(Label16)
        Panel11.Controls.Add(Label13)
        Panel11.Controls.Add(Label17)
        Panel11.Location = New System.Drawing.Point(279, 178)
        Panel11.Name = "Panel11"
        Panel11.Size = New System.Drawing.Size(136, 42)
        Panel11.TabIndex = 400
        Panel11.TabStop = True
        ' 
        ' txtRefundOverpaid
        ' 
        txtRefundOverpaid.AcceptsReturn = True
        txtRefundOverpaid.BackColor = System.Drawing.Color.White
        txtRefundOverpaid.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtRefundOverpaid.Cursor = System.Windows.Forms.Cursors.IBeam
        txtRefundOverpaid.Font = New System.Drawing.Font("Courier New", 9F)
        txtRefundOverpaid.ForeColor = System.Drawing.SystemColors.WindowText
        txtRefundOverpaid.Location = New System.Drawing.Point(18, 24)
        txtRefundOverpaid.MaxLength = 13
        txtRefundOverpaid.Name = "txtRefundOverpaid"
        txtRefundOverpaid.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtRefundOverpaid.Size = New System.Drawing.Size(110, 14)
        txtRefundOverpaid.TabIndex = 0
        txtRefundOverpaid.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Label16
        ' 
        Label16.BackColor = System.Drawing.Color.Transparent
        Label16.Cursor = System.Windows.Forms.Cursors.Default
        Label16.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label16.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label16.Location = New System.Drawing.Point(2, 24)
        Label16.Name = "Label16"
        Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label16.Size = New System.Drawing.Size(14, 14)
        Label16.TabIndex = 462
        Label16.Text = "$"
        ' 
        ' Label13
        ' 
        Label13.AutoSize = True
        Label13.BackColor = System.Drawing.Color.Transparent
        Label13.Cursor = System.Windows.Forms.Cursors.Default
        Label13.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label13.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label13.Location = New System.Drawing.Point(15, 1)
        Label13.Name = "Label13"
        Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label13.Size = New System.Drawing.Size(110, 14)
        Label13.TabIndex = 461
        Label13.Text = "Refund of overpaid interest"
        ' 
        ' Panel12
        ' 
        Panel12.BackColor = System.Drawing.Color.Transparent
        Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel12.Controls.Add(Label20)
        Panel12.Controls.Add(Label57)
        Panel12.Controls.Add(Label24_17)
        Panel12.Controls.Add(txtPointPaid)
        Panel12.Location = New System.Drawing.Point(279, 219)
        Panel12.Name = "Panel12"
        Panel12.Size = New System.Drawing.Size(274, 38)
        Panel12.TabIndex = 600
        Panel12.TabStop = True
        ' 
        ' Panel13
        ' 
        Panel13.BackColor = System.Drawing.Color.Transparent
        Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel13.Controls.Add(chkHasSameAddress)
        Panel13.Controls.Add(Label23)
        Panel13.Controls.Add(Label34)
        Panel13.Location = New System.Drawing.Point(279, 256)
        Panel13.Name = "Panel13"
        Panel13.Size = New System.Drawing.Size(274, 60)
        Panel13.TabIndex = 700
        Panel13.TabStop = True
        ' 
        ' chkHasSameAddress
        ' 
        chkHasSameAddress.AutoSize = True
        chkHasSameAddress.Font = New System.Drawing.Font("Courier New", 9F)
        chkHasSameAddress.Location = New System.Drawing.Point(13, 3)
        chkHasSameAddress.Name = "chkHasSameAddress"
        chkHasSameAddress.Size = New System.Drawing.Size(15, 14)
        chkHasSameAddress.TabIndex = 0
        chkHasSameAddress.UseVisualStyleBackColor = True
        ' 
        ' Panel14
        ' 
        Panel14.BackColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Panel14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel14.Location = New System.Drawing.Point(279, 26)
        Panel14.Name = "Panel14"
        Panel14.Size = New System.Drawing.Size(136, 78)
        Panel14.TabIndex = 449
        Panel14.TabStop = True
        ' 
        ' Panel17
        ' 
        Panel17.BackColor = System.Drawing.Color.Transparent
        Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel17.Controls.Add(dtpOrigination)
        Panel17.Controls.Add(Label27)
        Panel17.Controls.Add(Label11)
        Panel17.Location = New System.Drawing.Point(414, 134)
        Panel17.Name = "Panel17"
        Panel17.Size = New System.Drawing.Size(139, 45)
        Panel17.TabIndex = 300
        Panel17.TabStop = True
        ' 
        ' dtpOrigination
        ' 
        dtpOrigination.AcceptsReturn = True
        dtpOrigination.BackColor = System.Drawing.Color.White
        dtpOrigination.BorderStyle = System.Windows.Forms.BorderStyle.None
        dtpOrigination.Cursor = System.Windows.Forms.Cursors.IBeam
        dtpOrigination.Font = New System.Drawing.Font("Courier New", 9F)
        dtpOrigination.ForeColor = System.Drawing.SystemColors.WindowText
        dtpOrigination.Location = New System.Drawing.Point(18, 27)
        dtpOrigination.MaxLength = 10
        dtpOrigination.Name = "dtpOrigination"
        dtpOrigination.RightToLeft = System.Windows.Forms.RightToLeft.No
        dtpOrigination.Size = New System.Drawing.Size(110, 14)
        dtpOrigination.TabIndex = 0
        dtpOrigination.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ' 
        ' Panel18
        ' 
        Panel18.BackColor = System.Drawing.Color.Transparent
        Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel18.Controls.Add(lblClientId)
        Panel18.Controls.Add(Label24)
        Panel18.Controls.Add(Label18)
        Panel18.Controls.Add(txtMortgageIns)
        Panel18.Controls.Add(Label24_8)
        Panel18.Location = New System.Drawing.Point(414, 178)
        Panel18.Name = "Panel18"
        Panel18.Size = New System.Drawing.Size(139, 42)
        Panel18.TabIndex = 500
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
        lblClientId.Location = New System.Drawing.Point(144, 3)
        lblClientId.MaxLength = 13
        lblClientId.Name = "lblClientId"
        lblClientId.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblClientId.Size = New System.Drawing.Size(73, 13)
        lblClientId.TabIndex = 463
        lblClientId.Visible = False
        ' 
        ' Label24
        ' 
        Label24.AutoSize = True
        Label24.BackColor = System.Drawing.Color.Transparent
        Label24.Cursor = System.Windows.Forms.Cursors.Default
        Label24.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label24.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label24.Location = New System.Drawing.Point(15, 0)
        Label24.Name = "Label24"
        Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label24.Size = New System.Drawing.Size(123, 14)
        Label24.TabIndex = 462
        Label24.Text = "Mortgage insurance premiums "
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
        Label43.TabIndex = 393
        Label43.Text = "PAYER'S/BORROWER'S name "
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
        Panel5.Location = New System.Drawing.Point(3, 176)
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
        ' Panel24
        ' 
        Panel24.BackColor = System.Drawing.Color.Transparent
        Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel24.Controls.Add(lblFormYear)
        Panel24.Controls.Add(Label22)
        Panel24.Controls.Add(Label1)
        Panel24.Location = New System.Drawing.Point(413, 26)
        Panel24.Name = "Panel24"
        Panel24.Size = New System.Drawing.Size(120, 78)
        Panel24.TabIndex = 458
        ' 
        ' Panel6
        ' 
        Panel6.BackColor = System.Drawing.Color.Transparent
        Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel6.Controls.Add(Label38)
        Panel6.Controls.Add(Panel15)
        Panel6.Controls.Add(Panel3)
        Panel6.Controls.Add(txtAccontNum)
        Panel6.Location = New System.Drawing.Point(3, 336)
        Panel6.Name = "Panel6"
        Panel6.Size = New System.Drawing.Size(277, 114)
        Panel6.TabIndex = 1000
        Panel6.TabStop = True
        ' 
        ' Label38
        ' 
        Label38.AutoSize = True
        Label38.BackColor = System.Drawing.Color.Transparent
        Label38.Cursor = System.Windows.Forms.Cursors.Default
        Label38.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label38.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label38.Location = New System.Drawing.Point(1, 80)
        Label38.Name = "Label38"
        Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label38.Size = New System.Drawing.Size(135, 14)
        Label38.TabIndex = 455
        Label38.Text = "Account number (see instructions)"
        ' 
        ' Panel15
        ' 
        Panel15.BackColor = System.Drawing.Color.Transparent
        Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel15.Controls.Add(txtOther2)
        Panel15.Controls.Add(txtOther1)
        Panel15.Controls.Add(Label32)
        Panel15.Controls.Add(Label35)
        Panel15.Location = New System.Drawing.Point(137, -1)
        Panel15.Name = "Panel15"
        Panel15.Size = New System.Drawing.Size(140, 80)
        Panel15.TabIndex = 454
        ' 
        ' txtOther2
        ' 
        txtOther2.AcceptsReturn = True
        txtOther2.BackColor = System.Drawing.Color.White
        txtOther2.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtOther2.Cursor = System.Windows.Forms.Cursors.IBeam
        txtOther2.Font = New System.Drawing.Font("Courier New", 9F)
        txtOther2.ForeColor = System.Drawing.SystemColors.WindowText
        txtOther2.Location = New System.Drawing.Point(17, 61)
        txtOther2.MaxLength = 20
        txtOther2.Name = "txtOther2"
        txtOther2.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtOther2.Size = New System.Drawing.Size(114, 14)
        txtOther2.TabIndex = 3
        ' 
        ' txtOther1
        ' 
        txtOther1.AcceptsReturn = True
        txtOther1.BackColor = System.Drawing.Color.White
        txtOther1.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtOther1.Cursor = System.Windows.Forms.Cursors.IBeam
        txtOther1.Font = New System.Drawing.Font("Courier New", 9F)
        txtOther1.ForeColor = System.Drawing.SystemColors.WindowText
        txtOther1.Location = New System.Drawing.Point(17, 43)
        txtOther1.MaxLength = 20
        txtOther1.Name = "txtOther1"
        txtOther1.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtOther1.Size = New System.Drawing.Size(114, 14)
        txtOther1.TabIndex = 2
        ' 
        ' Label32
        ' 
        Label32.BackColor = System.Drawing.Color.Transparent
        Label32.Cursor = System.Windows.Forms.Cursors.Default
        Label32.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label32.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label32.Location = New System.Drawing.Point(17, 25)
        Label32.Name = "Label32"
        Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label32.Size = New System.Drawing.Size(114, 13)
        Label32.TabIndex = 400
        Label32.Text = "Other"
        ' 
        ' Label35
        ' 
        Label35.BackColor = System.Drawing.Color.Transparent
        Label35.Cursor = System.Windows.Forms.Cursors.Default
        Label35.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label35.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label35.Location = New System.Drawing.Point(1, 25)
        Label35.Name = "Label35"
        Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label35.Size = New System.Drawing.Size(24, 14)
        Label35.TabIndex = 399
        Label35.Text = "10"
        ' 
        ' Panel3
        ' 
        Panel3.BackColor = System.Drawing.Color.Transparent
        Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel3.Controls.Add(txtMortgagedNum)
        Panel3.Controls.Add(Label29)
        Panel3.Controls.Add(Label31)
        Panel3.Location = New System.Drawing.Point(-1, 2)
        Panel3.Name = "Panel3"
        Panel3.Size = New System.Drawing.Size(141, 77)
        Panel3.TabIndex = 453
        ' 
        ' txtMortgagedNum
        ' 
        txtMortgagedNum.AcceptsReturn = True
        txtMortgagedNum.BackColor = System.Drawing.Color.White
        txtMortgagedNum.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtMortgagedNum.Cursor = System.Windows.Forms.Cursors.IBeam
        txtMortgagedNum.Font = New System.Drawing.Font("Courier New", 9F)
        txtMortgagedNum.ForeColor = System.Drawing.SystemColors.WindowText
        txtMortgagedNum.Location = New System.Drawing.Point(18, 55)
        txtMortgagedNum.MaxLength = 4
        txtMortgagedNum.Name = "txtMortgagedNum"
        txtMortgagedNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtMortgagedNum.Size = New System.Drawing.Size(100, 14)
        txtMortgagedNum.TabIndex = 1
        txtMortgagedNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ' 
        ' Label29
        ' 
        Label29.BackColor = System.Drawing.Color.Transparent
        Label29.Cursor = System.Windows.Forms.Cursors.Default
        Label29.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label29.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label29.Location = New System.Drawing.Point(17, 22)
        Label29.Name = "Label29"
        Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label29.Size = New System.Drawing.Size(115, 30)
        Label29.TabIndex = 400
        Label29.Text = "Number of properties securing the mortgage"
        ' 
        ' Label31
        ' 
        Label31.BackColor = System.Drawing.Color.Transparent
        Label31.Cursor = System.Windows.Forms.Cursors.Default
        Label31.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label31.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label31.Location = New System.Drawing.Point(1, 22)
        Label31.Name = "Label31"
        Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label31.Size = New System.Drawing.Size(20, 14)
        Label31.TabIndex = 399
        Label31.Text = "9"
        ' 
        ' Panel1
        ' 
        Panel1.BackColor = System.Drawing.Color.Transparent
        Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1.Controls.Add(txtMortage)
        Panel1.Controls.Add(Label10)
        Panel1.Controls.Add(Label9)
        Panel1.Controls.Add(Label30)
        Panel1.ForeColor = System.Drawing.SystemColors.ControlText
        Panel1.Location = New System.Drawing.Point(279, 103)
        Panel1.Name = "Panel1"
        Panel1.Size = New System.Drawing.Size(274, 32)
        Panel1.TabIndex = 100
        Panel1.TabStop = True
        ' 
        ' txtMortage
        ' 
        txtMortage.AcceptsReturn = True
        txtMortage.BackColor = System.Drawing.Color.White
        txtMortage.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtMortage.Cursor = System.Windows.Forms.Cursors.IBeam
        txtMortage.Font = New System.Drawing.Font("Courier New", 9F)
        txtMortage.ForeColor = System.Drawing.SystemColors.WindowText
        txtMortage.Location = New System.Drawing.Point(18, 14)
        txtMortage.MaxLength = 13
        txtMortage.Name = "txtMortage"
        txtMortage.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtMortage.Size = New System.Drawing.Size(110, 14)
        txtMortage.TabIndex = 0
        txtMortage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Label10
        ' 
        Label10.BackColor = System.Drawing.Color.Transparent
        Label10.Cursor = System.Windows.Forms.Cursors.Default
        Label10.Font = New System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label10.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label10.Location = New System.Drawing.Point(2, 14)
        Label10.Name = "Label10"
        Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label10.Size = New System.Drawing.Size(14, 14)
        Label10.TabIndex = 378
        Label10.Text = "$"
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
        Label9.Size = New System.Drawing.Size(13, 14)
        Label9.TabIndex = 367
        Label9.Text = "1"
        ' 
        ' Label12
        ' 
        Label12.BackColor = System.Drawing.Color.Transparent
        Label12.Cursor = System.Windows.Forms.Cursors.Default
        Label12.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label12.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label12.Location = New System.Drawing.Point(294, 134)
        Label12.Name = "Label12"
        Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label12.Size = New System.Drawing.Size(100, 26)
        Label12.TabIndex = 460
        Label12.Text = "Outstanding mortgage" & ControlChars.CrLf & "principal as of 1/1/2018 "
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
        Label26.TabIndex = 461
        Label26.Text = "RECIPIENT'S/LENDER'S TIN"
        ' 
        ' Panel9
        ' 
        Panel9.BackColor = System.Drawing.Color.Transparent
        Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel9.Controls.Add(txtFederalNum)
        Panel9.Controls.Add(Label26)
        Panel9.Location = New System.Drawing.Point(3, 134)
        Panel9.Name = "Panel9"
        Panel9.Size = New System.Drawing.Size(135, 45)
        Panel9.TabIndex = 447
        ' 
        ' Panel10
        ' 
        Panel10.BackColor = System.Drawing.Color.Transparent
        Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel10.Controls.Add(txtTaxpayerNo)
        Panel10.Controls.Add(Label33)
        Panel10.Location = New System.Drawing.Point(136, 134)
        Panel10.Name = "Panel10"
        Panel10.Size = New System.Drawing.Size(144, 45)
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
        Label33.Size = New System.Drawing.Size(140, 25)
        Label33.TabIndex = 461
        Label33.Text = "PAYER'S/BORROWER'S TIN "
        ' 
        ' Panel16
        ' 
        Panel16.BackColor = System.Drawing.Color.Transparent
        Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel16.Controls.Add(Label41)
        Panel16.Controls.Add(txtRecipientAddressLine1)
        Panel16.Controls.Add(txtRecipientAddressLine2)
        Panel16.Controls.Add(Label56)
        Panel16.Controls.Add(txtRecipientAddressCityStateZip)
        Panel16.Controls.Add(Label45)
        Panel16.Controls.Add(lblTaxCount)
        Panel16.Location = New System.Drawing.Point(3, 231)
        Panel16.Name = "Panel16"
        Panel16.Size = New System.Drawing.Size(277, 130)
        Panel16.TabIndex = 465
        ' 
        ' Label41
        ' 
        Label41.AutoSize = True
        Label41.BackColor = System.Drawing.Color.Transparent
        Label41.Cursor = System.Windows.Forms.Cursors.Default
        Label41.Font = New System.Drawing.Font("Arial Narrow", 7F)
        Label41.ForeColor = System.Drawing.Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label41.Location = New System.Drawing.Point(2, 65)
        Label41.Name = "Label41"
        Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label41.Size = New System.Drawing.Size(270, 14)
        Label41.TabIndex = 488
        Label41.Text = "City or town, state or province, country, and ZIP or foreign postal code "
        ' 
        ' txtRecipientAddressLine1
        ' 
        txtRecipientAddressLine1.AcceptsReturn = True
        txtRecipientAddressLine1.BackColor = System.Drawing.Color.White
        txtRecipientAddressLine1.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtRecipientAddressLine1.Cursor = System.Windows.Forms.Cursors.IBeam
        txtRecipientAddressLine1.Font = New System.Drawing.Font("Courier New", 9F)
        txtRecipientAddressLine1.ForeColor = System.Drawing.SystemColors.WindowText
        txtRecipientAddressLine1.Location = New System.Drawing.Point(4, 20)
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
        txtRecipientAddressLine2.Location = New System.Drawing.Point(4, 36)
        txtRecipientAddressLine2.MaxLength = 0
        txtRecipientAddressLine2.Name = "txtRecipientAddressLine2"
        txtRecipientAddressLine2.ReadOnly = True
        txtRecipientAddressLine2.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtRecipientAddressLine2.Size = New System.Drawing.Size(265, 14)
        txtRecipientAddressLine2.TabIndex = 486
        txtRecipientAddressLine2.TabStop = False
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
        Label56.TabIndex = 486
        Label56.Text = "Street address (including apt. no.) "
        ' 
        ' txtRecipientAddressCityStateZip
        ' 
        txtRecipientAddressCityStateZip.AcceptsReturn = True
        txtRecipientAddressCityStateZip.BackColor = System.Drawing.Color.White
        txtRecipientAddressCityStateZip.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtRecipientAddressCityStateZip.Cursor = System.Windows.Forms.Cursors.IBeam
        txtRecipientAddressCityStateZip.Font = New System.Drawing.Font("Courier New", 9F)
        txtRecipientAddressCityStateZip.ForeColor = System.Drawing.SystemColors.WindowText
        txtRecipientAddressCityStateZip.Location = New System.Drawing.Point(4, 80)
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
        Label45.Location = New System.Drawing.Point(4, 111)
        Label45.Name = "Label45"
        Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label45.Size = New System.Drawing.Size(200, 14)
        Label45.TabIndex = 419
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
        lblTaxCount.Location = New System.Drawing.Point(3, 97)
        lblTaxCount.Name = "lblTaxCount"
        lblTaxCount.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblTaxCount.Size = New System.Drawing.Size(155, 14)
        lblTaxCount.TabIndex = 416
        lblTaxCount.Text = "This recipient has 2 forms."
        lblTaxCount.Visible = False
        ' 
        ' lblEfileMsg
        ' 
        lblEfileMsg.BackColor = System.Drawing.SystemColors.Control
        lblEfileMsg.Cursor = System.Windows.Forms.Cursors.Default
        lblEfileMsg.Font = New System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold)
        lblEfileMsg.ForeColor = System.Drawing.SystemColors.ControlText
        lblEfileMsg.Location = New System.Drawing.Point(5, 487)
        lblEfileMsg.Name = "lblEfileMsg"
        lblEfileMsg.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblEfileMsg.Size = New System.Drawing.Size(630, 30)
        lblEfileMsg.TabIndex = 471
        lblEfileMsg.Text = "This form can be e-filed through the software by clicking E-file in the menu bar "
        lblEfileMsg.TextAlign = System.Drawing.ContentAlignment.TopCenter
        ' 
        ' IrsForm1098UC
        ' 
        AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        AutoSize = True
        AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        BackColor = System.Drawing.Color.Silver
        Controls.Add(Label19)
        Controls.Add(txtOutStandingMor)
        Controls.Add(lblEfileMsg)
        Controls.Add(Panel14)
        Controls.Add(Panel16)
        Controls.Add(Panel10)
        Controls.Add(Panel9)
        Controls.Add(Panel12)
        Controls.Add(Panel1)
        Controls.Add(chkIsCorrected)
        Controls.Add(chkIsVoid)
        Controls.Add(lblInstruction)
        Controls.Add(Label15)
        Controls.Add(Label36)
        Controls.Add(Label2)
        Controls.Add(Label3)
        Controls.Add(Label4)
        Controls.Add(Label8)
        Controls.Add(Label24_5)
        Controls.Add(Label14)
        Controls.Add(Label6)
        Controls.Add(Label37)
        Controls.Add(Panel2)
        Controls.Add(Panel7)
        Controls.Add(Panel11)
        Controls.Add(Panel13)
        Controls.Add(Panel17)
        Controls.Add(Panel18)
        Controls.Add(Panel5)
        Controls.Add(Panel24)
        Controls.Add(Panel6)
        Controls.Add(Label12)
        Name = "IrsForm1098UC"
        Size = New System.Drawing.Size(639, 517)
        Panel2.ResumeLayout(False)
        Panel2.PerformLayout()
        Panel7.ResumeLayout(False)
        Panel7.PerformLayout()
        Panel11.ResumeLayout(False)
        Panel11.PerformLayout()
        Panel12.ResumeLayout(False)
        Panel12.PerformLayout()
        Panel13.ResumeLayout(False)
        Panel13.PerformLayout()
        Panel17.ResumeLayout(False)
        Panel17.PerformLayout()
        Panel18.ResumeLayout(False)
        Panel18.PerformLayout()
        Panel5.ResumeLayout(False)
        Panel5.PerformLayout()
        Panel24.ResumeLayout(False)
        Panel6.ResumeLayout(False)
        Panel6.PerformLayout()
        Panel15.ResumeLayout(False)
        Panel15.PerformLayout()
        Panel3.ResumeLayout(False)
        Panel3.PerformLayout()
        Panel1.ResumeLayout(False)
        Panel1.PerformLayout()
        Panel9.ResumeLayout(False)
        Panel9.PerformLayout()
        Panel10.ResumeLayout(False)
        Panel10.PerformLayout()
        Panel16.ResumeLayout(False)
        Panel16.PerformLayout()
        ResumeLayout(False)
        PerformLayout()

    End Sub


End Class
